' Further billing members: how payments are allocated to invoices, the receipts, journals, credit notes
' and other transactions, a client's balances, payments and preview invoices, the site's transactions,
' payments, preview invoices and month end, and the couriers with their zones and weights.

''' <summary>
''' How receipts, journals and credit notes pay invoices: each payment keeps allocation rows
''' (tblReceiptAllocation, tblJournalAllocation, tblCreditNoteAllocation) with the amount paid
''' against the invoice of a period; an allocation to the security deposit has the invoice
''' number DEPOSIT.
''' </summary>
Friend Module Allocations

    ''' <summary>
    ''' Deposit allocations carry this invoice number. The invoice sums of Receipt, Journal and
    ''' Client exclude it with InvoiceNo&lt;&gt;DEPOSIT, which keeps deposits apart from invoice
    ''' payments.
    ''' </summary>
    Friend Const DEPOSITINVOICE As String = "DEPOSIT"

    Friend Function Allocated(ByVal Table As String, ByVal KeyColumn As String, ByVal Key As Object, ByVal Filter As String) As Decimal
        ' Sums the allocations of one payment, narrowed by Filter when it is not empty. Compute
        ' sees only current rows, so deleted allocations drop out at once. No matching row gives
        ' DBNull, which is returned as 0.
        Dim s As Object = Tbl(Table).Compute("SUM(AllocatedAmt)", AndFilter(KeyColumn & "=" & Q(Key), Filter))
        If s Is DBNull.Value OrElse s Is Nothing Then Return 0D
        Return CDec(s)
    End Function

    ''' <summary>Sets the amount paid against the invoice of the period (the row is removed at 0).</summary>
    Friend Sub Allocate(ByVal Table As String, ByVal KeyColumn As String, ByVal Key As Object, ByVal PeriodCode As String, ByVal InvoiceNo As String, ByVal Amount As Decimal)
        ' The relations exist before any new allocation row, so the row is tied to its payment
        ' when the database numbers that payment.
        EnsureRelations()
        ' One row is kept per payment, period and invoice number, and a new amount overwrites the
        ' old one rather than adding to it.
        Dim f As String = KeyColumn & "=" & Q(Key) & " AND PeriodCode=" & Q(PeriodCode) & " AND InvoiceNo=" & Q(InvoiceNo)
        Dim r As DataRow = FirstRow(Table, f)
        If Amount = 0D Then
            ' Deleting an Added row removes it at once. Deleting a loaded row marks it for
            ' deletion on save.
            If r IsNot Nothing Then r.Delete()
            Return
        End If
        If r Is Nothing Then
            r = NewRow(Table)
            r(KeyColumn) = Key
            r("PeriodCode") = PeriodCode
            r("InvoiceNo") = InvoiceNo
            r("AllocatedAmt") = Amount
            AddRow(r)
        End If
        ' For an existing row this is the update. For a new row it repeats the value just set.
        r("AllocatedAmt") = Amount
    End Sub

    ''' <summary>
    ''' Sets what a receipt or journal pays to the client's security deposit (tblDepositReceipt,
    ''' tblDepositJournal), against its oldest deposit bill not yet paid.
    ''' </summary>
    Friend Sub SetDeposit(ByVal Table As String, ByVal KeyColumn As String, ByVal Key As Object, ByVal ClientID As Object, ByVal Amount As Decimal)
        EnsureRelations()
        ' All earlier deposit rows of the payment go first, so a call replaces the deposit amount
        ' rather than adding to it. An amount of 0 only clears it.
        For Each r As DataRow In Rows(Table, KeyColumn & "=" & Q(Key))
            r.Delete()
        Next
        If Amount = 0D Then Return
        ' The bill is the first unpaid one FirstRow returns for the client. With none, DepositNo
        ' is 0, and at month end HoldDeposit finds no bill, so the payment is moved without being
        ' held.
        Dim bill As DataRow = FirstRow("tblDepositBilled", "ClientID=" & Q(ClientID) & " AND Paid=False")
        Dim d As DataRow = NewRow(Table)
        d(KeyColumn) = Key
        d("DepositNo") = If(bill Is Nothing, 0, bill("DepositBillNo"))
        d("InvoiceNo") = DEPOSITINVOICE
        d("AllocatedAmt") = Amount
        AddRow(d)
    End Sub

    ''' <summary>
    ''' Links new payments to their allocation rows: the database gives receipts, journals and
    ''' credit notes their numbers when saved, and the relations carry the numbers to the rows
    ''' that refer to them. Left out when the loaded rows do not allow them.
    ''' </summary>
    Friend Sub EnsureRelations()
        ' Each triple is parent table, child table and their shared key column. Each relation is
        ' named parent_child.
        Dim pairs As String()() = {New String() {"tblReceipt", "tblReceiptAllocation", "ReceiptNo"}, New String() {"tblReceipt", "tblDepositReceipt", "ReceiptNo"}, _
            New String() {"tblJournal", "tblJournalAllocation", "JournalNo"}, New String() {"tblJournal", "tblDepositJournal", "JournalNo"}, _
            New String() {"tblCreditNote", "tblCreditNoteAllocation", "CreditNoteID"}, New String() {"tblHottdeskPackage", "tblHottdeskServiceOnPackage", "PackageID"}, New String() {"tblHottdeskService", "tblHottdeskServiceOnPackage", "ServiceID"}, New String() {"tblHottdeskService", "tblHottdeskServiceAvailability", "ServiceID"}, New String() {"tblTaskTimerGroup", "tblTaskTimerOffSet", "GroupID"}}
        For Each p As String() In pairs
            Dim name As String = p(0) & "_" & p(1)
            ' A relation already made, or a table not loaded, is skipped, so the method can be
            ' called before every allocation.
            If Sys.Data.Relations.Contains(name) OrElse Tbl(p(0)) Is Nothing OrElse Tbl(p(1)) Is Nothing Then Continue For
            Try
                ' With createConstraints True a foreign key constraint is added too. Its default
                ' update rule cascades a changed parent key to the child rows, which carries a new
                ' payment number to its allocations. Only the three listed exceptions are caught,
                ' so that relation is left out and the loop goes on; any other exception
                ' propagates.
                Sys.Data.Relations.Add(name, Tbl(p(0)).Columns(p(2)), Tbl(p(1)).Columns(p(2)), True)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidConstraintException OrElse TypeOf ex Is ConstraintException
            End Try
        Next
    End Sub

    ''' <summary>The invoice number of the client for the period, or the period code when not invoiced.</summary>
    Friend Function InvoiceNoOf(ByVal ClientID As Object, ByVal Period As AccountPeriod) As String
        Dim r As DataRow = FirstRow("tblInvoice", "ClientID=" & Q(ClientID) & " AND PeriodCode=" & Q(Period.PeriodCode))
        ' For a client not invoiced for the period, the allocation's InvoiceNo holds the yyyyMM
        ' period code instead of an invoice number.
        If r Is Nothing Then Return Period.PeriodCode
        Return CStr(r("InvoiceNo"))
    End Function

    ''' <summary>Allocations over the open period and the three before it, the last one taking older invoices too.</summary>
    Friend Sub AllocateAging(ByVal Table As String, ByVal KeyColumn As String, ByVal Key As Object, ByVal ClientID As Object, ByVal Period As AccountPeriod, ByVal Current As Decimal, ByVal Days30 As Decimal, ByVal Days60 As Decimal, ByVal Days90 As Decimal)
        Dim amounts As Decimal() = {Current, Days30, Days60, Days90}
        ' Current goes to GetPreviousPeriod(0) and Days30, Days60 and Days90 to steps 1 to 3. With
        ' Current 100 and Days30 50, 100 goes to the period's invoice and 50 to the previous
        ' period's. A zero removes any earlier allocation for that period.
        For i As Integer = 0 To 3
            Dim p As AccountPeriod = Period.GetPreviousPeriod(i)
            Allocate(Table, KeyColumn, Key, p.PeriodCode, InvoiceNoOf(ClientID, p), amounts(i))
        Next
    End Sub

    Friend Function NewAuditedRow(ByVal Table As String) As DataRow
        Dim r As DataRow = NewRow(Table)
        ' DataColumnCollection.Contains ignores case, so on a table with either spelling both
        ' checks set the same column.
        If r.Table.Columns.Contains("Createdby") Then r("Createdby") = Sys.Username
        If r.Table.Columns.Contains("CreatedBy") Then r("CreatedBy") = Sys.Username
        If r.Table.Columns.Contains("DateCreated") Then r("DateCreated") = OTIISSystem.ServerTime
        If r.Table.Columns.Contains("DateEntered") Then r("DateEntered") = OTIISSystem.ServerTime
        OTIISObject.Stamp(r)
        If r.Table.Columns.Contains("UpdatedBy") Then r("UpdatedBy") = Sys.Username
        Return r
    End Function

    Friend Sub SetClient(ByVal r As DataRow, ByVal Client As Client)
        r("ClientID") = Client.ClientID
        r("ClientCode") = Client.ClientCode
        ' SiteID is taken from the client's default site only while empty. Callers that set SiteID
        ' after this call overwrite it.
        If r.Table.Columns.Contains("SiteID") AndAlso r.IsNull("SiteID") Then r("SiteID") = Client.DefaultSite.SiteID
    End Sub
End Module

Partial Public Class Receipt

    Private Const ALLOC As String = "tblReceiptAllocation"

    Public ReadOnly Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property

    Public Function GetAllocatedAmt(ByVal Period As AccountPeriod) As Decimal
        ' Only allocations to invoices of exactly that period count, and deposit allocations are
        ' left out.
        Return Allocated(ALLOC, "ReceiptNo", ReceiptNo, "PeriodCode=" & Q(Period.PeriodCode) & " AND InvoiceNo<>" & Q(DEPOSITINVOICE))
    End Function

    Public Function GetAllocatedAmtFor90daysOver(ByVal Period As AccountPeriod) As Decimal
        ' PeriodCode<= compares yyyyMM text, which sorts in date order, so this sums the period
        ' and every period before it.
        Return Allocated(ALLOC, "ReceiptNo", ReceiptNo, "PeriodCode<=" & Q(Period.PeriodCode) & " AND InvoiceNo<>" & Q(DEPOSITINVOICE))
    End Function

    Public ReadOnly Property AllocatedAmtForCurrent() As Decimal
        Get
            ' Uses the receipt's own PeriodCode rather than a period passed in.
            Return Allocated(ALLOC, "ReceiptNo", ReceiptNo, "PeriodCode=" & Q(GetStr("PeriodCode")) & " AND InvoiceNo<>" & Q(DEPOSITINVOICE))
        End Get
    End Property

    Public ReadOnly Property AllocatedAmtForDeposit() As Decimal
        Get
            ' Sums all of the receipt's deposit allocations, whatever their period.
            Return Allocated("tblDepositReceipt", "ReceiptNo", ReceiptNo, "")
        End Get
    End Property

    Public Sub UpdateAllocatedAmt(ByVal Period As AccountPeriod, ByVal Amount As Decimal)
        ' The invoice number is looked up at the time of the call. An allocation made before
        ' invoicing keeps the period code as its invoice number.
        Allocate(ALLOC, "ReceiptNo", ReceiptNo, Period.PeriodCode, InvoiceNoOf(_Row("ClientID"), Period), Amount)
        UpdateAuditData()
    End Sub

    Public Sub UpdateAmtFor90daysOver(ByVal Period As AccountPeriod, ByVal Amount As Decimal)
        ' Allocates to the given period exactly as UpdateAllocatedAmt does.
        UpdateAllocatedAmt(Period, Amount)
    End Sub

    Public Sub UpdateAllocatedDepositAmt(ByVal Amount As Decimal)
        SetDeposit("tblDepositReceipt", "ReceiptNo", ReceiptNo, _Row("ClientID"), Amount)
        UpdateAuditData()
    End Sub

    Public Sub UpdateAuditData()
        Stamp(_Row)
        [Set]("UpdatedBy", Sys.Username)
    End Sub

    ''' <summary>
    ''' The property is spelled Authorization, but the column it reads is AuthorisationNo.
    ''' </summary>
    Public Property AuthorizationNo() As String
        Get
            Return GetStr("AuthorisationNo")
        End Get
        Set(ByVal Value As String)
            [Set]("AuthorisationNo", Value)
        End Set
    End Property

    ''' <summary>The card type (tblCreditCard.CardTypeID) the receipt was paid with.</summary>
    Public Property CreditCard() As Integer
        Get
            Return [Get]("CardTypeID")
        End Get
        Set(ByVal Value As Integer)
            [Set]("CardTypeID", Value)
        End Set
    End Property

    Public ReadOnly Property IsPaidbyCreditCard() As Boolean
        Get
            Return PaymentCode = OTIISPaymentMethod.CreditCard
        End Get
    End Property

    ''' <summary>Paid with a stored card token (a card payment without a card type).</summary>
    Public ReadOnly Property IsPaidbyTokenization() As Boolean
        Get
            ' A card receipt with no CardTypeID counts as a token payment. AddReceipt leaves the
            ' column empty when no card type is passed.
            Return IsPaidbyCreditCard AndAlso _Row.IsNull("CardTypeID")
        End Get
    End Property

    Public ReadOnly Property IsDishonoured() As Boolean
        Get
            Return [Get]("Dishonoured")
        End Get
    End Property

    ''' <summary>Marks the receipt dishonoured and frees what it paid.</summary>
    Public Sub Dishonour(ByVal DishonourDate As Date, ByVal Notes As String)
        [Set]("Dishonoured", True)
        ' The dishonour is appended to the notes with the date in the current culture's short
        ' format. Trim drops the leading space when there were no notes.
        [Set]("Notes", (GetStr("Notes") & " " & "Dishonoured " & DishonourDate.ToShortDateString & ": " & Notes).Trim)
        ' ReceiptNo is numeric and is joined without quotes. Deleting the allocations frees the
        ' invoices, so PaidSince and PaidTo no longer count this receipt.
        For Each r As DataRow In Rows(ALLOC, "ReceiptNo=" & ReceiptNo)
            r.Delete()
        Next
        ' An amount of 0 only removes the deposit rows. DepositPaidNow also skips dishonoured
        ' receipts.
        SetDeposit("tblDepositReceipt", "ReceiptNo", ReceiptNo, _Row("ClientID"), 0D)
        UpdateAuditData()
    End Sub
End Class

Partial Public Class Journal

    Private Const ALLOC As String = "tblJournalAllocation"

    Public ReadOnly Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property

    Public ReadOnly Property TransDate() As Date
        Get
            ' NewPayment writes the date of journals into ReceiptDate, as it does for receipts.
            Return [Get]("ReceiptDate")
        End Get
    End Property

    Public Function GetAllocatedAmt(ByVal Period As AccountPeriod) As Decimal
        ' The same sums as Receipt's, over journal allocations.
        Return Allocated(ALLOC, "JournalNo", JournalNo, "PeriodCode=" & Q(Period.PeriodCode) & " AND InvoiceNo<>" & Q(DEPOSITINVOICE))
    End Function

    Public Function GetAllocatedAmtFor90daysOver(ByVal Period As AccountPeriod) As Decimal
        Return Allocated(ALLOC, "JournalNo", JournalNo, "PeriodCode<=" & Q(Period.PeriodCode) & " AND InvoiceNo<>" & Q(DEPOSITINVOICE))
    End Function

    Public ReadOnly Property AllocatedAmtForCurrent() As Decimal
        Get
            Return Allocated(ALLOC, "JournalNo", JournalNo, "PeriodCode=" & Q(GetStr("PeriodCode")) & " AND InvoiceNo<>" & Q(DEPOSITINVOICE))
        End Get
    End Property

    Public ReadOnly Property AllocatedAmtForDeposit() As Decimal
        Get
            Return Allocated("tblDepositJournal", "JournalNo", JournalNo, "")
        End Get
    End Property

    Public Sub UpdateJournalAllocation(ByVal Period As AccountPeriod, ByVal Current As Decimal, ByVal Days30 As Decimal, ByVal Days60 As Decimal, ByVal Days90 As Decimal)
        ' Replaces the journal's allocations for the period and the three before it in one call.
        AllocateAging(ALLOC, "JournalNo", JournalNo, _Row("ClientID"), Period, Current, Days30, Days60, Days90)
        UpdateAuditData()
    End Sub

    Public Sub UpdateAllocatedDepositAmt(ByVal Amount As Decimal)
        SetDeposit("tblDepositJournal", "JournalNo", JournalNo, _Row("ClientID"), Amount)
        UpdateAuditData()
    End Sub

    Public Sub UpdateAuditData()
        Stamp(_Row)
        [Set]("UpdatedBy", Sys.Username)
    End Sub

    ''' <summary>The journal was made by a credit note (journal type CreditNote).</summary>
    Public ReadOnly Property CreditNoteJournalExists() As Boolean
        Get
            Return JournalType = OTIISJournalType.CreditNote
        End Get
    End Property

    Public Sub Delete()
        ' The allocations and deposit rows are deleted before the journal, so no child row is left
        ' when no relation ties them.
        For Each r As DataRow In Rows(ALLOC, "JournalNo=" & JournalNo)
            r.Delete()
        Next
        SetDeposit("tblDepositJournal", "JournalNo", JournalNo, _Row("ClientID"), 0D)
        _Row.Delete()
    End Sub
