' Defines the typed table for invoice preview rows. It has twenty-six columns keyed by invoice
' number, and offers strongly typed column accessors, row creation, lookup, removal and change
' events. InitClass defines the columns and constraints, and InitVars rebinds the column fields by
' name to whatever columns the table currently holds, which Clone relies on after the schema is
' copied. Rows made through NewRow pass through NewRowFromBuilder, so they come back as
' tblInvoicePreviewRow. Base row notifications are re-raised as typed events. GetTypedTableSchema
' describes the table for XML schema consumers and adds the dataset's schema to the caller's set
' only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml


Partial Public Class OTIISDataSet
    Inherits DataSet
    
    Partial Public Class tblInvoicePreviewDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column accessor returns the field set by InitClass or rebound by InitVars, so
        ''' callers can reach a column without spelling its name as a string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepositRepaidColumn() As DataColumn
            Get
                ' If InitVars ran against a table lacking a column of this name, the field and
                ' this property would be Nothing.
                Return Me.columnDepositRepaid
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReceiptFromDepositColumn() As DataColumn
            Get
                Return Me.columnReceiptFromDeposit
            End Get
        End Property
        
        ''' <summary>
        ''' This column and the two aging columns after it are never marked AllowDBNull = false in
        ''' InitClass, so unlike most columns they may hold DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingBalanceColumn() As DataColumn
            Get
                Return Me.columnAgingBalance
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingBalance60Column() As DataColumn
            Get
                Return Me.columnAgingBalance60
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AgingBalance90Column() As DataColumn
            Get
                Return Me.columnAgingBalance90
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepositHeldColumn() As DataColumn
            Get
                Return Me.columnDepositHeld
            End Get
        End Property
        
        ''' <summary>
        ''' DepositOutstanding is another column InitClass leaves nullable, alongside the three
        ''' aging columns and ServiceTax.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepositOutstandingColumn() As DataColumn
            Get
                Return Me.columnDepositOutstanding
            End Get
        End Property
        
        ''' <summary>
        ''' ServiceTax keeps the default AllowDBNull of true, so a row may carry DBNull here even
        ''' though the typed add method only accepts a Decimal for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServiceTaxColumn() As DataColumn
            Get
                Return Me.columnServiceTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows also holds rows marked Deleted until changes are accepted, so this count
                ' can include rows that are pending deletion.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblInvoicePreviewRow
            Get
                ' The cast succeeds because rows in this table come from NewRowFromBuilder. An
                ' index outside 0 to Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index),tblInvoicePreviewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each after the matching
        ''' base notification has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblInvoicePreviewRowChanging As tblInvoicePreviewRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblInvoicePreviewRowChanged As tblInvoicePreviewRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblInvoicePreviewRowDeleting As tblInvoicePreviewRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblInvoicePreviewRowDeleted As tblInvoicePreviewRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblInvoicePreviewRow(ByVal row As tblInvoicePreviewRow)
            ' Adding a row whose InvoiceNo duplicates an existing one throws, because InvoiceNo
            ' carries a unique primary-key constraint.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The parameters are in the exact column order set up in InitClass, because they are
        ''' copied positionally into ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblInvoicePreviewRow(ByVal InvoiceNo As String, ByVal ClientID As String, ByVal PeriodCode As String, ByVal SiteID As String, ByVal SubTotal As Decimal, ByVal Tax As Decimal, ByVal GrandTotal As Decimal, ByVal BalanceRemaining As Decimal, ByVal LoyaltyCredit As Decimal, ByVal BalanceForwarded As Decimal, ByVal LessReceipt As Decimal, ByVal InvoiceDate As Date, ByVal BalanceForwardTo As Decimal, ByVal WithHeldTax As Decimal, ByVal DepositBilled As Decimal, ByVal Createdby As String, ByVal DateCreated As Date, ByVal Journal As Decimal, ByVal DepositRepaid As Decimal, ByVal ReceiptFromDeposit As Decimal, ByVal AgingBalance As Decimal, ByVal AgingBalance60 As Decimal, ByVal AgingBalance90 As Decimal, ByVal DepositHeld As Decimal, ByVal DepositOutstanding As Decimal, ByVal ServiceTax As Decimal) As tblInvoicePreviewRow
            ' NewRow returns a detached row of the typed class with the column defaults already
            ' applied, so the cast is valid.
            Dim rowtblInvoicePreviewRow As tblInvoicePreviewRow = CType(Me.NewRow,tblInvoicePreviewRow)
            ' The 26 values map one to one onto the 26 columns. Reordering the columns in
            ' InitClass without reordering this array would silently put values into the wrong
            ' fields or fail the type conversion.
            Dim columnValuesArray() As Object = New Object() {InvoiceNo, ClientID, PeriodCode, SiteID, SubTotal, Tax, GrandTotal, BalanceRemaining, LoyaltyCredit, BalanceForwarded, LessReceipt, InvoiceDate, BalanceForwardTo, WithHeldTax, DepositBilled, Createdby, DateCreated, Journal, DepositRepaid, ReceiptFromDeposit, AgingBalance, AgingBalance60, AgingBalance90, DepositHeld, DepositOutstanding, ServiceTax}
            ' Assigning ItemArray converts each value to its column type. Because every parameter
            ' here is a non-null value, this overload cannot leave any of the nullable columns as
            ' DBNull.
            rowtblInvoicePreviewRow.ItemArray = columnValuesArray
            ' The row is only attached to the table here, so constraint checks on InvoiceNo and
            ' the non-null columns take effect at this step and a duplicate key throws before the
            ' row is returned.
            Me.Rows.Add(rowtblInvoicePreviewRow)
            Return rowtblInvoicePreviewRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByInvoiceNo(ByVal InvoiceNo As String) As tblInvoicePreviewRow
            ' Rows.Find works because InitClass made InvoiceNo the primary key. It returns Nothing
            ' when no row has that invoice number, so callers must test the result.
            Return CType(Me.Rows.Find(New Object() {InvoiceNo}),tblInvoicePreviewRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection directly, so items arrive as Object and need a cast
            ' to tblInvoicePreviewRow. Deleted but unaccepted rows are included.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema and
            ' constraints, but not the rows.
            Dim cln As tblInvoicePreviewDataTable = CType(MyBase.Clone,tblInvoicePreviewDataTable)
            ' Rebinding is needed so the clone's column properties point at the clone's own
            ' columns instead of being left unset.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Overriding this makes base operations such as Clone and Copy produce this typed
            ' table rather than a plain DataTable.
            Return New tblInvoicePreviewDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columnBalanceRemaining = MyBase.Columns("BalanceRemaining")
            Me.columnLoyaltyCredit = MyBase.Columns("LoyaltyCredit")
            Me.columnBalanceForwarded = MyBase.Columns("BalanceForwarded")
            Me.columnLessReceipt = MyBase.Columns("LessReceipt")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnBalanceForwardTo = MyBase.Columns("BalanceForwardTo")
            Me.columnWithHeldTax = MyBase.Columns("WithHeldTax")
            Me.columnDepositBilled = MyBase.Columns("DepositBilled")
            Me.columnCreatedby = MyBase.Columns("Createdby")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnJournal = MyBase.Columns("Journal")
            Me.columnDepositRepaid = MyBase.Columns("DepositRepaid")
            Me.columnReceiptFromDeposit = MyBase.Columns("ReceiptFromDeposit")
            Me.columnAgingBalance = MyBase.Columns("AgingBalance")
            Me.columnAgingBalance60 = MyBase.Columns("AgingBalance60")
            Me.columnAgingBalance90 = MyBase.Columns("AgingBalance90")
            Me.columnDepositHeld = MyBase.Columns("DepositHeld")
            Me.columnDepositOutstanding = MyBase.Columns("DepositOutstanding")
            Me.columnServiceTax = MyBase.Columns("ServiceTax")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is mapped as an XML element and has no expression, so each holds plain
            ' stored data.
            Me.columnInvoiceNo = New DataColumn("InvoiceNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNo)
            Me.columnClientID = New DataColumn("ClientID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnPeriodCode = New DataColumn("PeriodCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodCode)
            Me.columnSiteID = New DataColumn("SiteID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnSubTotal = New DataColumn("SubTotal", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnTax = New DataColumn("Tax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnGrandTotal = New DataColumn("GrandTotal", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnBalanceRemaining = New DataColumn("BalanceRemaining", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceRemaining)
            Me.columnLoyaltyCredit = New DataColumn("LoyaltyCredit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoyaltyCredit)
            Me.columnBalanceForwarded = New DataColumn("BalanceForwarded", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceForwarded)
            Me.columnLessReceipt = New DataColumn("LessReceipt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLessReceipt)
            Me.columnInvoiceDate = New DataColumn("InvoiceDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.columnBalanceForwardTo = New DataColumn("BalanceForwardTo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalanceForwardTo)
            Me.columnWithHeldTax = New DataColumn("WithHeldTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithHeldTax)
            Me.columnDepositBilled = New DataColumn("DepositBilled", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositBilled)
            Me.columnCreatedby = New DataColumn("Createdby", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedby)
            Me.columnDateCreated = New DataColumn("DateCreated", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnJournal = New DataColumn("Journal", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJournal)
            Me.columnDepositRepaid = New DataColumn("DepositRepaid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositRepaid)
            Me.columnReceiptFromDeposit = New DataColumn("ReceiptFromDeposit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptFromDeposit)
            Me.columnAgingBalance = New DataColumn("AgingBalance", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgingBalance)
            Me.columnAgingBalance60 = New DataColumn("AgingBalance60", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgingBalance60)
            Me.columnAgingBalance90 = New DataColumn("AgingBalance90", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgingBalance90)
            Me.columnDepositHeld = New DataColumn("DepositHeld", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositHeld)
            Me.columnDepositOutstanding = New DataColumn("DepositOutstanding", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositOutstanding)
            Me.columnServiceTax = New DataColumn("ServiceTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceTax)
            ' The final argument true makes this unique constraint the table's primary key on
            ' InvoiceNo, which is what FindByInvoiceNo needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnInvoiceNo}, true))
            ' Setting Unique again restates what the constraint above already enforces. An invoice
            ' number may be neither DBNull nor repeated.
            Me.columnInvoiceNo.AllowDBNull = false
            Me.columnInvoiceNo.Unique = true
            ' From here on, each column set to AllowDBNull = false rejects DBNull when the row is
            ' added or changed. The aging columns, DepositOutstanding and ServiceTax are left out
            ' of this list and stay nullable.
            Me.columnClientID.AllowDBNull = false
            Me.columnPeriodCode.AllowDBNull = false
            Me.columnSiteID.AllowDBNull = false
            Me.columnSubTotal.AllowDBNull = false
            Me.columnTax.AllowDBNull = false
            Me.columnGrandTotal.AllowDBNull = false
            Me.columnBalanceRemaining.AllowDBNull = false
            Me.columnLoyaltyCredit.AllowDBNull = false
            Me.columnBalanceForwarded.AllowDBNull = false
            Me.columnLessReceipt.AllowDBNull = false
            Me.columnInvoiceDate.AllowDBNull = false
            Me.columnBalanceForwardTo.AllowDBNull = false
            Me.columnWithHeldTax.AllowDBNull = false
            Me.columnDepositBilled.AllowDBNull = false
            Me.columnCreatedby.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnJournal.AllowDBNull = false
            Me.columnDepositRepaid.AllowDBNull = false
            Me.columnReceiptFromDeposit.AllowDBNull = false
            Me.columnDepositHeld.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblInvoicePreviewRow() As tblInvoicePreviewRow
            ' Returns a detached row. It becomes part of the table only after
            ' AddtblInvoicePreviewRow or Rows.Add, and non-null columns must be filled by then.
            Return CType(Me.NewRow,tblInvoicePreviewRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it needs a new row, which is why every NewRow result
            ' here can be cast to tblInvoicePreviewRow.
            Return New tblInvoicePreviewRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use when it creates typed row arrays.
            Return GetType(tblInvoicePreviewRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first so ordinary RowChanged subscribers are notified before
            ' the typed event.
            MyBase.OnRowChanged(e)
            ' The implicit backing delegate of the event is tested so that no event argument
            ' object is allocated when nobody is listening.
            If (Not (Me.tblInvoicePreviewRowChangedEvent) Is Nothing) Then
                RaiseEvent tblInvoicePreviewRowChanged(Me, New tblInvoicePreviewRowChangeEvent(CType(e.Row,tblInvoicePreviewRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging fires before the change is committed, so an exception thrown by a typed
            ' handler can stop the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblInvoicePreviewRowChangingEvent) Is Nothing) Then
                RaiseEvent tblInvoicePreviewRowChanging(Me, New tblInvoicePreviewRowChangeEvent(CType(e.Row,tblInvoicePreviewRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fired after deletion. The row is still passed, but its current values may no longer
            ' be readable in this state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblInvoicePreviewRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblInvoicePreviewRowDeleted(Me, New tblInvoicePreviewRowChangeEvent(CType(e.Row,tblInvoicePreviewRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fired before deletion completes, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblInvoicePreviewRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblInvoicePreviewRowDeleting(Me, New tblInvoicePreviewRowChangeEvent(CType(e.Row,tblInvoicePreviewRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblInvoicePreviewRow(ByVal row As tblInvoicePreviewRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ' delete remains for later change processing. Use the row's Delete method when a
            ' tracked deletion is needed.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A fresh dataset is created only to read its namespace and serializable schema.
            Dim ds As OTIISDataSet = New OTIISDataSet
            ' The first wildcard lets any number of elements from the XML Schema namespace appear,
            ' from none upward, validated leniently.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the schema object model's way of saying there is no upper bound
            ' on occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' is the format that carries the table's data and change state.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These two fixed-value attributes tie the type to the dataset's namespace and to this
            ' table's type name, so readers can identify which typed table the content belongs to.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblInvoicePreviewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is compared against what the set already holds, so repeated calls
            ' do not register a duplicate schema for the same namespace.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the namespace is not present yet, comparison is skipped and the schema is added
            ' directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1, and each existing schema
                    ' with the same target namespace is serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one buffer be reused for each existing schema, so
                        ' leftover bytes from a longer earlier schema cannot spoil the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The byte scan runs only when the lengths match, because schemas of
                        ' different length cannot be identical.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together while their bytes agree. For example,
                            ' with two 500-byte streams that differ at byte 120, the loop stops
                            ' with s1.Position at 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and the type is returned without adding
                            ' anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every path, including the early return from inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema matched byte for byte.
            ' In the latter case, a second schema with the same target namespace is added to the
            ' set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
