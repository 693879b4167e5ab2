''' <summary>
''' A grid list built from the site's data (one row per client or per deposit), in a table of
''' its own named as the grid's table style names it; edits are applied by the typed views.
''' </summary>
Public MustInherit Class BillingListView
    Inherits OTIISDataView

    ''' <summary>
    ''' The site the view was built for; subclasses read its open period, preview invoices and
    ''' deposit item through it after construction.
    ''' </summary>
    Protected _Site As Site

    ''' <summary>
    ''' The table is built by MakeTable before the base view wraps it. Columns is a flat list
    ''' alternating name and type, as in ("ClientID", GetType(String), "ClientCode",
    ''' GetType(String)).
    ''' </summary>
    Protected Sub New(ByVal Site As Site, ByVal TableName As String, ByVal ParamArray Columns As Object())
        MyBase.New(MakeTable(TableName, Columns))
        _Site = Site
    End Sub

    ''' <summary>Columns as pairs of name and type.</summary>
    Private Shared Function MakeTable(ByVal TableName As String, ByVal Columns As Object()) As DataTable
        ' Walks the list two at a time, so Columns must hold an even count: with an odd count,
        ' Columns(i + 1) runs past the end on the last pair. A repeated name makes Columns.Add
        ' throw.
        Dim t As New DataTable(TableName)
        For i As Integer = 0 To Columns.Length - 1 Step 2
            t.Columns.Add(CStr(Columns(i)), CType(Columns(i + 1), Type))
        Next
        Return t
    End Function

    ''' <summary>
    ''' Every table must have ClientID and ClientCode columns, since they are always written;
    ''' CompanyName and ClientType are written only where the table has them. ClientType is stored
    ''' as the integer ID so that SetRowFilter can compare it as ClientType= plus a number. The row
    ''' joins the table at once and stays in the Added state until the caller runs AcceptChanges.
    ''' </summary>
    Protected Function AddClientRow(ByVal Client As Client) As DataRow
        Dim r As DataRow = Table.NewRow()
        r("ClientID") = Client.ClientID
        r("ClientCode") = Client.ClientCode
        If Table.Columns.Contains("CompanyName") Then r("CompanyName") = Client.CompanyName
        If Table.Columns.Contains("ClientType") AndAlso Client.ClientType IsNot Nothing Then r("ClientType") = CInt(Client.ClientType.ID)
        Table.Rows.Add(r)
        Return r
    End Function

    ''' <summary>
    ''' Index counts rows of the view as sorted and filtered, not rows of the table, so the same
    ''' index can name another client after a sort or filter change.
    ''' </summary>
    Protected Function ClientOf(ByVal Index As Integer) As Client
        Return Client.Find(Me(Index)("ClientID"))
    End Function

    ''' <summary>
    ''' Sums only the rows the current filter lets through and skips DBNull cells, so a column never
    ''' filled counts as zero; with no visible rows the result is 0.
    ''' </summary>
    Protected Function SumOf(ByVal Column As String) As Decimal
        Dim total As Decimal = 0D
        For Each v As DataRowView In Me
            If Not IsDBNull(v(Column)) Then total += CDec(v(Column))
        Next
        Return total
    End Function

    ''' <summary>Filters on the client code (the search text) and, when given, the client type.</summary>
    Public Sub SetRowFilter(ByVal Criteria As String, Optional ByVal ClientType As ClientType = Nothing)
        ' Each call replaces any earlier filter. Single quotes are doubled and a trailing % makes
        ' a prefix match: the text O'B gives ClientCode LIKE 'O''B%'. Empty or Nothing criteria
        ' and no type leave the filter empty, which shows all rows; a type adds ClientType= and
        ' its integer ID through AndFilter.
        Dim f As String = String.Empty
        If Criteria IsNot Nothing AndAlso Criteria.Length > 0 Then f = "ClientCode LIKE '" & Criteria.Replace("'", "''") & "%'"
        If ClientType IsNot Nothing Then f = AndFilter(f, "ClientType=" & CInt(ClientType.ID))
        RowFilter = f
    End Sub

    ''' <summary>
    ''' GetChanges is Nothing when no row was added, modified or deleted since the last
    ''' AcceptChanges. Views whose constructor calls AcceptChanges start with no changes, while the
    ''' rows BatchReceiptView adds without it still count as added.
    ''' </summary>
    Public ReadOnly Property HasChanges() As Boolean
        Get
            Return Table.GetChanges() IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' Returns each row to its values at the last AcceptChanges and drops rows added since then;
    ''' for BatchReceiptView that is every row it built.
    ''' </summary>
    Public Sub UndoChanges()
        Table.RejectChanges()
    End Sub
