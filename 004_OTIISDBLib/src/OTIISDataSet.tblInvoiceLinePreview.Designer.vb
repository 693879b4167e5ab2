Partial Public Class OTIISDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblInvoiceLinePreviewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnInvoiceNo As Global.System.Data.DataColumn
        
        Private columnInvoiceLineNo As Global.System.Data.DataColumn
        
        Private columnActivityID As Global.System.Data.DataColumn
        
        Private columnActivityCode As Global.System.Data.DataColumn
        
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnInvoiceCode As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnTransDate As Global.System.Data.DataColumn
        
        Private columnPeriodCode As Global.System.Data.DataColumn
        
        Private columnUnitQty As Global.System.Data.DataColumn
        
        Private columnUnitCharge As Global.System.Data.DataColumn
        
        Private columnBillingAmount As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnWithheldTax As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnWithHeldTaxRate As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnSubClientCode As Global.System.Data.DataColumn
        
        Private columnSubClientName As Global.System.Data.DataColumn
        
        Private columnTravellingSiteID As Global.System.Data.DataColumn
        
        Private columnHomeCurrency As Global.System.Data.DataColumn
        
        Private columntrvCurrency As Global.System.Data.DataColumn
        
        Private columntrvUnitCharge As Global.System.Data.DataColumn
        
        Private columntrvBillingAmount As Global.System.Data.DataColumn
        
        Private columntrvTax As Global.System.Data.DataColumn
        
        Private columntrvTaxRate As Global.System.Data.DataColumn
        
        Private columnExchangeRate As Global.System.Data.DataColumn
        
        Private columnCreatedby As Global.System.Data.DataColumn
        
        Private columnDateEntered As Global.System.Data.DataColumn
        
        Private columnUpdatedby As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnTransactionNo As Global.System.Data.DataColumn
        
        Private columnTransactionType As Global.System.Data.DataColumn
        
        Private columnServiceTax As Global.System.Data.DataColumn
        
        Private columnServiceTaxRate As Global.System.Data.DataColumn
        
        Private columntrvServiceTax As Global.System.Data.DataColumn
        
        Private columntrvServiceTaxRate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HomeCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomeCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trvCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrvCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trvUnitChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrvUnitCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trvBillingAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrvBillingAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trvTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrvTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trvTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrvTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExchangeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchangeRate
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
        Public ReadOnly Property DateEnteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEntered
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransactionNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransactionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransactionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServiceTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServiceTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trvServiceTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrvServiceTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trvServiceTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrvServiceTaxRate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblInvoiceLinePreviewRow
            Get
                Return CType(Me.Rows(index),tblInvoiceLinePreviewRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblInvoiceLinePreviewRowChanging As tblInvoiceLinePreviewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblInvoiceLinePreviewRowChanged As tblInvoiceLinePreviewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblInvoiceLinePreviewRowDeleting As tblInvoiceLinePreviewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblInvoiceLinePreviewRowDeleted As tblInvoiceLinePreviewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblInvoiceLinePreviewRow(ByVal row As tblInvoiceLinePreviewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblInvoiceLinePreviewRow( _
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
                    ByVal TransactionNo As Integer,  _
                    ByVal TransactionType As Integer,  _
                    ByVal ServiceTax As Integer,  _
                    ByVal ServiceTaxRate As Decimal,  _
                    ByVal trvServiceTax As Integer,  _
                    ByVal trvServiceTaxRate As Decimal) As tblInvoiceLinePreviewRow
            Dim rowtblInvoiceLinePreviewRow As tblInvoiceLinePreviewRow = CType(Me.NewRow,tblInvoiceLinePreviewRow)
            Dim columnValuesArray() As Object = New Object() {InvoiceNo, InvoiceLineNo, ActivityID, ActivityCode, InvoiceID, InvoiceCode, ItemID, TransDate, PeriodCode, UnitQty, UnitCharge, BillingAmount, Tax, WithheldTax, TaxRate, WithHeldTaxRate, Description, SubClientCode, SubClientName, TravellingSiteID, HomeCurrency, trvCurrency, trvUnitCharge, trvBillingAmount, trvTax, trvTaxRate, ExchangeRate, Createdby, DateEntered, Updatedby, LastUpdated, TransactionNo, TransactionType, ServiceTax, ServiceTaxRate, trvServiceTax, trvServiceTaxRate}
            rowtblInvoiceLinePreviewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblInvoiceLinePreviewRow)
            Return rowtblInvoiceLinePreviewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByInvoiceNoInvoiceLineNo(ByVal InvoiceNo As String, ByVal InvoiceLineNo As Integer) As tblInvoiceLinePreviewRow
            Return CType(Me.Rows.Find(New Object() {InvoiceNo, InvoiceLineNo}),tblInvoiceLinePreviewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblInvoiceLinePreviewDataTable = CType(MyBase.Clone,tblInvoiceLinePreviewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblInvoiceLinePreviewDataTable()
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
            Me.columnTransactionNo = MyBase.Columns("TransactionNo")
            Me.columnTransactionType = MyBase.Columns("TransactionType")
            Me.columnServiceTax = MyBase.Columns("ServiceTax")
            Me.columnServiceTaxRate = MyBase.Columns("ServiceTaxRate")
            Me.columntrvServiceTax = MyBase.Columns("trvServiceTax")
            Me.columntrvServiceTaxRate = MyBase.Columns("trvServiceTaxRate")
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
            Me.columnTransactionNo = New Global.System.Data.DataColumn("TransactionNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionNo)
            Me.columnTransactionType = New Global.System.Data.DataColumn("TransactionType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionType)
            Me.columnServiceTax = New Global.System.Data.DataColumn("ServiceTax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceTax)
            Me.columnServiceTaxRate = New Global.System.Data.DataColumn("ServiceTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceTaxRate)
            Me.columntrvServiceTax = New Global.System.Data.DataColumn("trvServiceTax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvServiceTax)
            Me.columntrvServiceTaxRate = New Global.System.Data.DataColumn("trvServiceTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrvServiceTaxRate)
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
            Me.columnTax.DefaultValue = System.Decimal.Parse("0", System.Globalization.CultureInfo.CurrentCulture)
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
        Public Function NewtblInvoiceLinePreviewRow() As tblInvoiceLinePreviewRow
            Return CType(Me.NewRow,tblInvoiceLinePreviewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblInvoiceLinePreviewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblInvoiceLinePreviewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblInvoiceLinePreviewRowChangedEvent) Is Nothing) Then
                RaiseEvent tblInvoiceLinePreviewRowChanged(Me, New tblInvoiceLinePreviewRowChangeEvent(CType(e.Row,tblInvoiceLinePreviewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblInvoiceLinePreviewRowChangingEvent) Is Nothing) Then
                RaiseEvent tblInvoiceLinePreviewRowChanging(Me, New tblInvoiceLinePreviewRowChangeEvent(CType(e.Row,tblInvoiceLinePreviewRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
