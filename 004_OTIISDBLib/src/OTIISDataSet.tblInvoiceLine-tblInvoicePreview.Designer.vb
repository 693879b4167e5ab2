Option Strict Off
Option Explicit On

Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblInvoiceLineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblInvoiceLineRow( _
                    ByVal InvoiceNo As String,  _
                    ByVal InvoiceLineNo As Integer,  _
                    ByVal ActivityID As String,  _
                    ByVal ActivityCode As String,  _
                    ByVal InvoiceID As String,  _
                    ByVal InvoiceCode As String,  _
                    ByVal ItemID As String,  _
                    ByVal TransDate As Date,  _
                    ByVal PeriodCode As String,  _
                    ByVal UnitQty As Integer,  _
                    ByVal UnitCharge As Decimal,  _
                    ByVal BillingAmount As Decimal,  _
                    ByVal Tax As Decimal,  _
                    ByVal WithheldTax As Decimal,  _
                    ByVal TaxRate As Decimal,  _
                    ByVal WithHeldTaxRate As Decimal,  _
                    ByVal Description As String,  _
                    ByVal SubClientCode As String,  _
                    ByVal SubClientName As String,  _
                    ByVal TravellingSiteID As String,  _
                    ByVal HomeCurrency As String,  _
                    ByVal trvCurrency As String,  _
                    ByVal trvUnitCharge As Decimal,  _
                    ByVal trvBillingAmount As Decimal,  _
                    ByVal trvTax As Decimal,  _
                    ByVal trvTaxRate As Decimal,  _
                    ByVal ExchangeRate As Decimal,  _
                    ByVal Createdby As String,  _
                    ByVal DateEntered As Date,  _
                    ByVal Updatedby As String,  _
                    ByVal LastUpdated As Date,  _
                    ByVal SiteID As String,  _
                    ByVal ClientID As String,  _
                    ByVal trvServiceTaxRate As Decimal,  _
                    ByVal trvServiceTax As Integer,  _
                    ByVal ServiceTaxRate As Decimal,  _
                    ByVal ServiceTax As Integer,  _
                    ByVal TransactionType As Integer,  _
                    ByVal TransactionNo As Integer) As tblInvoiceLineRow
            Dim rowtblInvoiceLineRow As tblInvoiceLineRow = CType(Me.NewRow,tblInvoiceLineRow)
            Dim columnValuesArray() As Object = New Object() {InvoiceNo, InvoiceLineNo, ActivityID, ActivityCode, InvoiceID, InvoiceCode, ItemID, TransDate, PeriodCode, UnitQty, UnitCharge, BillingAmount, Tax, WithheldTax, TaxRate, WithHeldTaxRate, Description, SubClientCode, SubClientName, TravellingSiteID, HomeCurrency, trvCurrency, trvUnitCharge, trvBillingAmount, trvTax, trvTaxRate, ExchangeRate, Createdby, DateEntered, Updatedby, LastUpdated, SiteID, ClientID, trvServiceTaxRate, trvServiceTax, ServiceTaxRate, ServiceTax, TransactionType, TransactionNo}
            rowtblInvoiceLineRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblInvoiceLineRow)
            Return rowtblInvoiceLineRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByInvoiceNoInvoiceLineNo(ByVal InvoiceNo As String, ByVal InvoiceLineNo As Integer) As tblInvoiceLineRow
            Return CType(Me.Rows.Find(New Object() {InvoiceNo, InvoiceLineNo}),tblInvoiceLineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblInvoiceLineDataTable = CType(MyBase.Clone,tblInvoiceLineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblInvoiceLineDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnInvoiceLineNo = MyBase.Columns("InvoiceLineNo")
            Me.columnActivityID = MyBase.Columns("ActivityID")
            Me.columnActivityCode = MyBase.Columns("ActivityCode")
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnInvoiceCode = MyBase.Columns("InvoiceCode")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnUnitQty = MyBase.Columns("UnitQty")
            Me.columnUnitCharge = MyBase.Columns("UnitCharge")
            Me.columnBillingAmount = MyBase.Columns("BillingAmount")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnWithheldTax = MyBase.Columns("WithheldTax")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnWithHeldTaxRate = MyBase.Columns("WithHeldTaxRate")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSubClientCode = MyBase.Columns("SubClientCode")
            Me.columnSubClientName = MyBase.Columns("SubClientName")
            Me.columnTravellingSiteID = MyBase.Columns("TravellingSiteID")
            Me.columnHomeCurrency = MyBase.Columns("HomeCurrency")
            Me.columntrvCurrency = MyBase.Columns("trvCurrency")
            Me.columntrvUnitCharge = MyBase.Columns("trvUnitCharge")
            Me.columntrvBillingAmount = MyBase.Columns("trvBillingAmount")
            Me.columntrvTax = MyBase.Columns("trvTax")
            Me.columntrvTaxRate = MyBase.Columns("trvTaxRate")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateEntered = MyBase.Columns("DateEntered")
            Me.columnUpdatedby = MyBase.Columns("Updatedby")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columntrvServiceTaxRate = MyBase.Columns("trvServiceTaxRate")
            Me.columntrvServiceTax = MyBase.Columns("trvServiceTax")
            Me.columnServiceTaxRate = MyBase.Columns("ServiceTaxRate")
            Me.columnServiceTax = MyBase.Columns("ServiceTax")
            Me.columnTransactionType = MyBase.Columns("TransactionType")
            Me.columnTransactionNo = MyBase.Columns("TransactionNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnInvoiceNo = New Global.System.Data.DataColumn("InvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNo)
            Me.columnInvoiceLineNo = New Global.System.Data.DataColumn("InvoiceLineNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceLineNo)
            Me.columnActivityID = New Global.System.Data.DataColumn("ActivityID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivityID)
            Me.columnActivityCode = New Global.System.Data.DataColumn("ActivityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivityCode)
            Me.columnInvoiceID = New Global.System.Data.DataColumn("InvoiceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceID)
            Me.columnInvoiceCode = New Global.System.Data.DataColumn("InvoiceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceCode)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.columnPeriodCode = New Global.System.Data.DataColumn("PeriodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.columnUnitQty = New Global.System.Data.DataColumn("UnitQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitQty)
            Me.columnUnitCharge = New Global.System.Data.DataColumn("UnitCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCharge)
            Me.columnBillingAmount = New Global.System.Data.DataColumn("BillingAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingAmount)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnWithheldTax = New Global.System.Data.DataColumn("WithheldTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithheldTax)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnWithHeldTaxRate = New Global.System.Data.DataColumn("WithHeldTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithHeldTaxRate)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSubClientCode = New Global.System.Data.DataColumn("SubClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubClientCode)
            Me.columnSubClientName = New Global.System.Data.DataColumn("SubClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubClientName)
            Me.columnTravellingSiteID = New Global.System.Data.DataColumn("TravellingSiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTravellingSiteID)
            Me.columnHomeCurrency = New Global.System.Data.DataColumn("HomeCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeCurrency)
            Me.columntrvCurrency = New Global.System.Data.DataColumn("trvCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvCurrency)
            Me.columntrvUnitCharge = New Global.System.Data.DataColumn("trvUnitCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvUnitCharge)
            Me.columntrvBillingAmount = New Global.System.Data.DataColumn("trvBillingAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvBillingAmount)
            Me.columntrvTax = New Global.System.Data.DataColumn("trvTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvTax)
            Me.columntrvTaxRate = New Global.System.Data.DataColumn("trvTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvTaxRate)
            Me.columnExchangeRate = New Global.System.Data.DataColumn("ExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeRate)
            Me.columnCreatedby = New Global.System.Data.DataColumn("Createdby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedby)
            Me.columnDateEntered = New Global.System.Data.DataColumn("DateEntered", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEntered)
            Me.columnUpdatedby = New Global.System.Data.DataColumn("Updatedby", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedby)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columntrvServiceTaxRate = New Global.System.Data.DataColumn("trvServiceTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvServiceTaxRate)
            Me.columntrvServiceTax = New Global.System.Data.DataColumn("trvServiceTax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvServiceTax)
            Me.columnServiceTaxRate = New Global.System.Data.DataColumn("ServiceTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceTaxRate)
            Me.columnServiceTax = New Global.System.Data.DataColumn("ServiceTax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceTax)
            Me.columnTransactionType = New Global.System.Data.DataColumn("TransactionType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionType)
            Me.columnTransactionNo = New Global.System.Data.DataColumn("TransactionNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvoiceNo, Me.columnInvoiceLineNo}, true))
            Me.columnInvoiceNo.AllowDBNull = false
            Me.columnInvoiceLineNo.AllowDBNull = false
            Me.columnActivityID.AllowDBNull = false
            Me.columnActivityCode.AllowDBNull = false
            Me.columnInvoiceID.AllowDBNull = false
            Me.columnInvoiceCode.AllowDBNull = false
            Me.columnItemID.AllowDBNull = false
            Me.columnTransDate.AllowDBNull = false
            Me.columnPeriodCode.AllowDBNull = false
            Me.columnUnitQty.AllowDBNull = false
            Me.columnUnitCharge.AllowDBNull = false
            Me.columnBillingAmount.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            Me.columnTravellingSiteID.AllowDBNull = false
            Me.columnHomeCurrency.AllowDBNull = false
            Me.columntrvCurrency.AllowDBNull = false
            Me.columntrvUnitCharge.AllowDBNull = false
            Me.columntrvBillingAmount.AllowDBNull = false
            Me.columntrvTax.AllowDBNull = false
            Me.columnCreatedby.AllowDBNull = false
            Me.columnDateEntered.AllowDBNull = false
            Me.columnUpdatedby.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblInvoiceLineRow() As tblInvoiceLineRow
            Return CType(Me.NewRow,tblInvoiceLineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblInvoiceLineRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblInvoiceLineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblInvoiceLineRowChangedEvent) Is Nothing) Then
                RaiseEvent tblInvoiceLineRowChanged(Me, New tblInvoiceLineRowChangeEvent(CType(e.Row,tblInvoiceLineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblInvoiceLineRowChangingEvent) Is Nothing) Then
                RaiseEvent tblInvoiceLineRowChanging(Me, New tblInvoiceLineRowChangeEvent(CType(e.Row,tblInvoiceLineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblInvoiceLineRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblInvoiceLineRowDeleted(Me, New tblInvoiceLineRowChangeEvent(CType(e.Row,tblInvoiceLineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblInvoiceLineRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblInvoiceLineRowDeleting(Me, New tblInvoiceLineRowChangeEvent(CType(e.Row,tblInvoiceLineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblInvoiceLineRow(ByVal row As tblInvoiceLineRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OTIISDataSet = New OTIISDataSet()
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
            attribute2.FixedValue = "tblInvoiceLineDataTable"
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
    Partial Public Class tblInvoicePreviewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnInvoiceNo As Global.System.Data.DataColumn
        
        Private columnClientID As Global.System.Data.DataColumn
        
        Private columnPeriodCode As Global.System.Data.DataColumn
        
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnGrandTotal As Global.System.Data.DataColumn
        
        Private columnBalanceRemaining As Global.System.Data.DataColumn
        
        Private columnLoyaltyCredit As Global.System.Data.DataColumn
        
        Private columnBalanceForwarded As Global.System.Data.DataColumn
        
        Private columnLessReceipt As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnBalanceForwardTo As Global.System.Data.DataColumn
        
        Private columnWithHeldTax As Global.System.Data.DataColumn
        
        Private columnDepositBilled As Global.System.Data.DataColumn
        
        Private columnCreatedby As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnJournal As Global.System.Data.DataColumn
        
        Private columnDepositRepaid As Global.System.Data.DataColumn
        
        Private columnReceiptFromDeposit As Global.System.Data.DataColumn
        
        Private columnAgingBalance As Global.System.Data.DataColumn
        
        Private columnAgingBalance60 As Global.System.Data.DataColumn
        
        Private columnAgingBalance90 As Global.System.Data.DataColumn
        
        Private columnDepositHeld As Global.System.Data.DataColumn
        
        Private columnDepositOutstanding As Global.System.Data.DataColumn
        
        Private columnServiceTax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblInvoicePreview"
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
        Public ReadOnly Property InvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PeriodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BalanceRemainingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceRemaining
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LoyaltyCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoyaltyCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BalanceForwardedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceForwarded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LessReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLessReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BalanceForwardToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanceForwardTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithHeldTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithHeldTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepositBilledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositBilled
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
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JournalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJournal
            End Get
        End Property
        
    End Class
    
End Class