End Class

''' <summary>How each client of the site gets its invoices: a check per delivery method and Itemised (tblDeliveryOption).</summary>
Public Class DeliveryOptionView
    Inherits BillingListView

    Friend Sub New(ByVal Site As Site)
        MyBase.New(Site, "tblDeliveryOptionView", "ClientID", GetType(String), "ClientCode", GetType(String), "CompanyName", GetType(String), "ClientType", GetType(Integer), "Itemised", GetType(Boolean))
        ' After the fixed columns comes one Boolean column per delivery method, named by the
        ' method's Name, so method names must differ from each other and from the fixed column
        ' names or Columns.Add throws. DefaultValue False is set before any row exists, so every
        ' client row starts with all methods unticked rather than DBNull, which the CBool in
        ' UpdateChanges relies on.
        For Each m As DataRow In Rows("tblDeliveryMethod")
            Table.Columns.Add(CStr(m("Name")), GetType(Boolean)).DefaultValue = False
        Next
        ' Each client gets one row. A method's column is ticked for each of the client's option
        ' rows whose DeliveryCode names it, and Itemised is set when any option has it true. For
        ' options with codes 1 and 3 and Itemised true on only one, both method columns and
        ' Itemised end up True.
        For i As Integer = 0 To Site.ClientCount - 1
            Dim r As DataRow = AddClientRow(Site.GetClient(i))
            r("Itemised") = False
            For Each o As DataRow In Rows("tblDeliveryOption", "ClientID=" & Q(r("ClientID")))
                Dim m As DataRow = FirstRow("tblDeliveryMethod", "DeliveryCode=" & CInt(o("DeliveryCode")))
                ' An option whose DeliveryCode matches no method row is skipped and leaves no
                ' tick.
                If m IsNot Nothing Then r(CStr(m("Name"))) = True
                If Not o.IsNull("Itemised") AndAlso CBool(o("Itemised")) Then r("Itemised") = True
            Next
        Next
        ' Marks the loaded rows unchanged so that UpdateChanges, which picks only ModifiedCurrent
        ' rows, sees just the edits made later.
        Table.AcceptChanges()
        Sort = "ClientCode"
    End Sub

    ''' <summary>Writes the changed clients' checks back as their delivery options.</summary>
    Public Sub UpdateChanges()
        ' For each modified client, all its option rows are deleted and one new option is added
        ' per ticked method, each carrying the row's single Itemised value. A client with every
        ' method unticked ends with no options at all. Rows left unedited are not touched.
        For Each r As DataRow In Table.Select("", "", DataViewRowState.ModifiedCurrent)
            For Each o As DataRow In Rows("tblDeliveryOption", "ClientID=" & Q(r("ClientID")))
                o.Delete()
            Next
            For Each m As DataRow In Rows("tblDeliveryMethod")
                If CBool(r(CStr(m("Name")))) Then
                    Dim o As DataRow = NewRow("tblDeliveryOption")
                    o("ClientID") = r("ClientID")
                    o("DeliveryCode") = m("DeliveryCode")
                    o("Itemised") = r("Itemised")
                    AddRow(o)
                End If
            Next
        Next
        ' Clears the modified state so a second call does not rewrite the same clients.
        Table.AcceptChanges()
    End Sub
End Class