End Class

Partial Public Class CreditNote

    Private Const ALLOC As String = "tblCreditNoteAllocation"

    Public ReadOnly Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property

    Public ReadOnly Property GrossAmt() As Decimal
        Get
            ' Net plus tax less withheld tax: 100 net, 10 tax and 5 withheld give 105.
            Return NetAmount + [Get]("Tax") - [Get]("WithHeldTax")
        End Get
    End Property

    Public Function GetAllocatedAmt(ByVal Period As AccountPeriod) As Decimal
        ' Credit notes are given no deposit allocations, so no DEPOSIT exclusion is needed.
        Return Allocated(ALLOC, "CreditNoteID", CreditNoteID, "PeriodCode=" & Q(Period.PeriodCode))
    End Function

    Public Function GetAllocatedAmtFor90daysOver(ByVal Period As AccountPeriod) As Decimal
        Return Allocated(ALLOC, "CreditNoteID", CreditNoteID, "PeriodCode<=" & Q(Period.PeriodCode))
    End Function

    Public ReadOnly Property AllocatedAmtForCurrent() As Decimal
        Get
            Return Allocated(ALLOC, "CreditNoteID", CreditNoteID, "PeriodCode=" & Q(GetStr("PeriodCode")))
        End Get
    End Property

    Public Sub UpdateAllocatedAmt(ByVal Period As AccountPeriod, ByVal Amount As Decimal)
        Allocate(ALLOC, "CreditNoteID", CreditNoteID, Period.PeriodCode, InvoiceNoOf(_Row("ClientID"), Period), Amount)
        UpdateAuditData()
    End Sub

    ''' <summary>Allocates the part of the credit note not used on the current invoice to older invoices.</summary>
    Public Sub UpdateAllocatedJournalAmt(ByVal Period As AccountPeriod, ByVal Total As Decimal, ByVal Days30 As Decimal, ByVal Days60 As Decimal, ByVal Days90 As Decimal)
        ' The current share is what is left of Total after the older amounts. Total 300 with
        ' Days30 100 and Days90 50 puts 150 on the current invoice.
        AllocateAging(ALLOC, "CreditNoteID", CreditNoteID, _Row("ClientID"), Period, Total - Days30 - Days60 - Days90, Days30, Days60, Days90)
        UpdateAuditData()
    End Sub

    Public Sub UpdateAuditData()
        Stamp(_Row)
        [Set]("UpdatedBy", Sys.Username)
    End Sub

    Public Sub Delete()
        ' The allocations go before the note itself.
        For Each r As DataRow In Rows(ALLOC, "CreditNoteID=" & CreditNoteID)
            r.Delete()
        Next
        _Row.Delete()
    End Sub
End Class

Partial Public Class DepositBilled

    Public ReadOnly Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property

    ''' <summary>The amount billed; what is still owed moves with it.</summary>
    Public Property Amt() As Decimal
        Get
            Return [Get]("BilledAmt")
        End Get
        Set(ByVal Value As Decimal)
            ' OwingAmt moves by the change in the billed amount, read through Amt before BilledAmt
            ' is overwritten. Billed 500 with 200 owing, set to 600, leaves 300 owing. A null
            ' OwingAmt counts as 0.
            [Set]("OwingAmt", CDec(IIf(_Row.IsNull("OwingAmt"), 0D, _Row("OwingAmt"))) + Value - Amt)
            [Set]("BilledAmt", Value)
            Stamp(_Row)
        End Set
    End Property

    Public Property Item() As AvailableItem
        Get
            ' Items are looked up per site, so the bill's own SiteID is used.
            Return AvailableItem.Find(GetStr("SiteID"), [Get]("ItemID"))
        End Get
        Set(ByVal Value As AvailableItem)
            [Set]("ItemID", Value.ItemID)
            [Set]("ItemCode", Value.ItemCode)
        End Set
    End Property

    Public Sub Delete()
        _Row.Delete()
    End Sub
End Class

Partial Public Class TaxTransaction
    Public ReadOnly Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property

    Public Sub Delete()
        _Row.Delete()
    End Sub
End Class

