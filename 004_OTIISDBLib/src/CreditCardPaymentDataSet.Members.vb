' Members of CreditCardPaymentDataSet that no other piece holds, in the generated style: the DataSet's
' constructor, table fields and properties, Clone, InitVars, InitClass and SchemaChanged, the row-change
' delegates and event classes of its tables, and the rest of their DataTables and rows.

Partial Public Class CreditCardPaymentDataSet
    Private tabletblCreditCardPayment As tblCreditCardPaymentDataTable
    Private tabletblCreditCardPaymentQueue As tblCreditCardPaymentQueueDataTable
    Private tabletblCreditCardPaymentReceiptBreakDown As tblCreditCardPaymentReceiptBreakDownDataTable
    Private tabletblCreditCardPaymentUserDetails As tblCreditCardPaymentUserDetailsDataTable
    Private tableview_CreditCardPayment As view_CreditCardPaymentDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    Public ReadOnly Property tblCreditCardPayment() As tblCreditCardPaymentDataTable
        Get
            Return Me.tabletblCreditCardPayment
        End Get
    End Property
    Public ReadOnly Property tblCreditCardPaymentQueue() As tblCreditCardPaymentQueueDataTable
        Get
            Return Me.tabletblCreditCardPaymentQueue
        End Get
    End Property
    Public ReadOnly Property tblCreditCardPaymentReceiptBreakDown() As tblCreditCardPaymentReceiptBreakDownDataTable
        Get
            Return Me.tabletblCreditCardPaymentReceiptBreakDown
        End Get
    End Property
    Public ReadOnly Property tblCreditCardPaymentUserDetails() As tblCreditCardPaymentUserDetailsDataTable
        Get
            Return Me.tabletblCreditCardPaymentUserDetails
        End Get
    End Property
    Public ReadOnly Property view_CreditCardPayment() As view_CreditCardPaymentDataTable
        Get
            Return Me.tableview_CreditCardPayment
        End Get
    End Property
    Public Overrides Function Clone() As DataSet
        Dim cln As CreditCardPaymentDataSet = CType(MyBase.Clone, CreditCardPaymentDataSet)
        cln.InitVars
        Return cln
    End Function
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblCreditCardPayment = CType(MyBase.Tables("tblCreditCardPayment"), tblCreditCardPaymentDataTable)
        If initTable AndAlso Me.tabletblCreditCardPayment IsNot Nothing Then Me.tabletblCreditCardPayment.InitVars()
        Me.tabletblCreditCardPaymentQueue = CType(MyBase.Tables("tblCreditCardPaymentQueue"), tblCreditCardPaymentQueueDataTable)
        If initTable AndAlso Me.tabletblCreditCardPaymentQueue IsNot Nothing Then Me.tabletblCreditCardPaymentQueue.InitVars()
        Me.tabletblCreditCardPaymentReceiptBreakDown = CType(MyBase.Tables("tblCreditCardPaymentReceiptBreakDown"), tblCreditCardPaymentReceiptBreakDownDataTable)
        If initTable AndAlso Me.tabletblCreditCardPaymentReceiptBreakDown IsNot Nothing Then Me.tabletblCreditCardPaymentReceiptBreakDown.InitVars()
        Me.tabletblCreditCardPaymentUserDetails = CType(MyBase.Tables("tblCreditCardPaymentUserDetails"), tblCreditCardPaymentUserDetailsDataTable)
        If initTable AndAlso Me.tabletblCreditCardPaymentUserDetails IsNot Nothing Then Me.tabletblCreditCardPaymentUserDetails.InitVars()
        Me.tableview_CreditCardPayment = CType(MyBase.Tables("view_CreditCardPayment"), view_CreditCardPaymentDataTable)
        If initTable AndAlso Me.tableview_CreditCardPayment IsNot Nothing Then Me.tableview_CreditCardPayment.InitVars()
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "CreditCardPaymentDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CreditCardPaymentDataSet.xsd"
        Me.EnforceConstraints = True
        Me.tabletblCreditCardPayment = New tblCreditCardPaymentDataTable()
        MyBase.Tables.Add(Me.tabletblCreditCardPayment)
        Me.tabletblCreditCardPaymentQueue = New tblCreditCardPaymentQueueDataTable()
        MyBase.Tables.Add(Me.tabletblCreditCardPaymentQueue)
        Me.tabletblCreditCardPaymentReceiptBreakDown = New tblCreditCardPaymentReceiptBreakDownDataTable()
        MyBase.Tables.Add(Me.tabletblCreditCardPaymentReceiptBreakDown)
        Me.tabletblCreditCardPaymentUserDetails = New tblCreditCardPaymentUserDetailsDataTable()
        MyBase.Tables.Add(Me.tabletblCreditCardPaymentUserDetails)
        Me.tableview_CreditCardPayment = New view_CreditCardPaymentDataTable()
        MyBase.Tables.Add(Me.tableview_CreditCardPayment)
    End Sub
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub
    Public Delegate Sub tblCreditCardPaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditCardPaymentRowChangeEvent)
    Public Delegate Sub tblCreditCardPaymentQueueRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditCardPaymentQueueRowChangeEvent)
    Public Delegate Sub tblCreditCardPaymentReceiptBreakDownRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditCardPaymentReceiptBreakDownRowChangeEvent)
    Public Delegate Sub tblCreditCardPaymentUserDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCreditCardPaymentUserDetailsRowChangeEvent)
    Public Delegate Sub view_CreditCardPaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As view_CreditCardPaymentRowChangeEvent)

    Partial Public Class tblCreditCardPaymentRow
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCreditCardPayment = CType(Me.Table, tblCreditCardPaymentDataTable)
        End Sub
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tabletblCreditCardPayment.AccountNameColumn)
        End Function
        Public Function IsCardNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblCreditCardPayment.CardNumberColumn)
        End Function
        Public Function IsCVCNull() As Boolean
            Return Me.IsNull(Me.tabletblCreditCardPayment.CVCColumn)
        End Function
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblCreditCardPayment.CurrencyCodeColumn)
        End Function
        Public Function IsPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tabletblCreditCardPayment.PaymentDateColumn)
        End Function
    End Class

    Public Class tblCreditCardPaymentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditCardPaymentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditCardPaymentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditCardPaymentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblCreditCardPaymentQueueRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditCardPaymentQueueRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditCardPaymentQueueRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditCardPaymentQueueRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCreditCardPaymentReceiptBreakDownDataTable
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCreditCardPaymentReceiptBreakDownRow
            Get
                Return CType(Me.Rows(index), tblCreditCardPaymentReceiptBreakDownRow)
            End Get
        End Property
        Public Overloads Sub AddtblCreditCardPaymentReceiptBreakDownRow(ByVal row As tblCreditCardPaymentReceiptBreakDownRow)
            Me.Rows.Add(row)
        End Sub
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Public Overrides Function Clone() As DataTable
            Dim cln As tblCreditCardPaymentReceiptBreakDownDataTable = CType(MyBase.Clone, tblCreditCardPaymentReceiptBreakDownDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblCreditCardPaymentReceiptBreakDownDataTable
        End Function
        Friend Sub InitVars()
            Me.columnOrderNumber = MyBase.Columns("OrderNumber")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnPeriodCode = MyBase.Columns("PeriodCode")
            Me.columnAmount = MyBase.Columns("Amount")
        End Sub
        Private Sub InitClass()
            Me.columnOrderNumber = MyBase.Columns.Add("OrderNumber", GetType(Integer))
            Me.columnInvoiceNo = MyBase.Columns.Add("InvoiceNo", GetType(String))
            Me.columnPeriodCode = MyBase.Columns.Add("PeriodCode", GetType(String))
            Me.columnAmount = MyBase.Columns.Add("Amount", GetType(Decimal))
        End Sub
        Public Function NewtblCreditCardPaymentReceiptBreakDownRow() As tblCreditCardPaymentReceiptBreakDownRow
            Return CType(Me.NewRow, tblCreditCardPaymentReceiptBreakDownRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblCreditCardPaymentReceiptBreakDownRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCreditCardPaymentReceiptBreakDownRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCreditCardPaymentReceiptBreakDownRowChanged(Me, New tblCreditCardPaymentReceiptBreakDownRowChangeEvent(CType(e.Row, tblCreditCardPaymentReceiptBreakDownRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCreditCardPaymentReceiptBreakDownRowChanging(Me, New tblCreditCardPaymentReceiptBreakDownRowChangeEvent(CType(e.Row, tblCreditCardPaymentReceiptBreakDownRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCreditCardPaymentReceiptBreakDownRowDeleted(Me, New tblCreditCardPaymentReceiptBreakDownRowChangeEvent(CType(e.Row, tblCreditCardPaymentReceiptBreakDownRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCreditCardPaymentReceiptBreakDownRowDeleting(Me, New tblCreditCardPaymentReceiptBreakDownRowChangeEvent(CType(e.Row, tblCreditCardPaymentReceiptBreakDownRow), e.Action))
        End Sub
    End Class

    Public Class tblCreditCardPaymentReceiptBreakDownRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditCardPaymentReceiptBreakDownRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditCardPaymentReceiptBreakDownRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditCardPaymentReceiptBreakDownRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblCreditCardPaymentUserDetailsDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCreditCardPaymentUserDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property OrderNumberColumn() As DataColumn
            Get
                Return Me.columnOrderNumber
            End Get
        End Property
        Public ReadOnly Property FirstNameColumn() As DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        Public ReadOnly Property LastNameColumn() As DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        Public ReadOnly Property AddressLine1Column() As DataColumn
            Get
                Return Me.columnAddressLine1
            End Get
        End Property
        Public ReadOnly Property AddressLine2Column() As DataColumn
            Get
                Return Me.columnAddressLine2
            End Get
        End Property
        Public ReadOnly Property AddressLine3Column() As DataColumn
            Get
                Return Me.columnAddressLine3
            End Get
        End Property
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property StateCodeColumn() As DataColumn
            Get
                Return Me.columnStateCode
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCreditCardPaymentUserDetailsRow
            Get
                Return CType(Me.Rows(index), tblCreditCardPaymentUserDetailsRow)
            End Get
        End Property
    End Class

    Public Class tblCreditCardPaymentUserDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblCreditCardPaymentUserDetailsRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As tblCreditCardPaymentUserDetailsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblCreditCardPaymentUserDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class view_CreditCardPaymentDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "view_CreditCardPayment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property OrderNumberColumn() As DataColumn
            Get
                Return Me.columnOrderNumber
            End Get
        End Property
        Public ReadOnly Property AccountNameColumn() As DataColumn
            Get
                Return Me.columnAccountName
            End Get
        End Property
        Public ReadOnly Property CardNumberColumn() As DataColumn
            Get
                Return Me.columnCardNumber
            End Get
        End Property
        Public ReadOnly Property ExpiryYearColumn() As DataColumn
            Get
                Return Me.columnExpiryYear
            End Get
        End Property
        Public ReadOnly Property ExpiryMonthColumn() As DataColumn
            Get
                Return Me.columnExpiryMonth
            End Get
        End Property
        Public ReadOnly Property PaymentAmountColumn() As DataColumn
            Get
                Return Me.columnPaymentAmount
            End Get
        End Property
        Public ReadOnly Property CVCColumn() As DataColumn
            Get
                Return Me.columnCVC
            End Get
        End Property
        Public ReadOnly Property ClientIPColumn() As DataColumn
            Get
                Return Me.columnClientIP
            End Get
        End Property
        Public ReadOnly Property CurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property
        Public ReadOnly Property PaymentDateColumn() As DataColumn
            Get
                Return Me.columnPaymentDate
            End Get
        End Property
        Public ReadOnly Property PaymentTimeColumn() As DataColumn
            Get
                Return Me.columnPaymentTime
            End Get
        End Property
        Public ReadOnly Property DateCreatedColumn() As DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        Public ReadOnly Property ResultCodeColumn() As DataColumn
            Get
                Return Me.columnResultCode
            End Get
        End Property
        Public ReadOnly Property ResultDescriptionColumn() As DataColumn
            Get
                Return Me.columnResultDescription
            End Get
        End Property
        Public ReadOnly Property CardTypeIDColumn() As DataColumn
            Get
                Return Me.columnCardTypeID
            End Get
        End Property
        Public ReadOnly Property CreditCardTypeColumn() As DataColumn
            Get
                Return Me.columnCreditCardType
            End Get
        End Property
        Public ReadOnly Property InvoiceNoColumn() As DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        Public ReadOnly Property SiteIDColumn() As DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        Public ReadOnly Property ClientCodeColumn() As DataColumn
            Get
                Return Me.columnClientCode
            End Get
        End Property
        Public ReadOnly Property PeriodCodeColumn() As DataColumn
            Get
                Return Me.columnPeriodCode
            End Get
        End Property
        Public ReadOnly Property TransactionTypeIDColumn() As DataColumn
            Get
                Return Me.columnTransactionTypeID
            End Get
        End Property
        Public ReadOnly Property TransactionTypeDescriptionColumn() As DataColumn
            Get
                Return Me.columnTransactionTypeDescription
            End Get
        End Property
        Public ReadOnly Property SelectedColumn() As DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
    End Class

    Partial Public Class view_CreditCardPaymentRow
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tableview_CreditCardPayment.AccountNameColumn)
        End Function
        Public Function IsCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableview_CreditCardPayment.CardNumberColumn)
        End Function
        Public Function IsCVCNull() As Boolean
            Return Me.IsNull(Me.tableview_CreditCardPayment.CVCColumn)
        End Function
        Public Function IsClientIPNull() As Boolean
            Return Me.IsNull(Me.tableview_CreditCardPayment.ClientIPColumn)
        End Function
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tableview_CreditCardPayment.CurrencyCodeColumn)
        End Function
        Public Function IsPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableview_CreditCardPayment.PaymentDateColumn)
        End Function
    End Class

    Public Class view_CreditCardPaymentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As view_CreditCardPaymentRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As view_CreditCardPaymentRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As view_CreditCardPaymentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