''' <summary>The site's clients with what they owe, for receipting many at once (by card when CreditCardOnly).</summary>
Public Class BatchReceiptView
    Inherits BillingListView

    ''' <summary>
    ''' Set by SelectAll and never cleared in this class. Once it is set, UpdateAmountToAllocate
    ''' zeroes the amount of every unticked visible row instead of ticking rows that have an amount.
    ''' </summary>
    Private _SelectMode As Boolean

    ''' <summary>The payment type (tblPaymentType code, e.g. CC) of the receipts made.</summary>
    Public Property PaymentCode() As String

    ''' <summary>
    ''' With CreditCardOnly, a client is left out when it has no payment type, its payment code is
    ''' not CC, or its card number is empty; otherwise every client of the site gets a row. No
    ''' AcceptChanges follows, so the rows stay in the Added state.
    ''' </summary>
    Friend Sub New(ByVal Site As Site, ByVal CreditCardOnly As Boolean)
        MyBase.New(Site, "tblBatchReceiptView", "ClientID", GetType(String), "ClientCode", GetType(String), "ClientName", GetType(String), "OutstandingBalance", GetType(Decimal), "Approved", GetType(Boolean), "AmountToAllocate", GetType(Decimal))
        For i As Integer = 0 To Site.ClientCount - 1
            Dim c As Client = Site.GetClient(i)
            If CreditCardOnly AndAlso (c.PaymentType Is Nothing OrElse c.PaymentType.PaymentCode <> "CC" OrElse c.CardNumber.Length = 0) Then Continue For
            Dim r As DataRow = AddClientRow(c)
            r("ClientName") = c.CompanyName
            r("OutstandingBalance") = c.CurrentTotalOutStandingBalance
            r("Approved") = False
            ' Zero here means no amount has been typed yet; UpdateAmountToAllocate fills it from
            ' the balance for approved rows.
            r("AmountToAllocate") = 0D
        Next
        Sort = "ClientCode"
    End Sub

    ''' <summary>
    ''' Ticks only the rows the current filter shows, then fills their amounts.
    ''' </summary>
    Public Sub SelectAll()
        _SelectMode = True
        For Each v As DataRowView In Me
            v.Row("Approved") = True
        Next
        UpdateAmountToAllocate()
    End Sub

    ''' <summary>An approved client with no amount pays its balance; a typed amount approves the row (unticked rows are cleared once SelectAll was used).</summary>
    Public Sub UpdateAmountToAllocate()
        For Each v As DataRowView In Me
            Dim r As DataRow = v.Row
            If CBool(r("Approved")) Then
                If CDec(r("AmountToAllocate")) = 0D Then r("AmountToAllocate") = Math.Max(0D, CDec(r("OutstandingBalance")))
            ElseIf _SelectMode Then
                r("AmountToAllocate") = 0D
            ElseIf CDec(r("AmountToAllocate")) <> 0D Then
                r("Approved") = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds the amounts of the visible ticked rows, including any zero or negative ones that
    ''' AddReceipts would skip.
    ''' </summary>
    Public Function GetTotalAllocated() As Decimal
        Dim total As Decimal = 0D
        For Each v As DataRowView In Me
            If CBool(v("Approved")) Then total += CDec(v("AmountToAllocate"))
        Next
        Return total
    End Function

    ''' <summary>The payment method of the receipts: by card for the CC payment type, else the first other method.</summary>
    Friend ReadOnly Property PaymentMethod() As OTIISPaymentMethod
        Get
            ' PaymentCode CC maps to CreditCard. Any other code, Nothing included, takes the first
            ' tblPaymentMethod row FirstRow returns whose code is not CreditCard's number, and PDS
            ' when there is none, so the result does not depend on which other code was set.
            If PaymentCode = "CC" Then Return OTIISPaymentMethod.CreditCard
            Dim m As DataRow = FirstRow("tblPaymentMethod", "PaymentCode<>" & CInt(OTIISPaymentMethod.CreditCard))
            If m Is Nothing Then Return OTIISPaymentMethod.PDS
            Return CType(m("PaymentCode"), OTIISPaymentMethod)
        End Get
    End Property

    ''' <summary>One receipt of the open period per approved client with an amount, paying its current balance.</summary>
    Public Sub AddReceipts(ByVal ReceiptDate As Date, ByVal Note As String)
        ' The open period is read once, so every receipt of the batch falls in the same period.
        ' Only visible rows that are ticked and have a positive amount become receipts, each for
        ' its own amount at the given date, and PaymentMethod is evaluated again for each one.
        Dim period As AccountPeriod = _Site.GetOpenPeriod
        For Each v As DataRowView In Me
            If CBool(v("Approved")) AndAlso CDec(v("AmountToAllocate")) > 0D Then
                Client.Find(v("ClientID")).AddReceipt(period, ReceiptDate, CDec(v("AmountToAllocate")), Note, PaymentMethod)
            End If
        Next
    End Sub

    ''' <summary>The card payment requests of the approved rows (a row per client and amount).</summary>
    Public Function AddCreditCardPayment() As DataTable
        ' Clone copies the columns but no rows; ImportRow then copies each visible ticked row with
        ' a positive amount into that separate table. No receipt is added here.
        Dim t As DataTable = Table.Clone()
        For Each v As DataRowView In Me
            If CBool(v("Approved")) AndAlso CDec(v("AmountToAllocate")) > 0D Then t.ImportRow(v.Row)
        Next
        Return t
    End Function
End Class