Partial Public Class ExternalTransaction
    Public Property BillingAmount() As Decimal
        Get
            Return [Get]("ChargeAmount")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("ChargeAmount", Value)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    ''' <summary>Removes the charge: from the loaded data (saved with the rest) or, for a charge read on its own, from the database at once.</summary>
    Public Sub Delete(Optional ByVal InLoadedData As Boolean = True)
        ' The DataSet is read before the delete. By default, or for a row of the loaded data, the
        ' deletion waits for the normal save. A row of another DataSet has its change sent and
        ' accepted at once.
        Dim ds As DataSet = _Row.Table.DataSet
        _Row.Delete()
        If InLoadedData OrElse ds Is Nothing OrElse ds Is Sys.Data Then Return
        Sys.DB.SaveChanges(ds.GetChanges())
        ds.AcceptChanges()
    End Sub
End Class

Partial Public Class CallBillingTransaction
    Public ReadOnly Property BillingAmount() As Decimal
        Get
            Return [Get]("ChargeAmount")
        End Get
    End Property

    Public Sub Delete()
        _Row.Delete()
    End Sub
End Class

Partial Public Class NetBillingInfo
    Public ReadOnly Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property
End Class

Partial Public Class Transaction

    Public Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
        Set(ByVal Value As Client)
            ' SetClient always writes ClientID and ClientCode, but SiteID only if it is empty.
            SetClient(_Row, Value)
        End Set
    End Property

    Public ReadOnly Property Site() As Site
        Get
            Return OTIISSystem.GetSite(GetStr("SiteID"))
        End Get
    End Property

    ''' <summary>The item charged (of the site it was entered at); setting it takes its activity and invoice group and reprices the charge.</summary>
    Public Property Item() As AvailableItem
        Get
            ' Item IDs belong to a site, so a travelling charge finds its item at
            ' TravellingSiteID.
            Return AvailableItem.Find(GetStr(IIf(IsTravellingTransaction, "TravellingSiteID", "SiteID")), [Get]("ItemID"))
        End Get
        Set(ByVal Value As AvailableItem)
            ' Without an invoice group on the activity group, the earlier invoice group stays.
            ' Recalculate runs last so it prices with the new item.
            [Set]("ItemID", Value.ItemID)
            [Set]("ItemCode", Value.ItemCode)
            [Set]("ActivityID", Value.ActivityID)
            [Set]("ActivityCode", Value.ActivityCode)
            Dim g As InvoiceGroup = Value.ActivityGroup.InvoiceGroup
            If g IsNot Nothing Then
                [Set]("InvoiceID", g.InvoiceID)
                [Set]("InvoiceGroup", g.InvoiceCode)
            End If
            Recalculate()
        End Set
    End Property

    ''' <summary>
    ''' Works out the amounts from the quantity and unit charge: a mark-up charge is priced from its
    ''' cost, a travelling charge from the visited site's unit charge at the exchange rate; tax and
    ''' withholding tax at the item's rates on the transaction date.
    ''' </summary>
    Friend Sub Recalculate()
        Dim it As AvailableItem = Item
        ' Nothing changes without an item, a quantity or a date, because the tax rates depend on
        ' the date.
        If it Is Nothing OrElse _Row.IsNull("UnitQty") OrElse _Row.IsNull("TransDate") Then Return
        Dim home As Site = Site
        Dim qty As Integer = CInt(_Row("UnitQty"))
        ' A mark-up charge of a mark-up item is repriced from its stored Cost. A travelling one
        ' copies the price into trvUnitCharge so the conversion below uses it.
        If IsMarkUpTransaction AndAlso it.IsMarkUpItem Then
            _Row("UnitCharge") = home.CalculateDecimalVal(it.CurrentPrice(CDec(_Row("Cost"))))
            If IsTravellingTransaction Then _Row("trvUnitCharge") = _Row("UnitCharge")
        End If
        If IsTravellingTransaction AndAlso Not _Row.IsNull("trvUnitCharge") Then
            ' A missing rate counts as 1. With trvUnitCharge 20, rate 0.5 and quantity 3,
            ' trvBillingAmount is 60 in the visited site's rounding, and UnitCharge is 10 in the
            ' home currency.
            Dim rate As Decimal = CDec(IIf(_Row.IsNull("ExchangeRate"), 1D, _Row("ExchangeRate")))
            _Row("trvBillingAmount") = TravellingSite.CalculateDecimalVal(qty * CDec(_Row("trvUnitCharge")))
            _Row("UnitCharge") = home.CalculateDecimalVal(CDec(_Row("trvUnitCharge")) * rate)
        End If
        ' Quantity times UnitCharge, rounded by the home site: 3 × 10 gives 30. A null UnitCharge
        ' counts as 0.
        Dim amount As Decimal = home.CalculateDecimalVal(qty * CDec(IIf(_Row.IsNull("UnitCharge"), 0D, _Row("UnitCharge"))))
        _Row("BillingAmount") = amount
        ' Tax uses the item's rate on the transaction date: 30 at 10 % gives 3. Withholding tax is
        ' 0 unless the site's country has any.
        _Row("Tax") = home.CalculateDecimalVal(amount * it.TaxRate(CDate(_Row("TransDate"))) / 100D)
        _Row("WithheldTax") = IIf(home.ApplyWithHoldingTax, home.CalculateDecimalVal(amount * it.WithHoldingTaxRate(CDate(_Row("TransDate"))) / 100D), 0D)
    End Sub

    ''' <summary>Sets the courier, zone and weight of a courier charge and prices it from the courier's matrix with its surcharge.</summary>
    Public WriteOnly Property Courier(ByVal ZoneCode As String, ByVal Weight As Decimal) As Courier
        Set(ByVal Value As Courier)
            ' The courier, zone and weight are stored even when no price can be found.
            [Set]("CourierCode", Value.CourierCode)
            [Set]("CourierZone", ZoneCode)
            [Set]("CourierWeight", Weight)
            ' CourierCode is an integer and is joined without quotes. The weight band must have
            ' exactly the Weight given.
            Dim zone As DataRow = FirstRow("tblCourierZone", "CourierCode=" & Value.CourierCode & " AND ZoneCode=" & Q(ZoneCode))
            Dim band As DataRow = FirstRow("tblCourierWeight", "CourierCode=" & Value.CourierCode & " AND Weight=" & Q(Weight))
            ' Without both rows, the earlier Cost and UnitCharge stay.
            If zone Is Nothing OrElse band Is Nothing Then Return
            [Set]("Cost", Value.GetMatrixPrice(New CourierZone(zone), New CourierWeight(band)))
            ' Cost is the bare street price. UnitCharge adds the courier's offset and the
            ' surcharge, whose stored percentage becomes a multiplier: 10 gives 1.1. Rounding uses
            ' the charge's own site.
            UnitCharge = Site.CalculateDecimalVal(Value.GetChargePrice(New CourierZone(zone), New CourierWeight(band), 1D + SurchargeRate / 100D))
        End Set
    End Property

    Public ReadOnly Property TravellingSite() As Site
        Get
            If _Row.IsNull("TravellingSiteID") Then Return Nothing
            Return OTIISSystem.GetSite(GetStr("TravellingSiteID"))
        End Get
    End Property

    Public ReadOnly Property IsTravellingTransaction() As Boolean
        Get
            ' a charge entered at the client's own site repeats its site as the travelling site
            Return Not _Row.IsNull("TravellingSiteID") AndAlso GetStr("TravellingSiteID") <> GetStr("SiteID")
        End Get
    End Property

    Public ReadOnly Property IsCourierTransaction() As Boolean
        Get
            Return Not _Row.IsNull("CourierCode")
        End Get
    End Property

    ''' <summary>A charge of a mark-up item, billed at its cost plus the mark-up.</summary>
    Public ReadOnly Property IsMarkUpTransaction() As Boolean
        Get
            ' A courier charge also stores Cost but is excluded here, so Recalculate never
            ' reprices it from that cost.
            Return Not _Row.IsNull("Cost") AndAlso _Row.IsNull("CourierCode")
        End Get
    End Property

    Public ReadOnly Property ZoneCode() As String
        Get
            Return GetStr("CourierZone")
        End Get
    End Property

    Public ReadOnly Property WeightCode() As String
        Get
            Return GetStr("CourierWeight")
        End Get
    End Property

    Public ReadOnly Property SurchargeRate() As Decimal
        Get
            ' Stored as a percentage. The courier AddTransaction writes (multiplier − 1) × 100, so
            ' 1.1 is stored as 10.
            Return [Get]("Surcharge")
        End Get
    End Property

    Public Property SupplierReferenceNo() As String
        Get
            Return GetStr("ReferenceNo")
        End Get
        Set(ByVal Value As String)
            [Set]("ReferenceNo", Value)
        End Set
    End Property

    Public Sub Delete()
        _Row.Delete()
    End Sub
End Class

''' <summary>A client's invoices, outstanding balances, receipts, journals, credit notes and deposits.</summary>
Partial Public Class Client

#Region "Balances"

    ''' <summary>What the client still owes on its invoice of the period (type Days30/Days60), or on all invoices up to it (Day90over), after the payments allocated to them.</summary>
    Public Function GetOutStandingBalance(ByVal Period As AccountPeriod, ByVal Type As OutStandingType) As Decimal
        ' Day90over covers the period and every period before it. Any other type covers the period
        ' alone, so Days30 for period 04 counts only the period 04 invoice.
        Dim f As String = IIf(Type = OutStandingType.Day90over, "PeriodCode<=", "PeriodCode=") & Q(Period.PeriodCode)
        ' The invoices' BalanceRemaining, less what payments of the open period have allocated to
        ' them since.
        Return InvoiceBalance(f) - PaidSince(f)
    End Function

    Private Function InvoiceBalance(ByVal PeriodFilter As String) As Decimal
        ' An empty PeriodFilter leaves all the client's invoices in. No invoice gives DBNull,
        ' returned as 0.
        Dim s As Object = Tbl("tblInvoice").Compute("SUM(BalanceRemaining)", AndFilter(Filter(), PeriodFilter))
        If s Is DBNull.Value Then Return 0D
        Return CDec(s)
    End Function

    ''' <summary>What the receipts and credit notes of the open period pay against the invoices, less what its journals add to them.</summary>
    Private Function PaidSince(ByVal PeriodFilter As String) As Decimal
        Dim total As Decimal = 0D
        Dim sets As String()() = {New String() {"tblReceipt", "tblReceiptAllocation", "ReceiptNo"}, New String() {"tblJournal", "tblJournalAllocation", "JournalNo"}, New String() {"tblCreditNote", "tblCreditNoteAllocation", "CreditNoteID"}}
        ' Only payments of the open period count. At month end CloseAccountingPeriod takes PaidTo
        ' off each invoice's BalanceRemaining and moves those payments to the closed tables, so
        ' counting older payments would subtract them twice. Without an open period, nothing
        ' counts.
        Dim open As AccountPeriod = DefaultSite.GetOpenPeriod
        If open Is Nothing Then Return 0D
        For Each s As String() In sets
            For Each p As DataRow In Rows(s(0), Filter() & " AND PeriodCode=" & Q(open.PeriodCode))
                ' PeriodFilter tests the allocation's own PeriodCode, which is the invoice's
                ' period, not the payment's. Journals subtract, so a receipt paying 100 and a
                ' journal of 30 on the same invoice give 70.
                total += If(s(0) = "tblJournal", -1D, 1D) * Allocated(s(1), s(2), p(s(2)), AndFilter(PeriodFilter, "InvoiceNo<>" & Q(DEPOSITINVOICE)))
            Next
        Next
        Return total
    End Function

    ''' <summary>What the receipts, journals and credit notes of the open period pay against the client's invoice of the period.</summary>
    Friend Function PaidTo(ByVal PeriodCode As String) As Decimal
        ' CloseAccountingPeriod uses this to reduce invoices, and BuildPreview uses it for the
        ' balance forwarded.
        Return PaidSince("PeriodCode=" & Q(PeriodCode))
    End Function

    Public Function GetCurrentOutStandingBalance() As Decimal
        ' Every invoice and every non-deposit allocation of the open period's payments.
        Return InvoiceBalance("") - PaidSince("")
    End Function

    Public ReadOnly Property CurrentTotalOutStandingBalance() As Decimal
        Get
            Return GetCurrentOutStandingBalance()
        End Get
    End Property

    Public ReadOnly Property HasBalance() As Boolean
        Get
            Return GetCurrentOutStandingBalance() <> 0D
        End Get
    End Property

    ''' <summary>The security deposit the client has paid and the site holds.</summary>
    Public ReadOnly Property CurrentSecurityDepositHeld() As Decimal
        Get
            Dim s As Object = Tbl("tblSecurityDeposit").Compute("SUM(AmtHeld)", Filter())
            ' Deposit payments of the open period count as held already, though HoldDeposit only
            ' writes them to tblSecurityDeposit at month end. CurrentUnpaidDeposit subtracts the
            ' same amount, so with 100 held and 500 owing, a 200 payment gives 300 and 300.
            Return CDec(If(s Is DBNull.Value, 0D, s)) + DepositPaidNow()
        End Get
    End Property

    ''' <summary>The deposits billed and not yet paid.</summary>
    Public ReadOnly Property CurrentUnpaidDeposit() As Decimal
        Get
            ' Unpaid bills count by what they still owe, not by what was billed.
            Dim s As Object = Tbl("tblDepositBilled").Compute("SUM(OwingAmt)", Filter() & " AND Paid=False")
            Return CDec(If(s Is DBNull.Value, 0D, s)) - DepositPaidNow()
        End Get
    End Property

    ''' <summary>What the client's receipts and journals of the open period pay to its deposits.</summary>
    Friend Function DepositPaidNow() As Decimal
        Dim total As Decimal = 0D
        ' Dishonoured receipts are left out. Only loaded receipts and journals are read, and those
        ' of closed periods have moved to their closed tables.
        For Each r As DataRow In Rows("tblReceipt", Filter() & " AND Dishonoured=False")
            total += Allocated("tblDepositReceipt", "ReceiptNo", r("ReceiptNo"), "")
        Next
        For Each j As DataRow In Rows("tblJournal", Filter())
            total += Allocated("tblDepositJournal", "JournalNo", j("JournalNo"), "")
        Next
        Return total
    End Function

    Public ReadOnly Property SecurityDepositHeldPlusBilled() As Decimal
        Get
            Return CurrentSecurityDepositHeld + CurrentUnpaidDeposit
        End Get
    End Property

    Public ReadOnly Property InvoiceCount() As Integer
        Get
            Return Rows("tblInvoice", Filter()).Length
        End Get
    End Property

#End Region

