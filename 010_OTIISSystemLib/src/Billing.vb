''' <summary>A receipt of a client's payment (tblReceipt).</summary>
Partial Public Class Receipt
    Inherits OTIISObject

    ''' <summary>
    ''' The typed-row constructor is public. The DataRow one below is Friend and is the one
    ''' ReceiptView.GetReceipt uses. The other classes here follow the same pattern, except
    ''' Transaction, whose DataRow constructor is public.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblReceiptRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Each property here passes one column name to [Get] or [Set]. The only setters that do more
    ''' are CreditNote.NetAmount and the Transaction setters that call Recalculate.
    ''' </summary>
    Public Property AmountPaid() As Decimal
        Get
            Return [Get]("AmountPaid")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("AmountPaid", Value)
        End Set
    End Property

    ''' <summary>
    ''' GetStr is used for text columns and [Get] for the others, throughout these classes.
    ''' </summary>
    Public Property Notes() As String
        Get
            Return GetStr("Notes")
        End Get
        Set(ByVal Value As String)
            [Set]("Notes", Value)
        End Set
    End Property

    ''' <summary>
    ''' An integer code here, while BatchReceiptView.PaymentCode is a string such as CC, and its
    ''' PaymentMethod casts a tblPaymentMethod code to OTIISPaymentMethod.
    ''' </summary>
    Public Property PaymentCode() As Integer
        Get
            Return [Get]("PaymentCode")
        End Get
        Set(ByVal Value As Integer)
            [Set]("PaymentCode", Value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only, like ReceiptNo: neither can be changed through this class.
    ''' </summary>
    Public ReadOnly Property ReceiptDate() As Date
        Get
            Return [Get]("ReceiptDate")
        End Get
    End Property

    Public ReadOnly Property ReceiptNo() As Integer
        Get
            Return [Get]("ReceiptNo")
        End Get
    End Property
End Class


''' <summary>A journal adjusting a client's balance (tblJournal).</summary>
Partial Public Class Journal
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblJournalRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property AmountPaid() As Decimal
        Get
            Return [Get]("AmountPaid")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("AmountPaid", Value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only; JournalType, AmountPaid and Notes can be set.
    ''' </summary>
    Public ReadOnly Property JournalNo() As Integer
        Get
            Return [Get]("JournalNo")
        End Get
    End Property

    ''' <summary>
    ''' A bare integer; nothing in this class checks its range.
    ''' </summary>
    Public Property JournalType() As Integer
        Get
            Return [Get]("JournalType")
        End Get
        Set(ByVal Value As Integer)
            [Set]("JournalType", Value)
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return GetStr("Notes")
        End Get
        Set(ByVal Value As String)
            [Set]("Notes", Value)
        End Set
    End Property
End Class


''' <summary>A credit note of a client (tblCreditNote).</summary>
Partial Public Class CreditNote
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblCreditNoteRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Read-only here, as is CreditNoteID; ItemCode, NetAmount, Notes, Tax and TransDate can be
    ''' set.
    ''' </summary>
    Public ReadOnly Property ActivityCode() As String
        Get
            Return GetStr("ActivityCode")
        End Get
    End Property

    Public ReadOnly Property CreditNoteID() As Integer
        Get
            Return [Get]("CreditNoteID")
        End Get
    End Property

    Public Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemCode", Value)
        End Set
    End Property

    Public Property NetAmount() As Decimal
        Get
            Return [Get]("NetAmount")
        End Get
        Set(ByVal Value As Decimal)
            ' Setting the net amount also rewrites the Tax and WithHeldTax amount columns from the
            ' item's rates on TransDate. SiteID, ItemID and TransDate must therefore already hold
            ' their final values, and AvailableItem.Find must return an item, or reading its rate
            ' throws. With a net of 200 and a rate of 7, Tax is set to
            ' Site.CalculateDecimalVal(200 * 7 / 100), which is 14 before rounding.
            [Set]("NetAmount", Value)
            ' Tax on the right reads the property, which returns the rate, not the stored amount;
            ' WithHeldTax on the next line works the same way.
            [Set]("Tax", Client.DefaultSite.CalculateDecimalVal(Value * Tax / 100D))
            [Set]("WithHeldTax", Client.DefaultSite.CalculateDecimalVal(Value * WithHeldTax / 100D))
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return GetStr("Notes")
        End Get
        Set(ByVal Value As String)
            [Set]("Notes", Value)
        End Set
    End Property

    ''' <summary>The rate in % of the item's tax on the note's date (frmCreditNote's tax-rate box); the column holds the amount.</summary>
    Public Property Tax() As Decimal
        Get
            ' The getter and setter do not mirror each other. The getter returns the item's rate
            ' for TransDate, while the setter writes the stored tax amount, so a value set here
            ' cannot be read back through this property.
            Return AvailableItem.Find(GetStr("SiteID"), [Get]("ItemID")).TaxRate(TransDate)
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Tax", Value)
        End Set
    End Property

    Public Property TransDate() As Date
        Get
            Return [Get]("TransDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("TransDate", Value)
        End Set
    End Property

    Public ReadOnly Property WithHeldTax() As Decimal
        Get
            ' A rate, like Tax's getter. In this class, the WithHeldTax amount column is written
            ' only by the NetAmount setter.
            Return AvailableItem.Find(GetStr("SiteID"), [Get]("ItemID")).WithHoldingTaxRate(TransDate)
        End Get
    End Property
End Class


''' <summary>A preview invoice of a client for the billing run (tblInvoicePreview).</summary>
Partial Public Class InvoicePreview
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblInvoicePreviewRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property AgingBalance60() As Decimal
        Get
            ' The aging and balance figures are read-only. OutstandingSummaryView copies them into
            ' its columns, and SubTotal feeds VariationSummaryView when no activity group is
            ' chosen.
            Return [Get]("AgingBalance60")
        End Get
    End Property

    Public ReadOnly Property AgingBalance90() As Decimal
        Get
            Return [Get]("AgingBalance90")
        End Get
    End Property

    Public ReadOnly Property BalanceForwardTo() As Decimal
        Get
            Return [Get]("BalanceForwardTo")
        End Get
    End Property

    Public ReadOnly Property BalanceRemaining() As Decimal
        Get
            Return [Get]("BalanceRemaining")
        End Get
    End Property

    Public ReadOnly Property DepositHeld() As Decimal
        Get
            Return [Get]("DepositHeld")
        End Get
    End Property

    Public ReadOnly Property InvoiceNo() As String
        Get
            ' The invoice number is the key that PreviewSummaryView stores per row and passes to
            ' Site.GetInvoicePreview.
            Return GetStr("InvoiceNo")
        End Get
    End Property

    Public ReadOnly Property SubTotal() As Decimal
        Get
            Return [Get]("SubTotal")
        End Get
    End Property
End Class


''' <summary>A line of a preview invoice (tblInvoiceLinePreview).</summary>
Partial Public Class InvoiceLinePreview
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblInvoiceLinePreviewRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property TransactionNo() As Integer
        Get
            ' Read-only; TransactionType is a settable integer.
            Return [Get]("TransactionNo")
        End Get
    End Property

    Public Property TransactionType() As Integer
        Get
            Return [Get]("TransactionType")
        End Get
        Set(ByVal Value As Integer)
            [Set]("TransactionType", Value)
        End Set
    End Property
End Class


''' <summary>An invoice of a client (tblInvoice).</summary>
Partial Public Class Invoice
    Inherits OTIISObject

    ''' <summary>
    ''' Wraps a tblInvoice row; the class declares only the two constructors.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblInvoiceRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

End Class


''' <summary>A security deposit billed to a client (tblDepositBilled).</summary>
Partial Public Class DepositBilled
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblDepositBilledRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemCode", Value)
        End Set
    End Property

    Public Property Note() As String
        Get
            Return GetStr("Note")
        End Get
        Set(ByVal Value As String)
            [Set]("Note", Value)
        End Set
    End Property

    Public ReadOnly Property Paid() As Boolean
        Get
            ' Paid and PeriodCode are read-only; ItemCode and Note can be set.
            Return [Get]("Paid")
        End Get
    End Property

    Public ReadOnly Property PeriodCode() As String
        Get
            Return GetStr("PeriodCode")
        End Get
    End Property
End Class


''' <summary>A billing period of call and internet charges of a location (tblBillingPeriod).</summary>
Partial Public Class BillingPeriod
    Inherits OTIISObject
    Implements IComparable

    ''' <summary>Periods sort newest first, as AccountPeriod.</summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' Compares the other period's code against this one's, which reverses the usual order:
        ' sorting codes A and B puts B first. A non-BillingPeriod argument throws
        ' InvalidCastException, and Nothing throws on reading its PeriodCode. The string
        ' comparison is culture-sensitive, so codes order by their digits only when they share one
        ' length and format.
        Return String.Compare(CType(obj, BillingPeriod).PeriodCode, PeriodCode)
    End Function

    Public Sub New(ByVal Row As OTIISDataSet.tblBillingPeriodRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Approved() As Boolean
        Get
            ' Settable flag; nothing in this class checks who approves.
            Return [Get]("Approved")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Approved", Value)
        End Set
    End Property

    Public ReadOnly Property DateFrom() As Date
        Get
            ' DateFrom and DateTo are read-only.
            Return [Get]("DateFrom")
        End Get
    End Property

    Public ReadOnly Property DateTo() As Date
        Get
            Return [Get]("DateTo")
        End Get
    End Property

    Public Property MegMarkup() As Decimal
        Get
            ' The column holds text. The getter parses it with Val, which reads the leading number
            ' and gives 0 for empty or non-numeric text, so "1.5" gives 1.5 and "abc" gives 0. The
            ' setter stores CStr of the value.
            Return Val(GetStr("MegMarkup"))
        End Get
        Set(ByVal Value As Decimal)
            [Set]("MegMarkup", CStr(Value))
        End Set
    End Property

    Public ReadOnly Property PeriodCode() As String
        Get
            Return GetStr("PeriodCode")
        End Get
    End Property

    Public Property TimeMarkUp() As Decimal
        Get
            ' Same handling as MegMarkup, on the column TimeMarkup.
            Return Val(GetStr("TimeMarkup"))
        End Get
        Set(ByVal Value As Decimal)
            [Set]("TimeMarkup", CStr(Value))
        End Set
    End Property
End Class


''' <summary>The call and internet billing deal of a client (tblNetbillingInfo).</summary>
Partial Public Class NetBillingInfo
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblNetbillingInfoRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property ChargePerMB() As Decimal
        Get
            ' The per-MB and per-minute charges are decimals. ChargeType, Complementary,
            ' NoOfConnection and VPNConnection are plain integers with no range checks here.
            Return [Get]("ChargePerMB")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("ChargePerMB", Value)
        End Set
    End Property

    Public Property ChargePerMin() As Decimal
        Get
            Return [Get]("ChargePerMin")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("ChargePerMin", Value)
        End Set
    End Property

    Public Property ChargeType() As Integer
        Get
            Return [Get]("ChargeType")
        End Get
        Set(ByVal Value As Integer)
            [Set]("ChargeType", Value)
        End Set
    End Property

    Public Property Complementary() As Integer
        Get
            Return [Get]("Complementary")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Complementary", Value)
        End Set
    End Property

    Public Property NoOfConnection() As Integer
        Get
            Return [Get]("NoOfConnection")
        End Get
        Set(ByVal Value As Integer)
            [Set]("NoOfConnection", Value)
        End Set
    End Property

    Public ReadOnly Property VLANNo() As String
        Get
            ' Read-only; every other field of this class can be set.
            Return GetStr("VLANNo")
        End Get
    End Property

    Public Property VPNConnection() As Integer
        Get
            Return [Get]("VPNConnection")
        End Get
        Set(ByVal Value As Integer)
            [Set]("VPNConnection", Value)
        End Set
    End Property
End Class


''' <summary>A tax adjustment of a client (tblTaxTransaction).</summary>
Partial Public Class TaxTransaction
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblTaxTransactionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Amount() As Decimal
        Get
            ' Amount and Notes are the only members besides the constructors.
            Return [Get]("Amount")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Amount", Value)
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return GetStr("Notes")
        End Get
        Set(ByVal Value As String)
            [Set]("Notes", Value)
        End Set
    End Property
End Class


''' <summary>An imported call or internet charge of a client (tblExternalTransaction).</summary>
Partial Public Class ExternalTransaction
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblExternalTransactionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ClientCode() As String
        Get
            ' Read-only, while SiteID can be set.
            Return GetStr("ClientCode")
        End Get
    End Property

    Public Property SiteID() As String
        Get
            Return GetStr("SiteID")
        End Get
        Set(ByVal Value As String)
            [Set]("SiteID", Value)
        End Set
    End Property
End Class


''' <summary>A call charge of a client (tblCallBillingTransaction).</summary>
Partial Public Class CallBillingTransaction
    Inherits OTIISObject

    ''' <summary>
    ''' Wraps a tblCallBillingTransaction row; the class declares only the two constructors.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblCallBillingTransactionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

End Class


''' <summary>A way a client's invoices are delivered (tblDeliveryOption).</summary>
Partial Public Class DeliveryOption
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblDeliveryOptionRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property DeliveryCode() As Integer
        Get
            ' Matches the DeliveryCode of tblDeliveryMethod. DeliveryOptionView works on the table
            ' rows directly instead of through this class.
            Return [Get]("DeliveryCode")
        End Get
    End Property

    Public ReadOnly Property Itemised() As Boolean
        Get
            Return [Get]("Itemised")
        End Get
    End Property
End Class


''' <summary>A client known to several sites (tblGlobalClient).</summary>
Partial Public Class GlobalClient
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblGlobalClientRow)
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

    Public ReadOnly Property GlobalID() As String
        Get
            ' Read-only; Description and IsBlackDuck can be set.
            Return GetStr("GlobalID")
        End Get
    End Property

    Public Property IsBlackDuck() As Boolean
        Get
            ' The property is spelt IsBlackDuck while the column is IsBlackduck; DataTable column
            ' lookup ignores case when only one column matches.
            Return [Get]("IsBlackduck")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("IsBlackduck", Value)
        End Set
    End Property
End Class



''' <summary>A charge of an item to a client (tblCurrentTransaction), invoiced at the month end (tblCurrentTransaction).</summary>
Partial Public Class Transaction
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblCurrentTransactionRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Public, unlike the DataRow constructors of the other classes.
    ''' </summary>
    Public Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property ActivityCode() As String
        Get
            Return GetStr("ActivityCode")
        End Get
    End Property

    Public Property BillingAmount() As Decimal
        Get
            Return [Get]("BillingAmount")
        End Get
        Set(ByVal Value As Decimal)
            ' Unlike Cost, UnitCharge, UnitQty and trvUnitCharge, this setter does not call
            ' Recalculate.
            [Set]("BillingAmount", Value)
        End Set
    End Property

    Public Property Cost() As Decimal
        Get
            Return [Get]("Cost")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Cost", Value)
            ' Recalculate runs after the write, so it works from the new cost; UnitCharge, UnitQty
            ' and trvUnitCharge follow the same order.
            Recalculate()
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

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemCode", Value)
        End Set
    End Property

    Public Property LastUpdated() As Date
        Get
            Return [Get]("LastUpdated")
        End Get
        Set(ByVal Value As Date)
            ' Nothing in this class stamps LastUpdated or UpdatedBy; the caller sets both.
            [Set]("LastUpdated", Value)
        End Set
    End Property

    Public Property SubClientCode() As String
        Get
            Return GetStr("SubClientCode")
        End Get
        Set(ByVal Value As String)
            [Set]("SubClientCode", Value)
        End Set
    End Property

    Public Property TransDate() As Date
        Get
            Return [Get]("TransDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("TransDate", Value)
        End Set
    End Property

    Public Property UnitCharge() As Decimal
        Get
            Return [Get]("UnitCharge")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("UnitCharge", Value)
            Recalculate()
        End Set
    End Property

    Public Property UnitQty() As Integer
        Get
            Return [Get]("UnitQty")
        End Get
        Set(ByVal Value As Integer)
            [Set]("UnitQty", Value)
            Recalculate()
        End Set
    End Property

    Public Property UpdatedBy() As String
        Get
            ' Reads and writes the column Updatedby.
            Return GetStr("Updatedby")
        End Get
        Set(ByVal Value As String)
            [Set]("Updatedby", Value)
        End Set
    End Property

    Public ReadOnly Property trvBillingAmount() As Decimal
        Get
            ' Read-only, with no setter; trvUnitCharge's setter calls Recalculate.
            Return [Get]("trvBillingAmount")
        End Get
    End Property

    Public Property trvUnitCharge() As Decimal
        Get
            Return [Get]("trvUnitCharge")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("trvUnitCharge", Value)
            Recalculate()
        End Set
    End Property
End Class