''' <summary>The site's clients with the tax withheld on their last invoice, for receipting it in one go.</summary>
Public Class ClientWithHoldingTaxView
    Inherits BillingListView

    ''' <summary>
    ''' These two are read only by the parameterless SetRowFilter; changing them does not refilter
    ''' until it is called.
    ''' </summary>
    Public Property ClientType() As ClientType
    Public Property ShowOnlyClientWithTaxID() As Boolean

    Friend Sub New(ByVal Site As Site)
        MyBase.New(Site, "tblClientWithHoldingTaxView", "ClientID", GetType(String), "ClientCode", GetType(String), "CompanyName", GetType(String), "ClientType", GetType(Integer), "WithholdingID", GetType(String), "WithHoldingTax", GetType(Decimal), "Approved", GetType(Boolean), "AmountToAllocate", GetType(Decimal))
        For i As Integer = 0 To Site.ClientCount - 1
            Dim c As Client = Site.GetClient(i)
            Dim r As DataRow = AddClientRow(c)
            r("WithholdingID") = c.WithHoldingID
            ' Sums WithHeldTax over every invoice matching the client's filter whose
            ' BalanceRemaining is not zero. Compute returns DBNull when none match, and the next
            ' line turns that into 0.
            Dim wht As Object = Tbl("tblInvoice").Compute("SUM(WithHeldTax)", c.Filter() & " AND BalanceRemaining<>0")
            r("WithHoldingTax") = IIf(IsDBNull(wht), 0D, wht)
            r("Approved") = False
            r("AmountToAllocate") = 0D
        Next
        ' Marks the loaded rows unchanged so HasChanges reports only later edits.
        Table.AcceptChanges()
        Sort = "ClientCode"
    End Sub

    Public Overloads Sub SetRowFilter()
        ' Starts from a filter of the client type alone, since the empty search text adds no code
        ' clause. With ShowOnlyClientWithTaxID set, it also requires a WithholdingID that is
        ' neither null nor empty.
        SetRowFilter(String.Empty, ClientType)
        If ShowOnlyClientWithTaxID Then RowFilter = AndFilter(RowFilter, "WithholdingID IS NOT NULL AND WithholdingID<>''")
    End Sub

    ''' <summary>A withholding-tax receipt of the open period per approved client with an amount.</summary>
    Public Sub UpdateChanges(ByVal Note As String, ByVal ReceiptDate As Date)
        Dim period As AccountPeriod = _Site.GetOpenPeriod
        ' The method is the first payment method whose Name contains Tax, or PDS when no name
        ' does; it is looked up once for the whole batch.
        Dim m As DataRow = FirstRow("tblPaymentMethod", "Name LIKE '%Tax%'")
        Dim method As OTIISPaymentMethod = If(m Is Nothing, OTIISPaymentMethod.PDS, CType(m("PaymentCode"), OTIISPaymentMethod))
        ' Runs over the whole table rather than the view, so ticked rows hidden by the current
        ' filter are receipted as well. The receipt date's time part is dropped.
        For Each r As DataRow In Table.Rows
            If CBool(r("Approved")) AndAlso CDec(r("AmountToAllocate")) > 0D Then
                Client.Find(r("ClientID")).AddReceipt(period, ReceiptDate.Date, CDec(r("AmountToAllocate")), Note, method)
            End If
        Next
        ' Clears the change state after the receipts are added; Approved and AmountToAllocate keep
        ' their values.
        Table.AcceptChanges()
    End Sub
End Class

''' <summary>The security deposits the site holds, one row per deposit (tblSecurityDeposit).</summary>
Public Class SecurityDepositHeldView
    Inherits BillingListView

    Friend Sub New(ByVal Site As Site)
        MyBase.New(Site, "view_SecurityDepositHeld", "ClientID", GetType(String), "ClientCode", GetType(String), "CompanyName", GetType(String), "BillingDate", GetType(Date), "AmtHeld", GetType(Decimal), "Note", GetType(String))
        ' One row per deposit of the site with a nonzero AmtHeld, in BillingDate order. A client
        ' holding several deposits gets several rows, and a deposit whose client cannot be found
        ' is skipped. No Sort is set, so the view keeps this order.
        For Each d As DataRow In Rows("tblSecurityDeposit", Site.SiteFilter() & " AND AmtHeld<>0", "BillingDate")
            Dim c As Client = Client.Find(d("ClientID"))
            If c Is Nothing Then Continue For
            Dim r As DataRow = AddClientRow(c)
            r("BillingDate") = d("BillingDate")
            r("AmtHeld") = d("AmtHeld")
            r("Note") = d("Note")
        Next
        Table.AcceptChanges()
    End Sub

    Public ReadOnly Property TotalAmount() As Decimal
        Get
            ' Covers the visible rows only.
            Return SumOf("AmtHeld")
        End Get
    End Property

    ''' <summary>
    ''' Index is a position in the view; several positions can give the same client.
    ''' </summary>
    Public Function GetClient(ByVal Index As Integer) As Client
        Return ClientOf(Index)
    End Function

    Public Function GetDepositAmt(ByVal Index As Integer) As Decimal
        Return CDec(Me(Index)("AmtHeld"))
    End Function