#Region "Payments"

    ''' <summary>
    ''' Receipts and journals share this shape, with the date in ReceiptDate and the amount in
    ''' AmountPaid. SiteID is set after SetClient, so the default site always wins. The row is not
    ''' added here.
    ''' </summary>
    Private Function NewPayment(ByVal Table As String, ByVal Period As AccountPeriod, ByVal TransDate As Date, ByVal Amount As Decimal, ByVal Notes As String) As DataRow
        Dim r As DataRow = NewAuditedRow(Table)
        SetClient(r, Me)
        r("SiteID") = DefaultSite.SiteID
        r("PeriodCode") = Period.PeriodCode
        r("ReceiptDate") = TransDate
        r("AmountPaid") = Amount
        r("Notes") = Notes
        Return r
    End Function

    ''' <summary>
    ''' Amount is the receipt total. The four aging amounts are its allocations and are not checked
    ''' against it here; GetInValidReceipt finds receipts whose allocations differ.
    ''' </summary>
    Public Sub AddReceipt(ByVal Period As AccountPeriod, ByVal TransDate As Date, ByVal Amount As Decimal, ByVal Notes As String, ByVal Current As Decimal, ByVal Days30 As Decimal, ByVal Days60 As Decimal, ByVal Days90 As Decimal, ByVal PaymentCode As OTIISPaymentMethod, ByVal AuthorisationNo As String, Optional ByVal CardTypeID As Object = Nothing)
        Dim r As DataRow = NewPayment("tblReceipt", Period, TransDate, Amount, Notes)
        r("Dishonoured") = False
        r("PaymentCode") = CInt(PaymentCode)
        r("AuthorisationNo") = AuthorisationNo
        If CardTypeID IsNot Nothing Then r("CardTypeID") = CardTypeID
        AddRow(r)
        ' The row is added before its ReceiptNo is read for the allocations. Allocate calls
        ' EnsureRelations, which ties the allocation rows to the receipt so the number the
        ' database gives reaches them.
        AllocateAging("tblReceiptAllocation", "ReceiptNo", r("ReceiptNo"), ClientID, Period, Current, Days30, Days60, Days90)
    End Sub

    ''' <summary>A receipt paying the current invoice in full by the payment method (online sales).</summary>
    Public Sub AddReceipt(ByVal Period As AccountPeriod, ByVal TransDate As Date, ByVal Amount As Decimal, ByVal Notes As String, ByVal PaymentCode As OTIISPaymentMethod)
        AddReceipt(Period, TransDate, Amount, Notes, Amount, 0D, 0D, 0D, PaymentCode, String.Empty)
    End Sub

    ''' <summary>A refund: a negative receipt against the balance of the aging type, plus the service charge as a charge of the client.</summary>
    Public Sub AddNegativeReceipt(ByVal Period As AccountPeriod, ByVal TransDate As Date, ByVal Amount As Decimal, ByVal Notes As String, ByVal Payment As Object, ByVal Type As OutStandingType, ByVal ServiceCharge As Decimal)
        ' The aging type's value picks the slot, from 0 for current to 3 for the oldest, so Amount
        ' lands in exactly one allocation. A value outside 0 to 3 throws IndexOutOfRangeException.
        Dim amounts As Decimal() = {0D, 0D, 0D, 0D}
        amounts(CInt(Type)) = Amount
        ' A CreditCardType makes a card receipt with that card type. Anything else is converted to
        ' a payment method, and a value that cannot be converted throws InvalidCastException.
        If TypeOf Payment Is CreditCardType Then
            AddReceipt(Period, TransDate, Amount, Notes, amounts(0), amounts(1), amounts(2), amounts(3), OTIISPaymentMethod.CreditCard, String.Empty, CType(Payment, CreditCardType).CardTypeID)
        Else
            AddReceipt(Period, TransDate, Amount, Notes, amounts(0), amounts(1), amounts(2), amounts(3), CType(Payment, OTIISPaymentMethod), String.Empty)
        End If
        ' The service charge becomes one unit at that price, dated like the refund. Without a
        ' service charge item on the default site it is left out without error.
        If ServiceCharge <> 0D Then
            Dim item As AvailableItem = DefaultSite.GetAvailableItemByType(OTIISItemType.SERVICECHARGE)
            If item IsNot Nothing Then DefaultSite.AddTransaction(item, Me, 1, ServiceCharge, TransDate, item.ItemName, String.Empty)
        End If
    End Sub

    Public Sub AddJournal(ByVal Period As AccountPeriod, ByVal TransDate As Date, ByVal Amount As Decimal, ByVal Notes As String, ByVal Current As Decimal, ByVal Days30 As Decimal, ByVal Days60 As Decimal, ByVal Days90 As Decimal, ByVal Deposit As Decimal, ByVal JournalType As OTIISJournalType, Optional ByVal CreditNote As CreditNote = Nothing)
        Dim r As DataRow = NewPayment("tblJournal", Period, TransDate, Amount, Notes)
        r("JournalType") = CInt(JournalType)
        ' The row is added before JournalNo is read, as in AddReceipt.
        AddRow(r)
        AllocateAging("tblJournalAllocation", "JournalNo", r("JournalNo"), ClientID, Period, Current, Days30, Days60, Days90)
        ' A deposit part is recorded only when it is not zero.
        If Deposit <> 0D Then SetDeposit("tblDepositJournal", "JournalNo", r("JournalNo"), ClientID, Deposit)
    End Sub

    ''' <summary>A credit note of the item; the allocations pay the invoices of the open period and the three before.</summary>
    Public Function AddCreditNote(ByVal Item As AvailableItem, ByVal TransDate As Date, ByVal NetAmount As Decimal, ByVal Current As Decimal, ByVal Days30 As Decimal, ByVal Days60 As Decimal, ByVal Days90 As Decimal, ByVal Notes As String, Optional ByVal LoyaltyCredit As Decimal = 0D) As CreditNote
        ' The open period of the client's default site. Without one, reading its PeriodCode throws
        ' NullReferenceException.
        Dim period As AccountPeriod = DefaultSite.GetOpenPeriod
        Dim r As DataRow = NewAuditedRow("tblCreditNote")
        SetClient(r, Me)
        r("SiteID") = DefaultSite.SiteID
        r("ItemID") = Item.ItemID
        r("ItemCode") = Item.ItemCode
        r("ActivityID") = Item.ActivityID
        r("ActivityCode") = Item.ActivityCode
        Dim g As InvoiceGroup = Item.ActivityGroup.InvoiceGroup
        If g IsNot Nothing Then
            r("InvoiceID") = g.InvoiceID
            r("InvoiceGroup") = g.InvoiceCode
        End If
        r("PeriodCode") = period.PeriodCode
        r("TransDate") = TransDate
        r("NetAmount") = NetAmount
        ' Both rates are the item's on TransDate, rounded by the default site: 200 net at 10 % tax
        ' gives 20.
        r("Tax") = DefaultSite.CalculateDecimalVal(NetAmount * Item.TaxRate(TransDate) / 100D)
        r("WithHeldTax") = DefaultSite.CalculateDecimalVal(NetAmount * Item.WithHoldingTaxRate(TransDate) / 100D)
        r("Notes") = Notes
        r("LoyaltyCredit") = LoyaltyCredit
        ' loyalty credit turned into the note is used up
        If LoyaltyCredit <> 0D Then Me.LoyaltyCredit -= LoyaltyCredit
        AddRow(r)
        ' Allocations are written after the note is added, against the open period and the three
        ' periods before it.
        AllocateAging("tblCreditNoteAllocation", "CreditNoteID", r("CreditNoteID"), ClientID, period, Current, Days30, Days60, Days90)
        Return New CreditNote(r)
    End Function

    Public Sub AddDepositBilled(ByVal Item As AvailableItem, ByVal Amount As Decimal, ByVal BillingDate As Date, ByVal Note As String)
        Dim r As DataRow = NewAuditedRow("tblDepositBilled")
        SetClient(r, Me)
        r("SiteID") = DefaultSite.SiteID
        r("ItemID") = Item.ItemID
        r("ItemCode") = Item.ItemCode
        r("BilledAmt") = Amount
        ' A new bill owes everything it bills and is unpaid, which lets SetDeposit pick it for the
        ' next deposit payment.
        r("OwingAmt") = Amount
        r("PeriodCode") = DefaultSite.GetOpenPeriod.PeriodCode
        r("BillingDate") = BillingDate
        r("Note") = Note
        r("Paid") = False
        AddRow(r)
    End Sub

    ''' <summary>Pays back part of the deposit held: a negative deposit of the item.</summary>
    Public Sub AddDepositRefund(ByVal Item As AvailableItem, ByVal Amount As Decimal, ByVal RefundDate As Date, ByVal Note As String)
        Dim r As DataRow = NewAuditedRow("tblSecurityDeposit")
        SetClient(r, Me)
        r("SiteID") = DefaultSite.SiteID
        r("ItemID") = Item.ItemID
        r("ItemCode") = Item.ItemCode
        ' A negative held amount lowers the sum in CurrentSecurityDepositHeld: 1000 held and a 300
        ' refund leave 700.
        r("AmtHeld") = -Amount
        r("BilledAmt") = 0D
        r("DatePaid") = RefundDate
        r("BillingDate") = RefundDate
        r("PeriodCode") = DefaultSite.GetOpenPeriod.PeriodCode
        r("Note") = Note
        AddRow(r)
    End Sub

    Public Function GetAllReceipts() As ReceiptView
        Return New ReceiptView(Filter())
    End Function

    Public Function GetAllReceiptsToDishonour() As ReceiptView
        ' Only receipts not yet dishonoured and paying a positive amount are offered, so negative
        ' receipts are left out.
        Return New ReceiptView(Filter() & " AND Dishonoured=False AND AmountPaid>0")
    End Function

    Public Function GetAllJournals() As DataView
        Return View("tblJournal", Filter(), "ReceiptDate DESC")
    End Function

    Public Function GetAllCurrentCreditNote() As DataView
        Return View("tblCreditNote", Filter(), "TransDate DESC")
    End Function

    Public ReadOnly Property CreditNoteCount() As Integer
        Get
            Return Rows("tblCreditNote", Filter()).Length
        End Get
    End Property

    Public ReadOnly Property ReceiptCount() As Integer
        Get
            Return Rows("tblReceipt", Filter()).Length
        End Get
    End Property

    Public ReadOnly Property JournalCount() As Integer
        Get
            Return Rows("tblJournal", Filter()).Length
        End Get
    End Property

    Public ReadOnly Property TransactionCount() As Integer
        Get
            Return Rows("tblCurrentTransaction", Filter()).Length
        End Get
    End Property

    Public ReadOnly Property TaskRecordCount() As Integer
        Get
            Return Rows("tblTaskRecord", Filter()).Length
        End Get
    End Property

    Public ReadOnly Property ExternalTransactionCount() As Integer
        Get
            Return Rows("tblExternalTransaction", Filter()).Length
        End Get
    End Property

    Public ReadOnly Property CallBillingTransactionCount() As Integer
        Get
            Return Rows("tblCallBillingTransaction", Filter()).Length
        End Get
    End Property

#End Region

#Region "Preview invoices"

    Private Function PreviewRows() As DataRow()
        ' Previews are sorted newest period first, and the index of GetInvoicePreview counts in
        ' this order.
        Return Rows("tblInvoicePreview", Filter(), "PeriodCode DESC")
    End Function

    Public ReadOnly Property InvoicePreivewCount() As Integer
        Get
            Return PreviewRows().Length
        End Get
    End Property

    Public Function GetInvoicePreview(ByVal Index As Integer) As InvoicePreview
        Return New InvoicePreview(PreviewRows()(Index))
    End Function

    Public Function GetPreviewInvoice(ByVal Period As AccountPeriod) As InvoicePreview
        Dim r As DataRow = FirstRow("tblInvoicePreview", Filter() & " AND PeriodCode=" & Q(Period.PeriodCode))
        If r Is Nothing Then Return Nothing
        Return New InvoicePreview(r)
    End Function

#End Region

End Class

''' <summary>The site's charges, payments and month-end work.</summary>
Partial Public Class Site

    ''' <summary>Raised while the period is closed (percent done), before the closed data is saved, and once it is saved.</summary>
    Public Event ClosingProcessed(ByVal Percent As Integer)
    ''' <summary>
    ''' CloseAccountingPeriod raises ClosingProcessed with 10, 30, 50, 80 and 100. It then raises
    ''' ReadyToSaveClosedData just before gathering the changes, and PeriodClosed after they are
    ''' saved and accepted.
    ''' </summary>
    Public Event ReadyToSaveClosedData()
    Public Event PeriodClosed()

