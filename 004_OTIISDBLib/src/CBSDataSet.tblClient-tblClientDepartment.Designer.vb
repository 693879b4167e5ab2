Partial Public Class CBSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnClientCode As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnAltCompanyName As Global.System.Data.DataColumn
        
        Private columnRegisteredNumber As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnContacMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnWebAddress As Global.System.Data.DataColumn
        
        Private columnDefaultSite As Global.System.Data.DataColumn
        
        Private columnCurrentSite As Global.System.Data.DataColumn
        
        Private columnDefaultLanguage As Global.System.Data.DataColumn
        
        Private columnClientType As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnScratchPad As Global.System.Data.DataColumn
        
        Private columnWorkSmartOrgID As Global.System.Data.DataColumn
        
        Private columnExcludeInterest As Global.System.Data.DataColumn
        
        Private columnLoyaltyCredit As Global.System.Data.DataColumn
        
        Private columnAffinityRate As Global.System.Data.DataColumn
        
        Private columnWithholdingID As Global.System.Data.DataColumn
        
        Private columnSuspend As Global.System.Data.DataColumn
        
        Private columnTerminated As Global.System.Data.DataColumn
        
        Private columnAcceptMarkUp As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnCreatedby As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnUpdatedby As Global.System.Data.DataColumn
        
        Private columnMaxChargeCap As Global.System.Data.DataColumn
        
        Private columnUsageCap As Global.System.Data.DataColumn
        
        Private columnDepartmentCode As Global.System.Data.DataColumn
        
        Private columnClientIndexNo As Global.System.Data.DataColumn
        
        Private columnTaxExempt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblClientRow(ByVal ClientID As String, ByVal ClientCode As String, ByVal CompanyName As String, ByVal AltCompanyName As String, ByVal RegisteredNumber As String, ByVal Phone As String, ByVal Fax As String, ByVal ContacMobile As String, ByVal Email As String, ByVal WebAddress As String, ByVal DefaultSite As String, ByVal CurrentSite As String, ByVal DefaultLanguage As Integer, ByVal ClientType As Integer, ByVal PostCode As String, ByVal ScratchPad As String, ByVal WorkSmartOrgID As Integer, ByVal ExcludeInterest As Boolean, ByVal LoyaltyCredit As Decimal, ByVal AffinityRate As Integer, ByVal WithholdingID As String, ByVal Suspend As Boolean, ByVal Terminated As Boolean, ByVal AcceptMarkUp As Boolean, ByVal DateCreated As Date, ByVal Createdby As String, ByVal LastUpdated As Date, ByVal Updatedby As String, ByVal MaxChargeCap As Decimal, ByVal UsageCap As Integer, ByVal DepartmentCode As String, ByVal TaxExempt As Boolean) As tblClientRow
            Dim rowtblClientRow As tblClientRow = CType(Me.NewRow,tblClientRow)
            Dim columnValuesArray() As Object = New Object() {ClientID, ClientCode, CompanyName, AltCompanyName, RegisteredNumber, Phone, Fax, ContacMobile, Email, WebAddress, DefaultSite, CurrentSite, DefaultLanguage, ClientType, PostCode, ScratchPad, WorkSmartOrgID, ExcludeInterest, LoyaltyCredit, AffinityRate, WithholdingID, Suspend, Terminated, AcceptMarkUp, DateCreated, Createdby, LastUpdated, Updatedby, MaxChargeCap, UsageCap, DepartmentCode, Nothing, TaxExempt}
            rowtblClientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblClientRow)
            Return rowtblClientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByClientID(ByVal ClientID As String) As tblClientRow
            Return CType(Me.Rows.Find(New Object() {ClientID}),tblClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClientDataTable = CType(MyBase.Clone,tblClientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClientDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientCode = MyBase.Columns("ClientCode")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnAltCompanyName = MyBase.Columns("AltCompanyName")
            Me.columnRegisteredNumber = MyBase.Columns("RegisteredNumber")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnContacMobile = MyBase.Columns("ContacMobile")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnWebAddress = MyBase.Columns("WebAddress")
            Me.columnDefaultSite = MyBase.Columns("DefaultSite")
            Me.columnCurrentSite = MyBase.Columns("CurrentSite")
            Me.columnDefaultLanguage = MyBase.Columns("DefaultLanguage")
            Me.columnClientType = MyBase.Columns("ClientType")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnScratchPad = MyBase.Columns("ScratchPad")
            Me.columnWorkSmartOrgID = MyBase.Columns("WorkSmartOrgID")
            Me.columnExcludeInterest = MyBase.Columns("ExcludeInterest")
            Me.columnLoyaltyCredit = MyBase.Columns("LoyaltyCredit")
            Me.columnAffinityRate = MyBase.Columns("AffinityRate")
            Me.columnWithholdingID = MyBase.Columns("WithholdingID")
            Me.columnSuspend = MyBase.Columns("Suspend")
            Me.columnTerminated = MyBase.Columns("Terminated")
            Me.columnAcceptMarkUp = MyBase.Columns("AcceptMarkUp")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnMaxChargeCap = MyBase.Columns("MaxChargeCap")
            Me.columnUsageCap = MyBase.Columns("UsageCap")
            Me.columnDepartmentCode = MyBase.Columns("DepartmentCode")
            Me.columnClientIndexNo = MyBase.Columns("ClientIndexNo")
            Me.columnTaxExempt = MyBase.Columns("TaxExempt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCode)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnAltCompanyName = New Global.System.Data.DataColumn("AltCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltCompanyName)
            Me.columnRegisteredNumber = New Global.System.Data.DataColumn("RegisteredNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisteredNumber)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnContacMobile = New Global.System.Data.DataColumn("ContacMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnWebAddress = New Global.System.Data.DataColumn("WebAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebAddress)
            Me.columnDefaultSite = New Global.System.Data.DataColumn("DefaultSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSite)
            Me.columnCurrentSite = New Global.System.Data.DataColumn("CurrentSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentSite)
            Me.columnDefaultLanguage = New Global.System.Data.DataColumn("DefaultLanguage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultLanguage)
            Me.columnClientType = New Global.System.Data.DataColumn("ClientType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientType)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnScratchPad = New Global.System.Data.DataColumn("ScratchPad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScratchPad)
            Me.columnWorkSmartOrgID = New Global.System.Data.DataColumn("WorkSmartOrgID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkSmartOrgID)
            Me.columnExcludeInterest = New Global.System.Data.DataColumn("ExcludeInterest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcludeInterest)
            Me.columnLoyaltyCredit = New Global.System.Data.DataColumn("LoyaltyCredit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyCredit)
            Me.columnAffinityRate = New Global.System.Data.DataColumn("AffinityRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAffinityRate)
            Me.columnWithholdingID = New Global.System.Data.DataColumn("WithholdingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithholdingID)
            Me.columnSuspend = New Global.System.Data.DataColumn("Suspend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuspend)
            Me.columnTerminated = New Global.System.Data.DataColumn("Terminated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminated)
            Me.columnAcceptMarkUp = New Global.System.Data.DataColumn("AcceptMarkUp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptMarkUp)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnCreatedby = New Global.System.Data.DataColumn("Createdby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedby)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnUpdatedby = New Global.System.Data.DataColumn("Updatedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedby)
            Me.columnMaxChargeCap = New Global.System.Data.DataColumn("MaxChargeCap", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxChargeCap)
            Me.columnUsageCap = New Global.System.Data.DataColumn("UsageCap", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsageCap)
            Me.columnDepartmentCode = New Global.System.Data.DataColumn("DepartmentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmentCode)
            Me.columnClientIndexNo = New Global.System.Data.DataColumn("ClientIndexNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientIndexNo)
            Me.columnTaxExempt = New Global.System.Data.DataColumn("TaxExempt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxExempt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClientID}, true))
            Me.columnClientID.AllowDBNull = false
            Me.columnClientID.Unique = true
            Me.columnClientID.MaxLength = 20
            Me.columnClientCode.AllowDBNull = false
            Me.columnClientCode.MaxLength = 6
            Me.columnCompanyName.AllowDBNull = false
            Me.columnCompanyName.MaxLength = 100
            Me.columnAltCompanyName.MaxLength = 100
            Me.columnRegisteredNumber.MaxLength = 50
            Me.columnPhone.MaxLength = 20
            Me.columnFax.MaxLength = 20
            Me.columnContacMobile.MaxLength = 20
            Me.columnEmail.MaxLength = 50
            Me.columnWebAddress.MaxLength = 100
            Me.columnDefaultSite.AllowDBNull = false
            Me.columnDefaultSite.MaxLength = 5
            Me.columnCurrentSite.MaxLength = 5
            Me.columnDefaultLanguage.AllowDBNull = false
            Me.columnClientType.AllowDBNull = false
            Me.columnPostCode.MaxLength = 10
            Me.columnScratchPad.MaxLength = 300
            Me.columnExcludeInterest.AllowDBNull = false
            Me.columnLoyaltyCredit.AllowDBNull = false
            Me.columnAffinityRate.AllowDBNull = false
            Me.columnWithholdingID.MaxLength = 20
            Me.columnSuspend.AllowDBNull = false
            Me.columnTerminated.AllowDBNull = false
            Me.columnAcceptMarkUp.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnCreatedby.AllowDBNull = false
            Me.columnCreatedby.MaxLength = 50
            Me.columnLastUpdated.AllowDBNull = false
            Me.columnUpdatedby.AllowDBNull = false
            Me.columnUpdatedby.MaxLength = 50
            Me.columnDepartmentCode.MaxLength = 9
            Me.columnClientIndexNo.AutoIncrement = true
            Me.columnClientIndexNo.AutoIncrementSeed = -1
            Me.columnClientIndexNo.AutoIncrementStep = -1
            Me.columnClientIndexNo.AllowDBNull = false
            Me.columnClientIndexNo.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblClientRow() As tblClientRow
            Return CType(Me.NewRow,tblClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblClientRowChanged(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblClientRowChanging(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblClientRowDeleted(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblClientRowDeleting(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblClientRow(ByVal row As tblClientRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CBSDataSet = New CBSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblClientDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblClientDepartmentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnDepartmentCode As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnCreatedby As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnUpdatedby As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClientDepartment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartmentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdatedbyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdatedby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientDepartmentRow
            Get
                Return CType(Me.Rows(index),tblClientDepartmentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientDepartmentRowChanging As tblClientDepartmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientDepartmentRowChanged As tblClientDepartmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClientDepartmentRowDeleting As tblClientDepartmentRowChangeEventHandler
        
    End Class
    
End Class