End Class

''' <summary>A client proposed for a higher security deposit: its average invoice of the last three months against the deposit held.</summary>
Public Class DepositIncrease
    Inherits OTIISObject

    ''' <summary>
    ''' Built by DepositIncreaseView.GetDepositIncrease from a row of that view's table, so each
    ''' property passes that table's column names to [Get] and [Set].
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ClientCode() As String
        Get
            Return GetStr("ClientCode")
        End Get
    End Property

    Public ReadOnly Property DepositHeld() As Decimal
        Get
            Return [Get]("DepositHeld")
        End Get
    End Property

    Public ReadOnly Property Average() As Decimal
        Get
            Return [Get]("Average")
        End Get
    End Property

    ''' <summary>
    ''' UpdateChanges bills this amount only when it is above zero and Bill is True; the view starts
    ''' it at the average minus the deposit held.
    ''' </summary>
    Public Property ProposedAmt() As Decimal
        Get
            Return [Get]("ProposedAmt")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("ProposedAmt", Value)
        End Set
    End Property

    Public Property Bill() As Boolean
        Get
            Return [Get]("Bill")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Bill", Value)
        End Set
    End Property
End Class

''' <summary>
''' The site's clients whose average invoice of the last three closed periods (view_InvoiceBalance)
''' is above the deposit held; Bill bills the proposed increase as a deposit.
''' </summary>
Public Class DepositIncreaseView
    Inherits BillingListView

    ''' <summary>
    ''' The three periods before the open one, oldest first; their PeriodCodes are also the names of
    ''' the three amount columns.
    ''' </summary>
    Private _Periods As AccountPeriod()

    Friend Sub New(ByVal Site As Site)
        MyBase.New(Site, "tblDepositIncreaseView", "ClientID", GetType(String), "ClientCode", GetType(String), "ClientType", GetType(Integer), "DepositHeld", GetType(Decimal), "Average", GetType(Decimal), "ProposedAmt", GetType(Decimal), "Bill", GetType(Boolean), "PaymentCode", GetType(String), "AffinityRate", GetType(Integer), "ItemCode", GetType(String))
        Dim open As AccountPeriod = Site.GetOpenPeriod
        ' Index 0 is GetPreviousPeriod(3) and index 2 is GetPreviousPeriod(1), the order that
        ' PeriodDesc and the col properties rely on.
        _Periods = New AccountPeriod() {open.GetPreviousPeriod(3), open.GetPreviousPeriod(2), open.GetPreviousPeriod(1)}
        For Each p As AccountPeriod In _Periods
            ' A period code equal to a fixed column name would make Columns.Add throw.
            Table.Columns.Add(p.PeriodCode, GetType(Decimal))
        Next
        ' The balances are read once, for the site and the oldest period code, and then summed in
        ' memory per client and period.
        Dim balances As DataTable = Sys.DB.GetInvoiceBalanceView(Site.SiteID, _Periods(0).PeriodCode).Tables(0)
        ' May be Nothing; then ItemCode stays empty and UpdateChanges bills nothing.
        Dim item As AvailableItem = Site.GetAvailableItemByType(OTIISItemType.Deposit)
        For i As Integer = 0 To Site.ClientCount - 1
            Dim c As Client = Site.GetClient(i)
            Dim total As Decimal = 0D
            Dim values(2) As Decimal
            For k As Integer = 0 To 2
                ' A period with no invoices for the client gives DBNull and stays 0.
                Dim s As Object = balances.Compute("SUM(GrandTotal)", "ClientID=" & Q(c.ClientID) & " AND PeriodCode=" & Q(_Periods(k).PeriodCode))
                If Not IsDBNull(s) Then values(k) = CDec(s)
                total += values(k)
            Next
            ' Always divides by three, even when a period had no invoices: 300, 0 and 150 give 450
            ' / 3 = 150 before Site.CalculateDecimalVal. With 100 held, the row proposes 50. A
            ' client whose average is at or below its deposit gets no row.
            Dim average As Decimal = Site.CalculateDecimalVal(total / 3D)
            Dim held As Decimal = c.CurrentSecurityDepositHeld
            If average <= held Then Continue For
            Dim r As DataRow = AddClientRow(c)
            For k As Integer = 0 To 2
                r(_Periods(k).PeriodCode) = values(k)
            Next
            r("DepositHeld") = held
            r("Average") = average
            r("ProposedAmt") = average - held
            r("Bill") = False
            If c.PaymentType IsNot Nothing Then r("PaymentCode") = c.PaymentType.PaymentCode
            r("AffinityRate") = c.AffinityRate
            If item IsNot Nothing Then r("ItemCode") = item.ItemCode
        Next
        Table.AcceptChanges()
        Sort = "ClientCode"
    End Sub

    Public ReadOnly Property PeriodDesc() As String
        Get
            ' Oldest and newest period codes joined by a dash.
            Return _Periods(0).PeriodCode & " - " & _Periods(2).PeriodCode
        End Get
    End Property

    ''' <summary>
    ''' These three return column names, so a grid can bind the period columns without knowing the
    ''' codes.
    ''' </summary>
    Public ReadOnly Property colThreeMonthAgo() As String
        Get
            Return _Periods(0).PeriodCode
        End Get
    End Property

    Public ReadOnly Property colTwoMonthAgo() As String
        Get
            Return _Periods(1).PeriodCode
        End Get
    End Property

    Public ReadOnly Property colLastMonth() As String
        Get
            Return _Periods(2).PeriodCode
        End Get
    End Property

    ''' <summary>
    ''' Index is a position in the sorted, filtered view; the wrapper shares that row.
    ''' </summary>
    Public Function GetDepositIncrease(ByVal Index As Integer) As DepositIncrease
        Return New DepositIncrease(Me(Index).Row)
    End Function

    ''' <summary>Bills the proposed amount of each row marked Bill as a security deposit of the client.</summary>
    Public Sub UpdateChanges(ByVal Note As String)
        ' Runs over the whole table rather than the view, so rows hidden by a filter are billed
        ' too. Nothing is billed when the site has no deposit item. Each deposit is dated by the
        ' server's date, and an empty note becomes the fixed text.
        Dim item As AvailableItem = _Site.GetAvailableItemByType(OTIISItemType.Deposit)
        For Each r As DataRow In Table.Rows
            If CBool(r("Bill")) AndAlso CDec(r("ProposedAmt")) > 0D AndAlso item IsNot Nothing Then
                Client.Find(r("ClientID")).AddDepositBilled(item, CDec(r("ProposedAmt")), OTIISSystem.ServerTime.Date, IIf(String.IsNullOrEmpty(Note), "Security deposit increase", Note))
            End If
        Next
        Table.AcceptChanges()
    End Sub