#Region "Transactions"

    ''' <summary>
    ''' Builds the row but does not add it. The AddTransaction overloads change what differs and add
    ''' it. Status starts at 0.
    ''' </summary>
    Private Function NewTransaction(ByVal Item As AvailableItem, ByVal Client As Client, ByVal Qty As Integer, ByVal UnitCharge As Decimal, ByVal TransDate As Date, ByVal Description As String) As DataRow
        Dim r As DataRow = NewAuditedRow("tblCurrentTransaction")
        SetClient(r, Client)
        r("SiteID") = SiteID
        r("CompanyID") = [Get]("CompanyID")
        r("ItemID") = Item.ItemID
        r("ItemCode") = Item.ItemCode
        r("ActivityID") = Item.ActivityID
        r("ActivityCode") = Item.ActivityCode
        Dim g As InvoiceGroup = Item.ActivityGroup.InvoiceGroup
        If g IsNot Nothing Then
            r("InvoiceID") = g.InvoiceID
            r("InvoiceGroup") = g.InvoiceCode
        End If
        r("TransDate") = TransDate
        r("Status") = 0
        r("UnitQty") = Qty
        r("UnitCharge") = UnitCharge
        ' Rounded by this site: 3 units at 12.50 give 37.50. Tax and withholding tax are computed
        ' from this rounded amount.
        Dim amount As Decimal = CalculateDecimalVal(Qty * UnitCharge)
        r("BillingAmount") = amount
        r("Tax") = CalculateDecimalVal(amount * Item.TaxRate(TransDate) / 100D)
        r("WithheldTax") = IIf(ApplyWithHoldingTax, CalculateDecimalVal(amount * Item.WithHoldingTaxRate(TransDate) / 100D), 0D)
        r("Description") = Description
        r("HomeCurrency") = Country.CurrencyCode
        ' a charge entered at its own site: the travel columns repeat the site and its amounts
        r("TravellingSiteID") = SiteID
        r("trvCurrency") = Country.CurrencyCode
        r("trvUnitCharge") = UnitCharge
        r("trvBillingAmount") = amount
        r("trvTax") = r("Tax")
        ' The rate is 1 because both currencies are the site's own.
        r("ExchangeRate") = 1D
        Return r
    End Function

    ''' <summary>A charge of the item to the client at the unit price.</summary>
    Public Function AddTransaction(ByVal Item As AvailableItem, ByVal Client As Client, ByVal Qty As Integer, ByVal UnitCharge As Decimal, ByVal TransDate As Date, ByVal Description As String, ByVal ReferenceNo As String) As Transaction
        Dim r As DataRow = NewTransaction(Item, Client, Qty, UnitCharge, TransDate, Description)
        r("ReferenceNo") = ReferenceNo
        Return New Transaction(AddRow(r))
    End Function

    ''' <summary>A charge entered on the transaction form: a mark-up item is priced from its cost.</summary>
    Public Function AddTransaction(ByVal Item As AvailableItem, ByVal Client As Client, ByVal BaseCost As Decimal, ByVal TransDate As Date, ByVal Description As String, ByVal Qty As Integer, ByVal ReferenceNo As String, ByVal SubClientCode As String) As Transaction
        ' The unit price is the item's CurrentPrice for the cost. Cost is kept only for mark-up
        ' items, which makes IsMarkUpTransaction true, so Recalculate reprices from it later.
        Dim r As DataRow = NewTransaction(Item, Client, Qty, Item.CurrentPrice(BaseCost), TransDate, Description)
        If Item.IsMarkUpItem Then r("Cost") = BaseCost
        r("ReferenceNo") = ReferenceNo
        SetSubClient(r, Client, SubClientCode)
        Return New Transaction(AddRow(r))
    End Function

    ''' <summary>A courier charge: the matrix price of the zone and weight plus the surcharge.</summary>
    Public Function AddTransaction(ByVal Item As AvailableItem, ByVal Client As Client, ByVal Qty As Integer, ByVal TransDate As Date, ByVal Description As String, ByVal Courier As Courier, ByVal Zone As CourierZone, ByVal Weight As CourierWeight, ByVal SurchargeRate As Decimal, ByVal ReferenceNo As String) As Transaction
        ' Cost is the bare street price. The unit charge also applies the courier's offset and the
        ' SurchargeRate multiplier, such as 1.1.
        Dim cost As Decimal = Courier.GetMatrixPrice(Zone, Weight)
        Dim r As DataRow = NewTransaction(Item, Client, Qty, CalculateDecimalVal(Courier.GetChargePrice(Zone, Weight, SurchargeRate)), TransDate, Description)
        r("Cost") = cost
        r("CourierCode") = Courier.CourierCode
        r("CourierZone") = Zone.ZoneCode
        r("CourierWeight") = Weight.WeightCode
        ' The multiplier is stored as a percentage, 1.1 as 10, which Transaction.SurchargeRate
        ' reads back.
        r("Surcharge") = (SurchargeRate - 1D) * 100D
        r("ReferenceNo") = ReferenceNo
        Return New Transaction(AddRow(r))
    End Function

    ''' <summary>A charge of the item to the client at the unit price, for a sub-client when given.</summary>
    Public Function AddTransaction(ByVal Item As AvailableItem, ByVal Client As Client, ByVal Qty As Integer, ByVal UnitCharge As Decimal, ByVal TransDate As Date, ByVal Description As String, ByVal ReferenceNo As String, ByVal SubClientCode As String) As Transaction
        Dim t As Transaction = AddTransaction(Item, Client, Qty, UnitCharge, TransDate, Description, ReferenceNo)
        ' An unknown sub-client code leaves the sub-client columns empty.
        SetSubClient(t._Row, Client, SubClientCode)
        Return t
    End Function

    ''' <summary>A mark-up charge of a client of another site visiting this one, billed by its home site.</summary>
    Public Function AddTravellingClientTransaction(ByVal Item As AvailableItem, ByVal Client As Client, ByVal BaseCost As Decimal, ByVal TransDate As Date, ByVal Description As String, ByVal Qty As Integer, ByVal SubClientCode As String) As Transaction
        Dim t As Transaction = AddTravellingClientTransaction(Item, Client, Qty, Item.CurrentPrice(BaseCost), TransDate, Description, SubClientCode)
        ' Cost is written after the row is added, and only for mark-up items.
        If Item.IsMarkUpItem Then t._Row("Cost") = BaseCost
        Return t
    End Function

    ''' <summary>
    ''' A charge of a client of another site visiting this one, billed by its home site: priced here
    ''' in this site's currency (trv columns) and at the exchange rate in the home site's currency.
    ''' </summary>
    Public Function AddTravellingClientTransaction(ByVal Item As AvailableItem, ByVal Client As Client, ByVal Qty As Integer, ByVal UnitPrice As Decimal, ByVal TransDate As Date, ByVal Description As String, ByVal SubClientCode As String) As Transaction
        Dim home As Site = Client.DefaultSite
        Dim rate As DataRow = FirstRow("tblExchangeRate", "CurrencyCode=" & Q(Country.CurrencyCode) & " AND CurrencyToConv=" & Q(home.Country.CurrencyCode))
        ' The rate converts this site's currency into the home site's. When the currencies are the
        ' same or no rate is loaded, the rate is 1.
        Dim exchange As Decimal = If(rate Is Nothing OrElse Country.CurrencyCode = home.Country.CurrencyCode, 1D, CDec(rate("ExchangeRate")))
        ' The unit price in the home currency: UnitPrice 20 at rate 0.5 gives 10. Three units then
        ' bill 30 at home and 60 here in trvBillingAmount.
        Dim r As DataRow = NewTransaction(Item, Client, Qty, home.CalculateDecimalVal(UnitPrice * exchange), TransDate, Description)
        ' The charge belongs to the client's home site, so that site's preview invoice picks it
        ' up. This site is kept as TravellingSiteID.
        r("SiteID") = home.SiteID
        r("HomeCurrency") = home.Country.CurrencyCode
        r("TravellingSiteID") = SiteID
        r("trvCurrency") = Country.CurrencyCode
        r("ExchangeRate") = exchange
        r("trvUnitCharge") = UnitPrice
        r("trvBillingAmount") = CalculateDecimalVal(Qty * UnitPrice)
        r("trvTaxRate") = Item.TaxRate(TransDate)
        ' The tax in this site's currency at the item's rate: 60 at 10 % gives 6.
        r("trvTax") = CalculateDecimalVal(CDec(r("trvBillingAmount")) * CDec(r("trvTaxRate")) / 100D)
        SetSubClient(r, Client, SubClientCode)
        Return New Transaction(AddRow(r))
    End Function

    ''' <summary>The charges entered here for clients of other sites (OTIISDB.GetTravellingTransactions), read once into the data.</summary>
    Private Function TravelView(ByVal Filter As String) As DataView
        ' The list is Shared, so each site ID is fetched once for the life of the process, across
        ' all Site objects. Merge keeps local edits, ignores unknown columns and skips tables that
        ' are not loaded.
        If Not _TravelRead.Contains(SiteID) Then
            Dim ds As DataSet = Sys.DB.GetTravellingTransactions(SiteID)
            For Each t As DataTable In ds.Tables
                If Tbl(t.TableName) IsNot Nothing Then Tbl(t.TableName).Merge(t, True, MissingSchemaAction.Ignore)
            Next
            _TravelRead.Add(SiteID)
        End If
        ' Shows charges entered here for clients whose SiteID is another site. Own-site charges
        ' repeat their SiteID as TravellingSiteID, so they drop out.
        Return View("tblCurrentTransaction", AndFilter("TravellingSiteID=" & Q(SiteID), "SiteID<>" & Q(SiteID), Filter), "TransDate DESC")
    End Function

    Private Shared _TravelRead As New List(Of String)

    Public Function GetAllCurrentTransactions(ByVal Day As Date, ByVal UserOnly As Boolean, ByVal Travel As Boolean) As DataView
        ' Builds the user or travel view first, then narrows its RowFilter to the one day.
        Dim v As DataView = GetAllCurrentTransactions(UserOnly, Travel)
        v.RowFilter = AndFilter(v.RowFilter, TransFilter("", Day, Day))
        Return v
    End Function

    Private Sub SetSubClient(ByVal r As DataRow, ByVal Client As Client, ByVal SubClientCode As String)
        Dim sc As SubClient = Client.GetSubClient(SubClientCode)
        If sc Is Nothing Then Return
        r("SubClientCode") = sc.SubClientCode
        r("SubClientName") = sc.SubClientName
    End Sub

    Private Function TransFilter(ByVal ClientCode As String, ByVal FromDate As Date, ByVal ToDate As Date) As String
        ' An empty or Nothing code adds no client condition. The range runs from the start of
        ' FromDate to before the start of the day after ToDate, so Day to Day covers that whole
        ' day.
        Return AndFilter(IIf(ClientCode Is Nothing OrElse ClientCode.Length = 0, "", "ClientCode=" & Q(ClientCode)), "TransDate>=" & Q(FromDate.Date), "TransDate<" & Q(ToDate.Date.AddDays(1)))
    End Function

    Public Function GetAllCurrentTransactions(ByVal ClientCode As String, ByVal FromDate As Date, ByVal ToDate As Date) As DataView
        Return View("tblCurrentTransaction", AndFilter(SiteFilter(), TransFilter(ClientCode, FromDate, ToDate)), "TransDate DESC")
    End Function

    Public Function GetAllCurrentTransactions(ByVal ClientCode As String, ByVal ActivityID As Object, ByVal FromDate As Date, ByVal ToDate As Date) As DataView
        Return View("tblCurrentTransaction", AndFilter(SiteFilter(), TransFilter(ClientCode, FromDate, ToDate), "ActivityID=" & Q(CStr(ActivityID))), "TransDate DESC")
    End Function

    ''' <summary>The site's charges, only the current user's when UserOnly, only travelling clients' when Travel.</summary>
    Public Function GetAllCurrentTransactions(ByVal UserOnly As Boolean, ByVal Travel As Boolean) As DataView
        ' Createdby holds the user NewAuditedRow wrote.
        Dim f As String = IIf(UserOnly, "Createdby=" & Q(Sys.Username), "")
        ' The travel view has its own site condition instead of SiteFilter.
        If Travel Then Return TravelView(f)
        Return View("tblCurrentTransaction", AndFilter(SiteFilter(), f), "TransDate DESC")
    End Function

    Public Function GetAllTravellingClientTransactions() As DataView
        Return TravelView("")
    End Function

    Public Function GetAllTravellingClientTransactions(ByVal Day As Date) As DataView
        Return TravelView(TransFilter("", Day, Day))
    End Function

    Public Function GetAllTravellingClientTransactions(ByVal ClientCode As String, ByVal FromDate As Date, ByVal ToDate As Date) As DataView
        Return TravelView(TransFilter(ClientCode, FromDate, ToDate))
    End Function

    Public Function GetAllTravellingClientTransactions(ByVal ClientCode As String, ByVal ActivityID As Object, ByVal FromDate As Date, ByVal ToDate As Date) As DataView
        Return TravelView(AndFilter(TransFilter(ClientCode, FromDate, ToDate), "ActivityID=" & Q(CStr(ActivityID))))
    End Function

    Public Function GetTransaction(ByVal RefNo As Integer) As Transaction
        Dim r As DataRow = FirstRow("tblCurrentTransaction", "RefNo=" & RefNo)
        If r Is Nothing Then Return Nothing
        Return New Transaction(r)
    End Function

    Public Function GetAllExternalTransaction() As DataView
        Return View("tblExternalTransaction", SiteFilter(), "TransDate DESC")
    End Function

    Public Function GetAllCallBililngTransaction() As DataView
        ' With no filter, every loaded call-billing row is shown, whatever its site.
        Return View("tblCallBillingTransaction", "", "")
    End Function

    Public Sub AddExternalTransaction(ByVal Client As Client, ByVal Amount As Decimal, ByVal Note As String)
        Dim r As DataRow = NewAuditedRow("tblExternalTransaction")
        SetClient(r, Client)
        r("SiteID") = SiteID
        Dim item As AvailableItem = GetAvailableItemByType(OTIISItemType.Internet) ' as posting the usage charges does
        ' This throws before AddRow, so nothing is added to the data.
        If item Is Nothing Then Throw New ApplicationException("No internet item is available on " & SiteName)
        r("ItemID") = item.ItemID
        r("ItemCode") = item.ItemCode
        r("Tax") = 0D
        ' Dated on the server's day without a time, with no tax.
        r("TransDate") = OTIISSystem.ServerTime.Date
        r("ChargeAmount") = Amount
        r("Description") = Note
        AddRow(r)
    End Sub

    Public Sub AddTaxTransaction(ByVal Client As Client, ByVal Amount As Decimal, ByVal Notes As String)
        Dim r As DataRow = NewAuditedRow("tblTaxTransaction")
        SetClient(r, Client)
        r("SiteID") = SiteID
        r("TransDate") = OTIISSystem.ServerTime.Date
        r("Amount") = Amount
        r("Notes") = Notes
        AddRow(r)
    End Sub

    Public Function GetAllTaxTransaction() As DataView
        Return View("tblTaxTransaction", SiteFilter(), "TransDate DESC")
    End Function

    ''' <summary>Charges of the site are reduced by withholding tax where its country has any.</summary>
    Public ReadOnly Property ApplyWithHoldingTax() As Boolean
        Get
            ' True as soon as the country has any withholding tax entry.
            Return Country.WithHoldingTaxCount > 0
        End Get
    End Property

