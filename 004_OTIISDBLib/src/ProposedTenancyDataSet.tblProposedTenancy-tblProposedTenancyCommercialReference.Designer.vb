Option Strict Off
Option Explicit On

Partial Public Class ProposedTenancyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblProposedTenancyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTenancyProposalNo As Global.System.Data.DataColumn
        
        Private columnProspectID As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnAddressLine1 As Global.System.Data.DataColumn
        
        Private columnAddressLine2 As Global.System.Data.DataColumn
        
        Private columnAddressLine3 As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnPhoneNo As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnMoveInDate As Global.System.Data.DataColumn
        
        Private columnInitialTerm As Global.System.Data.DataColumn
        
        Private columnNoticePeriod As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnNoOfPeople As Global.System.Data.DataColumn
        
        Private columnProposalNo As Global.System.Data.DataColumn
        
        Private columnLanguageID As Global.System.Data.DataColumn
        
        Private columnExecutiveDesk As Global.System.Data.DataColumn
        
        Private columnExecutiveChair As Global.System.Data.DataColumn
        
        Private columnVisitorsChair As Global.System.Data.DataColumn
        
        Private columnCabinet As Global.System.Data.DataColumn
        
        Private columnBusinessRegNumber As Global.System.Data.DataColumn
        
        Private columnWebAddress As Global.System.Data.DataColumn
        
        Private columnNoOfExt As Global.System.Data.DataColumn
        
        Private columnNoOfInternet As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoOfExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoOfInternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfInternet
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProposedTenancyRow
            Get
                Return CType(Me.Rows(index),tblProposedTenancyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblProposedTenancyRowChanging As tblProposedTenancyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblProposedTenancyRowChanged As tblProposedTenancyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblProposedTenancyRowDeleting As tblProposedTenancyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblProposedTenancyRowDeleted As tblProposedTenancyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblProposedTenancyRow(ByVal row As tblProposedTenancyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblProposedTenancyRow( _
                    ByVal ProspectID As Integer,  _
                    ByVal SiteID As String,  _
                    ByVal CompanyName As String,  _
                    ByVal AddressLine1 As String,  _
                    ByVal AddressLine2 As String,  _
                    ByVal AddressLine3 As String,  _
                    ByVal PostCode As String,  _
                    ByVal PhoneNo As String,  _
                    ByVal Mobile As String,  _
                    ByVal Email As String,  _
                    ByVal StartDate As Date,  _
                    ByVal MoveInDate As Date,  _
                    ByVal InitialTerm As Integer,  _
                    ByVal NoticePeriod As Integer,  _
                    ByVal Comment As String,  _
                    ByVal NoOfPeople As Integer,  _
                    ByVal ProposalNo As Integer,  _
                    ByVal LanguageID As Integer,  _
                    ByVal ExecutiveDesk As Integer,  _
                    ByVal ExecutiveChair As Integer,  _
                    ByVal VisitorsChair As Integer,  _
                    ByVal Cabinet As Integer,  _
                    ByVal BusinessRegNumber As String,  _
                    ByVal WebAddress As String,  _
                    ByVal NoOfExt As Integer,  _
                    ByVal NoOfInternet As Integer) As tblProposedTenancyRow
            Dim rowtblProposedTenancyRow As tblProposedTenancyRow = CType(Me.NewRow,tblProposedTenancyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProspectID, SiteID, CompanyName, AddressLine1, AddressLine2, AddressLine3, PostCode, PhoneNo, Mobile, Email, StartDate, MoveInDate, InitialTerm, NoticePeriod, Comment, NoOfPeople, ProposalNo, LanguageID, ExecutiveDesk, ExecutiveChair, VisitorsChair, Cabinet, BusinessRegNumber, WebAddress, NoOfExt, NoOfInternet}
            rowtblProposedTenancyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblProposedTenancyRow)
            Return rowtblProposedTenancyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTenancyProposalNo(ByVal TenancyProposalNo As Integer) As tblProposedTenancyRow
            Return CType(Me.Rows.Find(New Object() {TenancyProposalNo}),tblProposedTenancyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProposedTenancyDataTable = CType(MyBase.Clone,tblProposedTenancyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProposedTenancyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTenancyProposalNo = MyBase.Columns("TenancyProposalNo")
            Me.columnProspectID = MyBase.Columns("ProspectID")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnAddressLine1 = MyBase.Columns("AddressLine1")
            Me.columnAddressLine2 = MyBase.Columns("AddressLine2")
            Me.columnAddressLine3 = MyBase.Columns("AddressLine3")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnMoveInDate = MyBase.Columns("MoveInDate")
            Me.columnInitialTerm = MyBase.Columns("InitialTerm")
            Me.columnNoticePeriod = MyBase.Columns("NoticePeriod")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnNoOfPeople = MyBase.Columns("NoOfPeople")
            Me.columnProposalNo = MyBase.Columns("ProposalNo")
            Me.columnLanguageID = MyBase.Columns("LanguageID")
            Me.columnExecutiveDesk = MyBase.Columns("ExecutiveDesk")
            Me.columnExecutiveChair = MyBase.Columns("ExecutiveChair")
            Me.columnVisitorsChair = MyBase.Columns("VisitorsChair")
            Me.columnCabinet = MyBase.Columns("Cabinet")
            Me.columnBusinessRegNumber = MyBase.Columns("BusinessRegNumber")
            Me.columnWebAddress = MyBase.Columns("WebAddress")
            Me.columnNoOfExt = MyBase.Columns("NoOfExt")
            Me.columnNoOfInternet = MyBase.Columns("NoOfInternet")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTenancyProposalNo = New Global.System.Data.DataColumn("TenancyProposalNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyProposalNo)
            Me.columnProspectID = New Global.System.Data.DataColumn("ProspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProspectID)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnAddressLine1 = New Global.System.Data.DataColumn("AddressLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressLine1)
            Me.columnAddressLine2 = New Global.System.Data.DataColumn("AddressLine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressLine2)
            Me.columnAddressLine3 = New Global.System.Data.DataColumn("AddressLine3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressLine3)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnPhoneNo = New Global.System.Data.DataColumn("PhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNo)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnMoveInDate = New Global.System.Data.DataColumn("MoveInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoveInDate)
            Me.columnInitialTerm = New Global.System.Data.DataColumn("InitialTerm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialTerm)
            Me.columnNoticePeriod = New Global.System.Data.DataColumn("NoticePeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoticePeriod)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnNoOfPeople = New Global.System.Data.DataColumn("NoOfPeople", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfPeople)
            Me.columnProposalNo = New Global.System.Data.DataColumn("ProposalNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProposalNo)
            Me.columnLanguageID = New Global.System.Data.DataColumn("LanguageID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageID)
            Me.columnExecutiveDesk = New Global.System.Data.DataColumn("ExecutiveDesk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutiveDesk)
            Me.columnExecutiveChair = New Global.System.Data.DataColumn("ExecutiveChair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutiveChair)
            Me.columnVisitorsChair = New Global.System.Data.DataColumn("VisitorsChair", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitorsChair)
            Me.columnCabinet = New Global.System.Data.DataColumn("Cabinet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabinet)
            Me.columnBusinessRegNumber = New Global.System.Data.DataColumn("BusinessRegNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessRegNumber)
            Me.columnWebAddress = New Global.System.Data.DataColumn("WebAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebAddress)
            Me.columnNoOfExt = New Global.System.Data.DataColumn("NoOfExt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfExt)
            Me.columnNoOfInternet = New Global.System.Data.DataColumn("NoOfInternet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfInternet)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTenancyProposalNo}, true))
            Me.columnTenancyProposalNo.AutoIncrement = true
            Me.columnTenancyProposalNo.AutoIncrementSeed = -1
            Me.columnTenancyProposalNo.AutoIncrementStep = -1
            Me.columnTenancyProposalNo.AllowDBNull = false
            Me.columnTenancyProposalNo.ReadOnly = true
            Me.columnTenancyProposalNo.Unique = true
            Me.columnProspectID.AllowDBNull = false
            Me.columnSiteID.AllowDBNull = false
            Me.columnSiteID.MaxLength = 5
            Me.columnCompanyName.AllowDBNull = false
            Me.columnCompanyName.MaxLength = 100
            Me.columnAddressLine1.AllowDBNull = false
            Me.columnAddressLine1.MaxLength = 100
            Me.columnAddressLine2.AllowDBNull = false
            Me.columnAddressLine2.MaxLength = 100
            Me.columnAddressLine3.AllowDBNull = false
            Me.columnAddressLine3.MaxLength = 100
            Me.columnPostCode.AllowDBNull = false
            Me.columnPostCode.MaxLength = 10
            Me.columnPhoneNo.AllowDBNull = false
            Me.columnPhoneNo.MaxLength = 30
            Me.columnMobile.AllowDBNull = false
            Me.columnMobile.MaxLength = 30
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 100
            Me.columnStartDate.AllowDBNull = false
            Me.columnMoveInDate.AllowDBNull = false
            Me.columnInitialTerm.AllowDBNull = false
            Me.columnNoticePeriod.AllowDBNull = false
            Me.columnComment.AllowDBNull = false
            Me.columnComment.MaxLength = 1000
            Me.columnNoOfPeople.AllowDBNull = false
            Me.columnLanguageID.AllowDBNull = false
            Me.columnExecutiveDesk.AllowDBNull = false
            Me.columnExecutiveChair.AllowDBNull = false
            Me.columnVisitorsChair.AllowDBNull = false
            Me.columnCabinet.AllowDBNull = false
            Me.columnBusinessRegNumber.AllowDBNull = false
            Me.columnBusinessRegNumber.MaxLength = 50
            Me.columnWebAddress.AllowDBNull = false
            Me.columnWebAddress.MaxLength = 100
            Me.columnNoOfExt.AllowDBNull = false
            Me.columnNoOfInternet.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblProposedTenancyRow() As tblProposedTenancyRow
            Return CType(Me.NewRow,tblProposedTenancyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblProposedTenancyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProposedTenancyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblProposedTenancyRowChangedEvent) Is Nothing) Then
                RaiseEvent tblProposedTenancyRowChanged(Me, New tblProposedTenancyRowChangeEvent(CType(e.Row,tblProposedTenancyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblProposedTenancyRowChangingEvent) Is Nothing) Then
                RaiseEvent tblProposedTenancyRowChanging(Me, New tblProposedTenancyRowChangeEvent(CType(e.Row,tblProposedTenancyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblProposedTenancyRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblProposedTenancyRowDeleted(Me, New tblProposedTenancyRowChangeEvent(CType(e.Row,tblProposedTenancyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblProposedTenancyRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblProposedTenancyRowDeleting(Me, New tblProposedTenancyRowChangeEvent(CType(e.Row,tblProposedTenancyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblProposedTenancyRow(ByVal row As tblProposedTenancyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProposedTenancyDataSet = New ProposedTenancyDataSet()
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
            attribute2.FixedValue = "tblProposedTenancyDataTable"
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
    Partial Public Class tblProposedTenancyCommercialReferenceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTenancyProposalNo As Global.System.Data.DataColumn
        
        Private columnRefNo As Global.System.Data.DataColumn
        
        Private columnContactName As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnPhoneNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProposedTenancyCommercialReference"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