End Class

''' <summary>Base of the preview summaries: a row per preview invoice of the open period, with the comments.</summary>
Public MustInherit Class PreviewSummaryView
    Inherits BillingListView

    Private _ClientType As ClientType

    ''' <summary>
    ''' The base builds the table from the subclass's columns, and the three shared columns are
    ''' added before any row. Preview invoices are generated if the site has none. Each preview row
    ''' of the open period whose client is found gets a row, which Fill completes. Fill runs inside
    ''' this constructor, before the subclass constructor body, so it sees the subclass's fields at
    ''' their defaults, such as no activity group.
    ''' </summary>
    Protected Sub New(ByVal Site As Site, ByVal TableName As String, ByVal ParamArray Columns As Object())
        MyBase.New(Site, TableName, Columns)
        Table.Columns.Add("InvoiceNo", GetType(String))
        Table.Columns.Add("Comments", GetType(String))
        Table.Columns.Add("CommentsSnr", GetType(String))
        If Not Site.IsPreviewCreated Then Site.GeneratePreviewInvoices(True)
        For Each p As DataRow In Rows("tblInvoicePreview", AndFilter(Site.SiteFilter(), "PeriodCode=" & Q(Site.GetOpenPeriod.PeriodCode)))
            Dim c As Client = Client.Find(p("ClientID"))
            If c Is Nothing Then Continue For
            Dim r As DataRow = AddClientRow(c)
            r("InvoiceNo") = p("InvoiceNo")
            Fill(r, New InvoicePreview(p), c)
        Next
        Table.AcceptChanges()
        Sort = "ClientCode"
    End Sub

    ''' <summary>
    ''' Writes the subclass's amounts and the comments into r. The constructor calls it once per row
    ''' with the row's client; VariationSummaryView calls it again with Nothing for the client.
    ''' </summary>
    Protected MustOverride Sub Fill(ByVal r As DataRow, ByVal Preview As InvoicePreview, ByVal Client As Client)

    ''' <summary>
    ''' Returns the subclass's extra filter clause, or an empty string for none.
    ''' </summary>
    Protected MustOverride Function ExtraFilter() As String

    Public Property ClientTypeFilter() As ClientType
        Get
            Return _ClientType
        End Get
        Set(ByVal Value As ClientType)
            _ClientType = Value
            ' Reapplies the filter at once.
            ApplyFilter()
        End Set
    End Property

    Protected Sub ApplyFilter()
        ' SetRowFilter replaces the whole filter with the client type clause, so the extra clause
        ' must be added after it on every call; the two are joined with AndFilter.
        SetRowFilter(String.Empty, _ClientType)
        RowFilter = AndFilter(RowFilter, ExtraFilter())
    End Sub

    Public Function GetInvoicePreview(ByVal Index As Integer) As InvoicePreview
        ' Looks the preview up through the site by the row's InvoiceNo rather than wrapping the
        ' row; Index is a position in the view.
        Return _Site.GetInvoicePreview(CStr(Me(Index)("InvoiceNo")))
    End Function
End Class

''' <summary>The change of each client's charges against its invoice of the previous period (of an activity group when set).</summary>
Public Class VariationSummaryView
    Inherits PreviewSummaryView

    ''' <summary>
    ''' Nothing means the whole invoice rather than one activity group.
    ''' </summary>
    Private _Activity As ActivityGroup
    Private _VariationOnly As Boolean

    Friend Sub New(ByVal Site As Site)
        MyBase.New(Site, "view_VariationSummary", "ClientID", GetType(String), "ClientCode", GetType(String), "ClientType", GetType(Integer), "LastMonth", GetType(Decimal), "ThisMonth", GetType(Decimal), "Variation", GetType(Decimal), "VariationByPercent", GetType(Decimal), "ActivityID", GetType(String))
    End Sub

    ''' <summary>
    ''' Variation is this month minus last month, and the percentage is rounded to two places: 200
    ''' then 250 gives 50 and 25.00. With nothing last month, the percentage is 0 rather than a
    ''' division by zero. The Client argument is not used here.
    ''' </summary>
    Protected Overrides Sub Fill(ByVal r As DataRow, ByVal Preview As InvoicePreview, ByVal Client As Client)
        Dim last As Decimal = Preview.LastMonthSubTotal(_Activity)
        Dim now As Decimal = If(_Activity Is Nothing, Preview.SubTotal, Preview.GetSubTotal(_Activity))
        r("LastMonth") = last
        r("ActivityID") = If(_Activity Is Nothing, Nothing, CStr(_Activity.ActivityID))
        r("ThisMonth") = now
        r("Variation") = now - last
        r("VariationByPercent") = If(last = 0D, 0D, Math.Round((now - last) / last * 100D, 2))
        ' Without a group the invoice's own comments are shown; with a group, the comments for
        ' that group's variation are shown.
        If _Activity Is Nothing Then
            r("Comments") = Preview.Comments
            r("CommentsSnr") = Preview.SnrComments
        Else
            r("Comments") = Preview.CommentsVariation(_Activity.ActivityID)
            r("CommentsSnr") = Preview.SnrCommentVariation(_Activity.ActivityID)
        End If
    End Sub

    Protected Overrides Function ExtraFilter() As String
        ' Keeps only rows with a nonzero variation when VariationOnly is set.
        Return IIf(_VariationOnly, "Variation<>0", "")
    End Function

    ''' <summary>Setting the activity group recalculates the amounts for it (all groups when Nothing).</summary>
    Public Property ActivityGroup() As ActivityGroup
        Get
            Return _Activity
        End Get
        Set(ByVal Value As ActivityGroup)
            ' Every row of the table, hidden or not, is refilled from its preview invoice for the
            ' new group, overwriting the amounts and comments shown in the grid. AcceptChanges
            ' then keeps the refill from counting as edits.
            _Activity = Value
            For Each r As DataRow In Table.Rows
                Fill(r, _Site.GetInvoicePreview(CStr(r("InvoiceNo"))), Nothing)
            Next
            Table.AcceptChanges()
        End Set
    End Property

    Public Property VariationOnlyFilter() As Boolean
        Get
            Return _VariationOnly
        End Get
        Set(ByVal Value As Boolean)
            _VariationOnly = Value
            ApplyFilter()
        End Set
    End Property

    ''' <summary>
    ''' Totals the visible rows only; GetThisMonthSubTotal does likewise.
    ''' </summary>
    Public Function GetLastMonthSubTotal() As Decimal
        Return SumOf("LastMonth")
    End Function

    Public Function GetThisMonthSubTotal() As Decimal
        Return SumOf("ThisMonth")
    End Function