#End Region

#Region "Payments"

    Public Function GetAllReceipts() As ReceiptView
        Return New ReceiptView(SiteFilter())
    End Function

    Public Function GetAllJournals() As DataView
        Return View("tblJournal", SiteFilter(), "ReceiptDate DESC")
    End Function

    Public Function GetAllCreditNotes() As DataView
        Return View("tblCreditNote", SiteFilter(), "TransDate DESC")
    End Function

    Public Function CredtiNoteCount() As Integer
        Return Rows("tblCreditNote", SiteFilter()).Length
    End Function

    Public Function GetCreditNote(ByVal CreditNoteID As Integer) As CreditNote
        Dim r As DataRow = FirstRow("tblCreditNote", "CreditNoteID=" & CreditNoteID)
        If r Is Nothing Then Return Nothing
        Return New CreditNote(r)
    End Function

    Public Function GetAllDepositBilled() As DataView
        Return View("tblDepositBilled", SiteFilter(), "BillingDate DESC")
    End Function

    ''' <summary>A receipt whose allocations add up to more than it paid, Nothing if none.</summary>
    Public Function GetInValidReceipt() As Receipt
        For Each r As DataRow In Rows("tblReceipt", SiteFilter() & " AND Dishonoured=False")
            ' The test is any difference between AmountPaid and the invoice plus deposit
            ' allocations. A receipt that paid 300 with 250 allocated is returned too. The first
            ' such row is returned.
            If Allocated("tblReceiptAllocation", "ReceiptNo", r("ReceiptNo"), "") + Allocated("tblDepositReceipt", "ReceiptNo", r("ReceiptNo"), "") <> CDec(r("AmountPaid")) Then Return New Receipt(r)
        Next
        Return Nothing
    End Function

    Public Function GetInValidJournal() As Journal
        For Each r As DataRow In Rows("tblJournal", SiteFilter())
            ' The same test for journals. Journals cannot be dishonoured, so every one is checked.
            If Allocated("tblJournalAllocation", "JournalNo", r("JournalNo"), "") + Allocated("tblDepositJournal", "JournalNo", r("JournalNo"), "") <> CDec(r("AmountPaid")) Then Return New Journal(r)
        Next
        Return Nothing
    End Function

#End Region

#Region "Preview invoices and month end"

    Public Function GetAllInvoicePreviews(ByVal Criteria As String) As DataView
        Dim open As AccountPeriod = GetOpenPeriod()
        ' Only previews of the open period are listed. Criteria is matched by LikeFilter against
        ' InvoiceNo and ClientID.
        Return View("tblInvoicePreview", AndFilter(SiteFilter(), "PeriodCode=" & Q(open.PeriodCode), LikeFilter(Criteria, "InvoiceNo", "ClientID")), "InvoiceNo")
    End Function

    Public Function GetInvoicePreview(ByVal InvoiceNo As String) As InvoicePreview
        ' There is no site filter: the first loaded preview with that number is returned.
        Dim r As DataRow = FirstRow("tblInvoicePreview", "InvoiceNo=" & Q(InvoiceNo))
        If r Is Nothing Then Return Nothing
        Return New InvoicePreview(r)
    End Function

    Public ReadOnly Property IsPreviewCreated() As Boolean
        Get
            Return Rows("tblInvoicePreview", SiteFilter() & " AND PeriodCode=" & Q(GetOpenPeriod().PeriodCode)).Length > 0
        End Get
    End Property

    ''' <summary>Reads the stored preview invoices of the open period from the database.</summary>
    Public Sub GeneratePreviewInvoices()
        GeneratePreviewInvoices(True)
    End Sub

    ''' <summary>
    ''' Builds the preview invoice of each client of the site for the open period (or reads the
    ''' stored previews when FromServer, building them when none are stored): a line per charge up
    ''' to the period's close date, recurring charge, imported call and internet charge and credit
    ''' note; the totals, deposits billed, payments of the period and what is still owed by age.
    ''' </summary>
    Public Sub GeneratePreviewInvoices(ByVal FromServer As Boolean)
        Dim period As AccountPeriod = GetOpenPeriod()
        If FromServer Then
            ' Loads the stored previews, and keeps them as they are if the open period has any.
            Sys.LoadTables(Sys.DB.GetPreviewData(SiteID, period.PeriodCode))
            If IsPreviewCreated Then Return
        End If
        Dim pf As String = SiteFilter() & " AND PeriodCode=" & Q(period.PeriodCode)
        ' Existing previews of the period and their lines are deleted before rebuilding, so a
        ' rebuild never duplicates them. Loaded rows are marked for deletion, which
        ' UpdateInvoicePreviewData sends.
        For Each p As DataRow In Rows("tblInvoicePreview", pf)
            For Each l As DataRow In Rows("tblInvoiceLinePreview", "InvoiceNo=" & Q(p("InvoiceNo")))
                l.Delete()
            Next
            p.Delete()
        Next
        For i As Integer = 0 To ClientCount - 1
            ' Every client of the site gets a preview, including clients with no charges.
            BuildPreview(GetClient(i), period)
        Next
    End Sub

    Private Sub BuildPreview(ByVal c As Client, ByVal period As AccountPeriod)
        ' ClientID 123 joined to a six-character period code gives nine characters, one number per
        ' client and period.
        Dim no As String = c.ClientID & period.PeriodCode ' as frmMain.SortInvoice finds the invoice files; fits the 18-character InvoiceNo
        Dim cf As String = c.Filter() & " AND SiteID=" & Q(SiteID)
        Dim lineNo As Integer = 0
        ' Each source is a table, a filter and a line type. Charges count up to TransCloseDate,
        ' recurring charges and credit notes by period, and internet and call charges by client
        ' alone. AddPreviewLine refines the 0 type of current charges.
        Dim sources As Object()() = { _
            New Object() {"tblCurrentTransaction", cf & " AND TransDate<=" & Q(period.TransCloseDate), 0}, _
            New Object() {"tblRecurringCharge", cf & " AND PeriodCode=" & Q(period.PeriodCode), OTIISTransactionType.RecurringCharge}, _
            New Object() {"tblExternalTransaction", cf, OTIISTransactionType.InternetUsage}, _
            New Object() {"tblCallBillingTransaction", cf, OTIISTransactionType.CallDetailRecord}, _
            New Object() {"tblCreditNote", cf & " AND PeriodCode=" & Q(period.PeriodCode), OTIISTransactionType.CreditNote}}
        For Each src As Object() In sources
            If Tbl(CStr(src(0))) Is Nothing Then Continue For
            For Each t As DataRow In Rows(CStr(src(0)), CStr(src(1)), "")
                ' Line numbers run on across the sources, from 1 in this order.
                lineNo += 1
                AddPreviewLine(no, lineNo, period, t, CType(src(2), OTIISTransactionType))
            Next
        Next
        Dim p As DataRow = NewAuditedRow("tblInvoicePreview")
        p("InvoiceNo") = no
        p("ClientID") = c.ClientID
        p("SiteID") = SiteID
        p("PeriodCode") = period.PeriodCode
        p("InvoiceDate") = period.TransCloseDate
        Dim lf As String = "InvoiceNo=" & Q(no)
        ' The lines are added before the header is totalled, so these sums include them.
        p("SubTotal") = SumOf("tblInvoiceLinePreview", "BillingAmount", lf)
        p("Tax") = SumOf("tblInvoiceLinePreview", "Tax", lf)
        p("WithHeldTax") = SumOf("tblInvoiceLinePreview", "WithheldTax", lf)
        p("DepositBilled") = SumOf("tblDepositBilled", "BilledAmt", cf & " AND PeriodCode=" & Q(period.PeriodCode))
        p("LessReceipt") = SumOf("tblReceipt", "AmountPaid", cf & " AND PeriodCode=" & Q(period.PeriodCode))
        p("Journal") = SumOf("tblJournal", "AmountPaid", cf & " AND PeriodCode=" & Q(period.PeriodCode))
        p("LoyaltyCredit") = SumOf("tblCreditNote", "LoyaltyCredit", cf & " AND PeriodCode=" & Q(period.PeriodCode))
        ' One and two periods back count only those periods' invoices. Three back covers that
        ' period and all older ones.
        p("AgingBalance") = c.GetOutStandingBalance(period.GetPreviousPeriod(1), OutStandingType.Days30)
        p("AgingBalance60") = c.GetOutStandingBalance(period.GetPreviousPeriod(2), OutStandingType.Days60)
        p("AgingBalance90") = c.GetOutStandingBalance(period.GetPreviousPeriod(3), OutStandingType.Day90over)
        p("BalanceRemaining") = CDec(p("AgingBalance")) + CDec(p("AgingBalance60")) + CDec(p("AgingBalance90"))
        p("BalanceForwarded") = c.GrandTotalAsOfLastMonth
        ' SubTotal 1000, Tax 100, withheld 20 and deposits billed 500 give 1580.
        p("GrandTotal") = CDec(p("SubTotal")) + CDec(p("Tax")) - CDec(p("WithHeldTax")) + CDec(p("DepositBilled"))
        ' The amount owed after this invoice: the aging plus GrandTotal, less what the open
        ' period's payments allocated to the open period.
        p("BalanceForwardTo") = CDec(p("BalanceRemaining")) + CDec(p("GrandTotal")) - c.PaidTo(period.PeriodCode)
        p("DepositHeld") = c.CurrentSecurityDepositHeld
        p("DepositOutstanding") = c.CurrentUnpaidDeposit
        p("DepositRepaid") = SumOf("tblDepositRefunded", "RefundAmt", cf & " AND PeriodCode=" & Q(period.PeriodCode))
        p("ReceiptFromDeposit") = c.DepositPaidNow()
        AddRow(p)
    End Sub

    Private Shared Function SumOf(ByVal Table As String, ByVal Column As String, ByVal Filter As String) As Decimal
        ' A table not loaded, a missing column or no matching row all sum to 0.
        If Tbl(Table) Is Nothing OrElse Not Tbl(Table).Columns.Contains(Column) Then Return 0D
        Dim s As Object = Tbl(Table).Compute("SUM(" & Column & ")", Filter)
        If IsDBNull(s) Then Return 0D
        Return CDec(s)
    End Function

    ''' <summary>A preview line from a charge: its same-named columns, and the amounts of the charge (a credit note negative).</summary>
    Private Sub AddPreviewLine(ByVal InvoiceNo As String, ByVal LineNo As Integer, ByVal Period As AccountPeriod, ByVal t As DataRow, ByVal Type As OTIISTransactionType)
        Dim l As DataRow = NewAuditedRow("tblInvoiceLinePreview")
        For Each col As DataColumn In l.Table.Columns
            ' Columns are copied by name. Createdby is skipped so the line keeps the creator
            ' NewAuditedRow gave it.
            If t.Table.Columns.Contains(col.ColumnName) AndAlso col.ColumnName <> "Createdby" Then l(col) = t(col.ColumnName)
        Next
        l("InvoiceNo") = InvoiceNo
        l("InvoiceLineNo") = LineNo
        l("PeriodCode") = Period.PeriodCode
        l("TransactionType") = CInt(Type)
        ' The activity and invoice group come from the item as it is now, replacing what the copy
        ' brought.
        Dim item As AvailableItem = AvailableItem.Find(SiteID, t("ItemID"))
        If item IsNot Nothing Then
            l("ActivityID") = item.ActivityID
            l("ActivityCode") = item.ActivityCode
            Dim g As InvoiceGroup = item.ActivityGroup.InvoiceGroup
            If g IsNot Nothing Then l("InvoiceID") = g.InvoiceID : l("InvoiceCode") = g.InvoiceCode
        End If
        Select Case t.Table.TableName
            Case "tblCurrentTransaction"
                l("TransactionNo") = t("RefNo")
                If Not t.IsNull("CourierCode") Then l("TransactionType") = CInt(OTIISTransactionType.CourierTransaction)
                ' A charge with both a courier code and a task record ends as Task, because that
                ' test runs last.
                If Not t.IsNull("TaskRecordID") Then l("TransactionType") = CInt(OTIISTransactionType.Task)
            Case "tblRecurringCharge"
                l("TransactionNo") = t("RefNo")
                l("UnitQty") = t("Unitqty")
                ' Recurring lines are dated at the start of the period's recurring range.
                l("TransDate") = Period.RecStartDate
                l("Description") = t("Note")
            Case "tblCreditNote"
                l("TransactionNo") = t("CreditNoteID")
                l("UnitQty") = 1
                ' Credit notes go in negative so they lower the sums: 100 net and 10 tax give −100
                ' and −10.
                l("UnitCharge") = -CDec(t("NetAmount"))
                l("BillingAmount") = -CDec(t("NetAmount"))
                l("Tax") = -CDec(If(t.IsNull("Tax"), 0D, t("Tax")))
                l("WithheldTax") = -CDec(If(t.IsNull("WithHeldTax"), 0D, t("WithHeldTax")))
                l("Description") = t("Notes")
            Case Else
                ' Internet and call charges become one unit at the charged amount. Tax is computed
                ' from the item only when the source has no Tax column; otherwise the copied Tax
                ' stands.
                l("TransactionNo") = t("RefNo")
                l("UnitQty") = 1
                l("UnitCharge") = t("ChargeAmount")
                l("BillingAmount") = t("ChargeAmount")
                If item IsNot Nothing AndAlso Not t.Table.Columns.Contains("Tax") Then l("Tax") = CalculateDecimalVal(CDec(t("ChargeAmount")) * item.TaxRate(CDate(t("TransDate"))) / 100D)
        End Select
        ' A null tax would break the header sums and GrandTotal, so both default to 0.
        If l.IsNull("Tax") Then l("Tax") = 0D
        If l.IsNull("WithheldTax") Then l("WithheldTax") = 0D
        ' a charge of the site's own (recurring, imported, credit note): the travelling columns repeat the home ones
        If l.IsNull("TravellingSiteID") Then l("TravellingSiteID") = SiteID : l("trvUnitCharge") = l("UnitCharge") : l("trvBillingAmount") = l("BillingAmount") : l("trvTax") = l("Tax")
        ' The currency columns fall back to the site's own currency.
        If l.IsNull("HomeCurrency") Then l("HomeCurrency") = Country.CurrencyCode : l("trvCurrency") = Country.CurrencyCode
        AddRow(l)
    End Sub

    ''' <summary>Saves the preview invoices of the open period (OTIISDB.SavePreviewData).</summary>
    Public Sub UpdateInvoicePreviewData()
        Dim period As AccountPeriod = GetOpenPeriod()
        Dim changes As New DataSet
        For Each t As String In New String() {"tblInvoicePreview", "tblInvoiceLinePreview"}
            ' Each table's changes are taken separately, and a table without changes adds nothing.
            If Tbl(t).GetChanges() IsNot Nothing Then changes.Tables.Add(Tbl(t).GetChanges())
        Next
        ' With nothing to save, the database is not called.
        If changes.Tables.Count = 0 Then Return
        Sys.DB.SavePreviewData(changes, SiteID, period.PeriodCode)
        ' Accepting afterwards stops a second call from sending the same rows again.
        Tbl("tblInvoicePreview").AcceptChanges()
        Tbl("tblInvoiceLinePreview").AcceptChanges()
    End Sub

    ''' <summary>Who last stored the preview data of the open period and when.</summary>
    Public Function GetLastUserForPreviewData() As String()
        Return Sys.DB.GetLastUserForPreviewData(SiteID, GetOpenPeriod().PeriodCode)
    End Function

    ''' <summary>The charges and payments of the period that are moved to their closed tables at month end.</summary>
    Private Shared ReadOnly ClosedTables As String()() = { _
        New String() {"tblCurrentTransaction", "tblClosedTransaction", "TransDate"}, New String() {"tblRecurringCharge", "tblClosedRecurringCharge", ""}, _
        New String() {"tblExternalTransaction", "tblClosedExternalTransaction", ""}, New String() {"tblCallBillingTransaction", "tblClosedCallBillingTransaction", ""}, _
        New String() {"tblTaxTransaction", "tblClosedTaxTransaction", ""}, New String() {"tblCreditNote", "tblClosedCreditNote", ""}, _
        New String() {"tblReceipt", "tblClosedReceipt", ""}, New String() {"tblJournal", "tblClosedJournal", ""}, _
        New String() {"tblDepositBilled", "tblClosedDepositBilled", ""}}

    ''' <summary>
    ''' Each entry lists the allocation table, its closed table, the payment table and the key.
    ''' Allocations are chosen by their payment's period, not their own.
    ''' </summary>
    Private Shared ReadOnly ClosedAllocations As String()() = { _
        New String() {"tblReceiptAllocation", "tblClosedReceiptAllocation", "tblReceipt", "ReceiptNo"}, _
        New String() {"tblJournalAllocation", "tblClosedJournalAllocation", "tblJournal", "JournalNo"}, _
        New String() {"tblCreditNoteAllocation", "tblClosedCreditNoteAllocation", "tblCreditNote", "CreditNoteID"}, _
        New String() {"tblDepositReceipt", "tblClosedDepositReceipt", "tblReceipt", "ReceiptNo"}, _
        New String() {"tblDepositJournal", "tblClosedDepositJournal", "tblJournal", "JournalNo"}}

    ''' <summary>
    ''' Month end: the preview invoices of the open period become its invoices (tblInvoice,
    ''' tblInvoiceLine), what the payments paid is taken off the invoices they paid, the period's
    ''' charges and payments move to the closed tables, the period is closed and the next one
    ''' opened; all is saved at once with the database's close (OTIISDB.ClosePeriod) and the caller
    ''' reloads the data.
    ''' </summary>
    Public Sub CloseAccountingPeriod()
        Dim period As AccountPeriod = GetOpenPeriod()
        Dim now As Date = OTIISSystem.ServerTime
        RaiseEvent ClosingProcessed(10)
        ' The previews are rebuilt from the loaded data rather than read from the server, so the
        ' invoices match what is being closed.
        GeneratePreviewInvoices(False)
        RaiseEvent ClosingProcessed(30)
        ' Stored invoices are reduced by what this period's payments paid them. This runs before
        ' the new invoices are added, which get their own reduction, and before the payments leave
        ' their tables, after which PaidTo would find nothing.
        For Each p As DataRow In Rows("tblInvoice", SiteFilter())
            Dim c As Client = Client.Find(p("ClientID"))
            If c IsNot Nothing Then p("BalanceRemaining") = CDec(p("BalanceRemaining")) - c.PaidTo(CStr(p("PeriodCode")))
        Next
        For Each p As DataRow In Rows("tblInvoicePreview", SiteFilter() & " AND PeriodCode=" & Q(period.PeriodCode))
            Dim inv As DataRow = CopyRow(p, "tblInvoice")
            ' A new invoice starts owing its GrandTotal less the open period's payments to it.
            inv("BalanceRemaining") = CDec(p("GrandTotal")) - Client.Find(p("ClientID")).PaidTo(period.PeriodCode)
            AddRow(inv)
            For Each l As DataRow In Rows("tblInvoiceLinePreview", "InvoiceNo=" & Q(p("InvoiceNo")))
                Dim il As DataRow = CopyRow(l, "tblInvoiceLine")
                ' Each line takes the site and client of its invoice.
                il("SiteID") = SiteID
                il("ClientID") = p("ClientID")
                AddRow(il)
            Next
        Next
        RaiseEvent ClosingProcessed(50)
        ' Allocations move before their payments, because they are found through the payment rows
        ' of the period, which the next loop deletes.
        For Each a As String() In ClosedAllocations
            For Each parent As DataRow In Rows(a(2), AndFilter(SiteFilter(), "PeriodCode=" & Q(period.PeriodCode)))
                For Each r As DataRow In Rows(a(0), a(3) & "=" & Q(parent(a(3))))
                    ' A deposit payment updates its bill and becomes a held deposit before it is
                    ' moved.
                    If a(0).StartsWith("tblDeposit") Then HoldDeposit(r, period, now)
                    Dim n As DataRow = CopyRow(r, a(1))
                    If n.Table.Columns.Contains("Closedby") Then n("Closedby") = Sys.Username : n("ClosedTime") = now
                    AddRow(n)
                    r.Delete()
                Next
            Next
        Next
        For Each m As String() In ClosedTables
            If Tbl(m(0)) Is Nothing OrElse Tbl(m(1)) Is Nothing Then Continue For
            Dim f As String = SiteFilter()
            ' Only tblCurrentTransaction has a date column listed. Charges dated after
            ' TransCloseDate stay for the next period.
            If m(2).Length > 0 Then f = AndFilter(f, m(2) & "<=" & Q(period.TransCloseDate))
            ' Tables with a PeriodCode move only this period's rows. Recurring charges, and tables
            ' without the column, move all of the site's rows.
            If Tbl(m(0)).Columns.Contains("PeriodCode") AndAlso m(0) <> "tblRecurringCharge" Then f = AndFilter(f, "PeriodCode=" & Q(period.PeriodCode))
            ' Only paid bills move. HoldDeposit has just marked those paid off, so they leave now
            ' and the rest stay.
            If m(0) = "tblDepositBilled" Then f = AndFilter(f, "Paid=True")
            For Each r As DataRow In Rows(m(0), f)
                Dim n As DataRow = CopyRow(r, m(1))
                For Each col As String In New String() {"Closedby", "ClosedTime", "DateClosed"}
                    If n.Table.Columns.Contains(col) Then n(col) = IIf(col = "Closedby", Sys.Username, now)
                Next
                ' A closed row gets this period's code when its source had none.
                If n.Table.Columns.Contains("PeriodCode") AndAlso n.IsNull("PeriodCode") Then n("PeriodCode") = period.PeriodCode
                AddRow(n)
                r.Delete()
            Next
        Next
        RaiseEvent ClosingProcessed(80)
        period._Row("PeriodStatus") = CInt(OTIISPeriodStatus.osClosed)
        period._Row("Processed") = True
        ' The next period starts the day after EndDate and ends on the last day of that month.
        ' EndDate 30 April gives 1 May to 31 May, coded yyyy05 from the start date.
        Dim nextStart As Date = period.EndDate.AddDays(1)
        Dim nextPeriod As DataRow = NewRow("tblAccountPeriod")
        nextPeriod("SiteID") = SiteID
        nextPeriod("PeriodCode") = nextStart.ToString("yyyyMM")
        nextPeriod("PeriodStatus") = CInt(OTIISPeriodStatus.osOpen)
        nextPeriod("StartDate") = nextStart
        nextPeriod("EndDate") = nextStart.AddMonths(1).AddDays(-1)
        ' The transaction range follows on from this one. The recurring range runs a month from
        ' the day after RecEndDate.
        nextPeriod("TransStartDate") = period.TransCloseDate.AddDays(1)
        nextPeriod("TransCloseDate") = nextStart.AddMonths(1).AddDays(-1)
        nextPeriod("RecStartDate") = period.RecEndDate.AddDays(1)
        nextPeriod("RecEndDate") = period.RecEndDate.AddDays(1).AddMonths(1).AddDays(-1)
        nextPeriod("Processed") = False
        AddRow(nextPeriod)
        RaiseEvent ClosingProcessed(100)
        RaiseEvent ReadyToSaveClosedData()
        ' Every change since the data was last accepted goes into the one close call, including
        ' changes made by ReadyToSaveClosedData handlers.
        Dim changes As DataSet = Sys.Data.GetChanges()
        Sys.DB.ClosePeriod(changes, SiteID, period.PeriodCode, Sys.Username)
        ' Everything becomes Unchanged and deleted rows are dropped, so nothing is sent twice.
        Sys.Data.AcceptChanges()
        RaiseEvent PeriodClosed()
    End Sub

    ''' <summary>A payment to a deposit bill: the bill owes less (paid when nothing is left) and the site holds the amount.</summary>
    Private Sub HoldDeposit(ByVal Payment As DataRow, ByVal Period As AccountPeriod, ByVal Now As Date)
        ' DepositNo names the bill. With DepositNo 0, or a bill that is not loaded, the payment is
        ' moved without being held.
        Dim bill As DataRow = FirstRow("tblDepositBilled", "DepositBillNo=" & Q(Payment("DepositNo")))
        If bill Is Nothing Then Return
        Dim amount As Decimal = CDec(Payment("AllocatedAmt"))
        ' A null OwingAmt starts from BilledAmt. 500 owed less a 200 payment leaves 300, and a
        ' later 300 leaves 0.
        bill("OwingAmt") = CDec(If(bill.IsNull("OwingAmt"), bill("BilledAmt"), bill("OwingAmt"))) - amount
        ' A bill counts as paid at 0 or below, so an overpayment also marks it paid.
        bill("Paid") = CDec(bill("OwingAmt")) <= 0D
        Dim held As DataRow = NewAuditedRow("tblSecurityDeposit")
        For Each col As String In New String() {"ClientID", "ClientCode", "ItemID", "ItemCode", "SiteID", "BilledAmt", "BillingDate", "DepositBillNo", "Note"}
            held(col) = bill(col)
        Next
        ' The held amount is the payment, not the bill.
        held("AmtHeld") = amount
        held("DatePaid") = Now
        held("PeriodCode") = Period.PeriodCode
        AddRow(held)
    End Sub

    ''' <summary>A new row of the table with the same-named columns of the row.</summary>
    Private Shared Function CopyRow(ByVal Source As DataRow, ByVal Table As String) As DataRow
        ' The row is not added. Destination columns that the source lacks keep their defaults.
        Dim n As DataRow = NewRow(Table)
        For Each col As DataColumn In n.Table.Columns
            If Source.Table.Columns.Contains(col.ColumnName) Then n(col) = Source(col.ColumnName)
        Next
        Return n
    End Function

    Public Sub ArchiveData()
        Sys.DB.ArchiveData(SiteID)
    End Sub

    Public Sub ArchiveInvoiceData()
        Sys.DB.ArchiveInvoiceData(SiteID)
    End Sub

#End Region

End Class

''' <summary>A courier service of a country (tblCourier).</summary>
Partial Public Class Courier
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblCourierRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' The public constructor takes the typed row. This Friend one takes any DataRow, as the
    ''' lookups here and in Transaction do.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' A factor, not an amount. GetChargePrice multiplies the street price by it and treats null as
    ''' 1.
    ''' </summary>
    Public Property ChargeOffSet() As Decimal
        Get
            Return [Get]("ChargeOffset")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("ChargeOffset", Value)
        End Set
    End Property

    Public Property CourierCode() As Integer
        Get
            Return [Get]("CourierCode")
        End Get
        Set(ByVal Value As Integer)
            [Set]("CourierCode", Value)
        End Set
    End Property

    Public Property Name() As String
        Get
            Return GetStr("Name")
        End Get
        Set(ByVal Value As String)
            [Set]("Name", Value)
        End Set
    End Property

    Public Property Country() As Country
        Get
            Return OTIISSystem.GetCountryByCode(GetStr("CountryCode"))
        End Get
        Set(ByVal Value As Country)
            [Set]("CountryCode", Value.CountryCode)
        End Set
    End Property

    Private Function KeyFilter() As String
        ' CourierCode is an integer, so it is joined without quotes.
        Return "CourierCode=" & CourierCode
    End Function

    Private Function ZoneRows() As DataRow()
        ' Zones by code and weights by value. The counts, index getters and views all use the same
        ' order.
        Return Rows("tblCourierZone", KeyFilter(), "ZoneCode")
    End Function

    Private Function WeightRows() As DataRow()
        Return Rows("tblCourierWeight", KeyFilter(), "Weight")
    End Function

    Public ReadOnly Property ZoneCount() As Integer
        Get
            Return ZoneRows().Length
        End Get
    End Property

    Public ReadOnly Property WeightCount() As Integer
        Get
            Return WeightRows().Length
        End Get
    End Property

    Public Function GetCourierZone(ByVal Index As Integer) As CourierZone
        ' Index into the ZoneRows order. An index out of range throws IndexOutOfRangeException.
        Return New CourierZone(ZoneRows()(Index))
    End Function

    Public Function GetCourierWeight(ByVal Index As Integer) As CourierWeight
        Return New CourierWeight(WeightRows()(Index))
    End Function

    Public Function GetAllCourierZones() As DataView
        Return View("tblCourierZone", KeyFilter(), "ZoneCode")
    End Function

    Public Function GetAllCourierWeights() As DataView
        Return View("tblCourierWeight", KeyFilter(), "Weight")
    End Function

    Public Sub AddCourierZone(ByVal ZoneCode As String, ByVal Description As String)
        Dim r As DataRow = NewRow("tblCourierZone")
        r("CourierCode") = CourierCode
        r("ZoneCode") = ZoneCode
        r("Description") = Description
        AddRow(r)
    End Sub

    Public Sub AddCourierWeight(ByVal Weight As Decimal, ByVal Description As String)
        Dim r As DataRow = NewRow("tblCourierWeight")
        r("CourierCode") = CourierCode
        r("Weight") = Weight
        r("Description") = Description
        AddRow(r)
    End Sub

    Private Function PriceFilter(ByVal Zone As CourierZone, ByVal Weight As CourierWeight) As String
        ' A price row is keyed by courier, zone code and weight.
        Return KeyFilter() & " AND ZoneCode=" & Q(Zone.ZoneCode) & " AND Weight=" & Q(Weight.Weight)
    End Function

    ''' <summary>A zone of a courier (tblCourierZone).</summary>

    ''' <summary>The street price of the zone and weight (tblCourierPrice), 0 when not set.</summary>
    Public Function GetMatrixPrice(ByVal Zone As CourierZone, ByVal Weight As CourierWeight) As Decimal
        Dim r As DataRow = FirstRow("tblCourierPrice", PriceFilter(Zone, Weight))
        ' Returns 0 when the combination has no row or no street price.
        If r Is Nothing OrElse r.IsNull("StreetPrice") Then Return 0D
        Return CDec(r("StreetPrice"))
    End Function

    Public Sub SetMatrixPrice(ByVal Zone As CourierZone, ByVal Weight As CourierWeight, ByVal Price As Decimal)
        Dim r As DataRow = FirstRow("tblCourierPrice", PriceFilter(Zone, Weight))
        ' Adds a row for a new combination, otherwise updates the price of the existing one.
        If r Is Nothing Then
            r = NewRow("tblCourierPrice")
            r("CourierCode") = CourierCode
            r("ZoneCode") = Zone.ZoneCode
            r("Weight") = Weight.Weight
            r("StreetPrice") = Price
            AddRow(r)
        End If
        r("StreetPrice") = Price
    End Sub

    ''' <summary>The price charged: the street price with the courier's offset and the surcharge multiplier (1.1 for 10 %).</summary>
    Public Function GetChargePrice(ByVal Zone As CourierZone, ByVal Weight As CourierWeight, ByVal SurchargeRate As Decimal) As Decimal
        Dim offset As Decimal = 1D
        If Not _Row.IsNull("ChargeOffset") Then offset = CDec(_Row("ChargeOffset"))
        ' Street price 20, offset 1.05 and multiplier 1.1 give 23.10. The result is not rounded;
        ' the callers round it with CalculateDecimalVal.
        Return GetMatrixPrice(Zone, Weight) * offset * SurchargeRate
    End Function
End Class


Partial Public Class CourierZone
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblCourierZoneRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property ZoneCode() As String
        Get
            Return GetStr("ZoneCode")
        End Get
        Set(ByVal Value As String)
            [Set]("ZoneCode", Value)
        End Set
    End Property

    Public ReadOnly Property Courier() As Courier
        Get
            ' Each access wraps a new Courier around the first tblCourier row with this zone's
            ' CourierCode.
            Return New Courier(FirstRow("tblCourier", "CourierCode=" & Q([Get]("CourierCode"))))
        End Get
    End Property
End Class


''' <summary>A weight band of a courier zone (tblCourierWeight).</summary>
Partial Public Class CourierWeight
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblCourierWeightRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property Weight() As Decimal
        Get
            Return [Get]("Weight")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Weight", Value)
        End Set
    End Property

    Public ReadOnly Property WeightCode() As String
        Get
            ' The weight as text in the current culture's format. The courier AddTransaction
            ' stores this text in CourierWeight.
            Return CStr(Weight)
        End Get
    End Property

    Public ReadOnly Property Courier() As Courier
        Get
            Return New Courier(FirstRow("tblCourier", "CourierCode=" & Q([Get]("CourierCode"))))
        End Get
    End Property
End Class