End Class

''' <summary>Each client's aged balance on its preview invoice, with the payment type and comments.</summary>
Public Class OutstandingSummaryView
    Inherits PreviewSummaryView

    ''' <summary>
    ''' Read through ExtraFilter; set it through FilterOnlyWithBalance so that the filter is
    ''' reapplied.
    ''' </summary>
    Private _OnlyWithBalance As Boolean

    Friend Sub New(ByVal Site As Site)
        MyBase.New(Site, "view_OutstandingSummary", "ClientID", GetType(String), "ClientCode", GetType(String), "ClientType", GetType(Integer), "BalanceRemaining", GetType(Decimal), "AgingBalance30", GetType(Decimal), "AgingBalance60", GetType(Decimal), "AgingBalance90", GetType(Decimal), "DepositHeld", GetType(Decimal), "PaymentCode", GetType(String))
    End Sub

    Protected Overrides Sub Fill(ByVal r As DataRow, ByVal Preview As InvoicePreview, ByVal Client As Client)
        r("BalanceRemaining") = Preview.BalanceRemaining
        r("AgingBalance30") = Preview.AgingBalance30
        r("AgingBalance60") = Preview.AgingBalance60
        r("AgingBalance90") = Preview.AgingBalance90
        r("DepositHeld") = Preview.DepositHeld
        ' The payment code is written only for a client with a current payment option; otherwise
        ' the cell stays empty.
        If Client.HasCurrentPaymentOption Then r("PaymentCode") = Client.PaymentType.PaymentCode
        r("Comments") = Preview.CommentsOutstanding
        r("CommentsSnr") = Preview.SnrCommentsOustanding
    End Sub

    Protected Overrides Function ExtraFilter() As String
        ' Keeps only rows with a remaining balance when the flag is set.
        Return IIf(_OnlyWithBalance, "BalanceRemaining<>0", "")
    End Function

    Public Property FilterOnlyWithBalance() As Boolean
        Get
            Return _OnlyWithBalance
        End Get
        Set(ByVal Value As Boolean)
            _OnlyWithBalance = Value
            ApplyFilter()
        End Set
    End Property

    ''' <summary>
    ''' The aging totals cover the visible rows only.
    ''' </summary>
    Public Function GetAging30Total() As Decimal
        Return SumOf("AgingBalance30")
    End Function

    Public Function GetAging60Total() As Decimal
        Return SumOf("AgingBalance60")
    End Function

    Public Function GetAging90Total() As Decimal
        Return SumOf("AgingBalance90")
    End Function
End Class

Partial Public Class Site

    ''' <summary>
    ''' Each call builds a new view with its own table of values copied from the site's current
    ''' data, so a view does not follow changes made after it was created.
    ''' </summary>
    Public Function GetBatchReceiptView(ByVal CreditCardOnly As Boolean) As BatchReceiptView
        Return New BatchReceiptView(Me, CreditCardOnly)
    End Function

    Public Function GetClientWithHoldingTaxView() As ClientWithHoldingTaxView
        Return New ClientWithHoldingTaxView(Me)
    End Function

    Public Function GetSecurityDepositHeldView() As SecurityDepositHeldView
        Return New SecurityDepositHeldView(Me)
    End Function

    Public Function GetDepositIncreaseView() As DepositIncreaseView
        Return New DepositIncreaseView(Me)
    End Function

    ''' <summary>Reads the preview comments of the site (OTIISDB.GetAllComments) before the summaries are built.</summary>
    Friend Sub LoadComments()
        ' Loads the comments only when the table is missing or empty, so later calls reuse what
        ' was loaded.
        If Tbl("tblComments") Is Nothing OrElse Tbl("tblComments").Rows.Count = 0 Then Sys.LoadTables(Sys.DB.GetAllComments(SiteID))
    End Sub

    Public Function GetVariationCommentsSummary() As VariationSummaryView
        ' The comments are loaded before the constructor runs, since its Fill calls read the
        ' preview comments.
        LoadComments()
        Return New VariationSummaryView(Me)
    End Function

    Public Function GetOutstandingCommentsSummary() As OutstandingSummaryView
        LoadComments()
        Return New OutstandingSummaryView(Me)
    End Function
End Class

''' <summary>Receipts of the site or of a client (tblReceipt), newest first.</summary>
Public Class ReceiptView
    Inherits OTIISDataView

    ''' <summary>
    ''' The filter is passed through unchanged, and rows are sorted newest receipt date first.
    ''' </summary>
    Friend Sub New(ByVal Filter As String)
        MyBase.New("tblReceipt", Filter, "ReceiptDate DESC")
    End Sub

    Public Function GetReceipt(ByVal Index As Integer) As Receipt
        ' Index is a position in the sorted, filtered view.
        Return New Receipt(Me(Index).Row)
    End Function
End Class
