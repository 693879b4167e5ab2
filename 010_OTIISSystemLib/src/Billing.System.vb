Imports System.IO
Imports System.Text
Imports System.Data.SqlClient

Partial Public Class AccountPeriod

    ''' <summary>The dates the recurring charges of the period cover (the month after it when not set).</summary>
    Public ReadOnly Property RecStartDate() As Date
        Get
            ' When the row has no RecStartDate, the recurring charges start the day after the
            ' period ends. A period ending on 30 April gives 1 May. CloseAccountingPeriod builds
            ' the next period's range from RecEndDate, so this fallback serves periods stored
            ' without these columns.
            If _Row.IsNull("RecStartDate") Then Return EndDate.Date.AddDays(1)
            Return [Get]("RecStartDate")
        End Get
    End Property

    ''' <summary>
    ''' Without a stored RecEndDate, the range ends on the last day of the month after the period.
    ''' EndDate 30 April plus one day is 1 May, plus a month is 1 June, and less a day gives 31 May.
    ''' Adding the month to the first day rather than to EndDate keeps month lengths right.
    ''' </summary>
    Public ReadOnly Property RecEndDate() As Date
        Get
            If _Row.IsNull("RecEndDate") Then Return EndDate.Date.AddDays(1).AddMonths(1).AddDays(-1)
            Return [Get]("RecEndDate")
        End Get
    End Property
End Class

''' <summary>Couriers, exchange rates, the state of every site's period and the group comparison data.</summary>
Partial Public Class OTIISSystem

    ''' <summary>
    ''' The couriers are sorted by name. CourierCount and GetCourier each read this array again, so
    ''' an index only holds while no courier is added or removed in between.
    ''' </summary>
    Private Function CourierRows() As DataRow()
        Return Rows("tblCourier", "", "Name")
    End Function

    ''' <summary>The couriers of the current site's country.</summary>
    Public ReadOnly Property CourierCount() As Integer
        Get
            Return CourierRows().Length
        End Get
    End Property

    ''' <summary>
    ''' Index is zero-based in name order. An index at or past CourierCount throws
    ''' IndexOutOfRangeException from the array access.
    ''' </summary>
    Public Function GetCourier(ByVal Index As Integer) As Courier
        Return New Courier(CourierRows()(Index))
    End Function

    Public Function GetAllCouriers(ByVal CountryCode As String, ByVal Criteria As String) As DataView
        ' The country condition and the LikeFilter name match on Criteria are combined with
        ' AndFilter, and the result is sorted by name.
        Return View("tblCourier", AndFilter("CountryCode=" & Q(CountryCode), LikeFilter(Criteria, "Name")), "Name")
    End Function

    Public Function GetCurrentExchangeRates() As DataView
        ' The rates are ordered by currency pair. AddTravellingClientTransaction looks a rate up
        ' by the same pair: CurrencyCode is the visited site's currency and CurrencyToConv is the
        ' home site's.
        Return View("tblExchangeRate", "", "CurrencyCode, CurrencyToConv")
    End Function

    ''' <summary>The rates kept for the last twelve periods (tblExchangeRateHistory).</summary>
    Public Function GetExchangeRateHistory() As DataView
        ' t stays Nothing until the first month's table arrives. That table becomes the result,
        ' and the eleven older months are merged into it.
        Dim t As DataTable = Nothing
        Dim day As Date = ServerTime.Date
        For i As Integer = 0 To 11
            ' i runs from 0 (the server's current month) back to 11. AddMonths handles the change
            ' of year, so in month 3 the value i = 4 gives month 11 of the year before, as the
            ' yyyyMM code.
            Dim d As DataTable = _DB.GetExchangeRateHistory(day.AddMonths(-i).ToString("yyyyMM")).Tables(0)
            ' DataTable.Merge adds the month's rows. Where the table has a primary key, a row with
            ' a key already present updates that row instead of being added twice.
            If t Is Nothing Then t = d Else t.Merge(d)
        Next
        ' Newest period first, then by currency.
        Return New DataView(t, "", "PeriodCode DESC, CurrencyCode", DataViewRowState.CurrentRows)
    End Function

    ''' <summary>Each site's invoice state of the period (stp_GetInvoiceStatus), of one country when given.</summary>
    Public Function GetAccountPeriodStatus(ByVal PeriodCode As String, Optional ByVal CountryCode As String = Nothing) As DataView
        ' Without a CountryCode the view shows the procedure's table unfiltered. An empty string
        ' is not Nothing, so it filters to sites whose country code is empty.
        Dim v As New DataView(_DB.GetInvoiceStatus(PeriodCode).Tables(0))
        If CountryCode IsNot Nothing Then
            Dim ids As New List(Of String)
            For Each s As DataRow In Rows("tblSite")
                Dim site As New Site(s)
                ' Sites without a Location are skipped before their Country is read.
                If site.Location IsNot Nothing AndAlso site.Country.CountryCode = CountryCode Then ids.Add(Q(site.SiteID))
            Next
            ' With no matching site the filter is 1=0, which no row satisfies. This gives an empty
            ' view instead of the invalid expression SiteID IN ().
            v.RowFilter = IIf(ids.Count = 0, "1=0", "SiteID IN (" & String.Join(",", ids.ToArray()) & ")")
        End If
        Return v
    End Function

    ''' <summary>
    ''' Counts the sites of the period in a status. If the procedure's table has a PeriodStatus
    ''' column, the enum value is compared. Otherwise StatusDesc is searched for Word, so either
    ''' shape of the result gives a count.
    ''' </summary>
    Private Function CountPeriods(ByVal PeriodCode As String, ByVal CountryCode As String, ByVal Status As OTIISPeriodStatus, ByVal Word As String) As Integer
        Dim v As DataView = GetAccountPeriodStatus(PeriodCode, CountryCode)
        Dim n As Integer = 0
        For Each r As DataRowView In v
            If v.Table.Columns.Contains("PeriodStatus") Then
                ' Rows with a null PeriodStatus are not counted.
                If Not IsDBNull(r("PeriodStatus")) AndAlso CInt(r("PeriodStatus")) = Status Then n += 1
            ElseIf CStr(NullIf(r("StatusDesc"))) Like "*" & Word & "*" Then
                n += 1
            End If
        Next
        Return n
    End Function

    Public Function GetNoOfClosedPeriod(ByVal PeriodCode As String, Optional ByVal CountryCode As String = Nothing) As Integer
        Return CountPeriods(PeriodCode, CountryCode, OTIISPeriodStatus.osClosed, "Closed")
    End Function

    Public Function GetNoOfOpenPeriod(ByVal PeriodCode As String, Optional ByVal CountryCode As String = Nothing) As Integer
        Return CountPeriods(PeriodCode, CountryCode, OTIISPeriodStatus.osOpen, "Open")
    End Function

    ''' <summary>Builds the group account comparison data of the period (sp_BuildGroupAccountData).</summary>
    Public Sub BuildGroupAccountSummaryData(ByVal PeriodCode As String)
        _DB.BuildGASData(PeriodCode)
    End Sub
End Class

Partial Public Class Country

    ''' <summary>A courier of the country with its price offset.</summary>
    Public Sub AddCourier(ByVal Name As String, ByVal ChargeOffset As Decimal)
        ' Only the name, country and offset are set. ChargeOffset is the factor GetChargePrice
        ' multiplies the street price by: 1 leaves the price unchanged and 1.2 adds a fifth.
        Dim r As DataRow = NewRow("tblCourier")
        r("Name") = Name
        r("CountryCode") = CountryCode
        r("ChargeOffset") = ChargeOffset
        AddRow(r)
    End Sub

    ''' <summary>Card payments of the country go through the hosted (PCI) gateway unless it is listed as non-PCI.</summary>
    Public ReadOnly Property IsPCICountry() As Boolean
        Get
            ' A site is needed for the lookup. The current site is used when it belongs to this
            ' country, otherwise the country's first site. A country with no sites gives False
            ' without asking the database.
            Dim site As Site = Sys.CurrentSite
            If site Is Nothing OrElse site.Country.CountryCode <> CountryCode Then
                If SiteCount = 0 Then Return False
                site = GetSite(0)
            End If
            Return Sys.DB.IsPCICountry(site.SiteID)
        End Get
    End Property
End Class

''' <summary>Internet billing periods of the location and the usage charges posted from them.</summary>
Partial Public Class Location

    Private Function BillingPeriodRows() As DataRow()
        ' yyyyMM codes sort as text in date order, so index 0 of GetBillingPeriod is the latest
        ' period.
        Return Rows("tblBillingPeriod", "LocationCode=" & Q(LocationCode), "PeriodCode DESC")
    End Function

    Public ReadOnly Property BillingPeriodCount() As Integer
        Get
            Return BillingPeriodRows().Length
        End Get
    End Property

    Public Function GetBillingPeriod(ByVal Index As Integer) As BillingPeriod
        Return New BillingPeriod(BillingPeriodRows()(Index))
    End Function

    Public Function GetBillingPeriod(ByVal PeriodCode As String) As BillingPeriod
        ' Returns Nothing rather than throwing when the period was never added for this location.
        Dim r As DataRow = FirstRow("tblBillingPeriod", "LocationCode=" & Q(LocationCode) & " AND PeriodCode=" & Q(PeriodCode))
        If r Is Nothing Then Return Nothing
        Return New BillingPeriod(r)
    End Function

    Public Function GetAllBillingPeriod() As DataView
        Return View("tblBillingPeriod", "LocationCode=" & Q(LocationCode), "PeriodCode DESC")
    End Function

    ''' <summary>A billing period of the month of PeriodCode: from the 21st of the month before to the 20th (11 December to 20 January; 21 November to 10 December).</summary>
    Public Sub AddBillingPeriod(ByVal PeriodCode As String, ByVal MegMarkup As Decimal, ByVal TimeMarkup As Decimal)
        ' PeriodCode must be yyyyMM. A code shorter than six characters throws from Substring, and
        ' non-digits throw from CInt.
        Dim year As Integer = CInt(PeriodCode.Substring(0, 4)), month As Integer = CInt(PeriodCode.Substring(4, 2))
        Dim r As DataRow = NewRow("tblBillingPeriod")
        r("LocationCode") = LocationCode
        r("PeriodCode") = PeriodCode
        ' IIf evaluates both arguments, so the 21st of the previous month is built even for month
        ' 1. Math.Max keeps that date at month 1 instead of the invalid month 0, which would throw
        ' ArgumentOutOfRangeException. For month 5 the period starts on 21 April.
        r("DateFrom") = IIf(month = 1, New Date(year - 1, 12, 11), New Date(year, Math.Max(month - 1, 1), 21))
        r("DateTo") = New Date(year, month, IIf(month = 12, 10, 20))
        ' The markups are stored as text through CStr, which formats them in the current culture.
        r("MegMarkup") = CStr(MegMarkup)
        r("TimeMarkup") = CStr(TimeMarkup)
        ' A new period is neither approved nor posted. PostExternalTransactions sets Posted.
        r("Approved") = False
        r("Posted") = False
        AddRow(r)
    End Sub

    Private Function SiteIDFilter() As String
        Dim ids As New List(Of String)
        For i As Integer = 0 To SiteCount - 1
            ids.Add(Q(GetSite(i).SiteID))
        Next
        ' As in GetAccountPeriodStatus, a location with no sites gives 1=0 and so no rows.
        Return IIf(ids.Count = 0, "1=0", "SiteID IN (" & String.Join(",", ids.ToArray()) & ")")
    End Function

    ''' <summary>The internet charges of the location's sites, read again into the loaded data (its unchanged
    ''' rows are replaced) so that charges added, edited or deleted there go out with File > Save.</summary>
    Public Function GetAllExternalTransactions() As DataView
        Dim t As DataTable = Tbl("tblExternalTransaction")
        ' Select returns an array, so rows can be removed while looping. Only Unchanged rows are
        ' dropped, so added, edited or deleted charges of these sites stay as edited.
        For Each r As DataRow In t.Select(SiteIDFilter(), "", DataViewRowState.Unchanged)
            ' Rows.Remove detaches the row instead of marking it deleted, so the database sees no
            ' deletion on save.
            t.Rows.Remove(r)
        Next
        For Each r As DataRow In Sys.DB.GetInternetUsageTransactions().Tables("tblExternalTransaction").Select(SiteIDFilter())
            ' A RefNo already in the table is a local edit, and it wins over the fresh copy.
            ' Rows.Find searches the primary key, so the table's key must be RefNo. ImportRow
            ' keeps the fetched row's state.
            If t.Rows.Find(r("RefNo")) Is Nothing Then t.ImportRow(r)
        Next
        Return View("tblExternalTransaction", SiteIDFilter(), "ClientCode")
    End Function

    ''' <summary>Internet use of the location's clients in the billing period (sp_UsageSummary).</summary>
    Public Function GetInternetUsageSummary(ByVal PeriodCode As String) As DataView
        Return New DataView(Sys.DB.GetInternetUsageSummary(LocationCode, PeriodCode).Tables(0))
    End Function

    ''' <summary>Replaces the location's internet charges with those of the period's usage, on the site's internet item; the period is marked posted.</summary>
    Public Function PostExternalTransactions(ByVal PeriodCode As String) As DataView
        ' The internet item comes from the current site, not from this location's sites. A missing
        ' item throws before anything is written to the database.
        Dim item As AvailableItem = Sys.CurrentSite.GetAvailableItemByType(OTIISItemType.Internet)
        If item Is Nothing Then Throw New ApplicationException("No internet item is available on " & Sys.CurrentSite.SiteName)
        Sys.DB.PostInternetUsageTransactions(Sys.Username, item.ItemID, item.ItemCode, LocationCode, PeriodCode)
        Dim bp As BillingPeriod = GetBillingPeriod(PeriodCode)
        ' Posted is set on the loaded row only and is saved with the rest. A code with no loaded
        ' billing period is posted but not marked.
        If bp IsNot Nothing Then bp._Row("Posted") = True
        ' Reading again replaces the unchanged charges with what the posting left in the database.
        Return GetAllExternalTransactions()
    End Function
End Class

Partial Public Class BillingPeriod

    Public ReadOnly Property Location() As Location
        Get
            Return OTIISSystem.GetLocationByCode(GetStr("LocationCode"))
        End Get
    End Property

    ''' <summary>Builds the usage summary of the period again from the recorded use (sp_UsageSummary).</summary>
    Public Function BuildInternetUsageData() As DataSet
        ' Returns the whole DataSet, where Location.GetInternetUsageSummary wraps its first table
        ' in a view.
        Return Sys.DB.GetInternetUsageSummary(GetStr("LocationCode"), PeriodCode)
    End Function
End Class

''' <summary>The debtors figures of a site not run on O.T.I.I.S (tblNonOtiisGroupAccountSummary) for the group comparison.</summary>
Public Class NonOtiisGroupAccountSummary
    Inherits OTIISObject

    ''' <summary>
    ''' This list sets the order of the category columns NewTable creates and the set
    ''' ProcessNonOtiisGASData adds into SubTotal. A name added here becomes both a column and a
    ''' valid file line.
    ''' </summary>
    Friend Shared ReadOnly Categories As String() = {"SuiteRent", "Security", "Services", "OutGoing", "Bar", "Boardroom", "CarPark", "Phone", "PhoneUsage", "Courier", "Fax", "Photocopying", "Post", "Stationery", "TypingService", "Sundry"}

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>An empty summary table, with the amounts at 0.</summary>
    Friend Shared Function NewTable() As DataTable
        ' The table has no primary key. Each amount column defaults to 0, so a new row holds 0 for
        ' every category a file leaves out.
        Dim t As New DataTable("tblNonOtiisGroupAccountSummary")
        t.Columns.Add("SiteID", GetType(String))
        t.Columns.Add("PeriodCode", GetType(String))
        For Each c As String In Categories
            t.Columns.Add(c, GetType(Decimal)).DefaultValue = 0D
        Next
        For Each c As String In New String() {"SubTotal", "Tax", "Total", "GrandTotal"}
            t.Columns.Add(c, GetType(Decimal)).DefaultValue = 0D
        Next
        Return t
    End Function

    Private Function Amount(ByVal Column As String) As Decimal
        ' A null amount reads as 0. IIf evaluates both arguments, so the column is read either
        ' way.
        Return IIf(_Row.IsNull(Column), 0D, _Row(Column))
    End Function

    Public ReadOnly Property SuiteRent() As Decimal
        Get
            Return Amount("SuiteRent")
        End Get
    End Property
    Public ReadOnly Property Security() As Decimal
        Get
            Return Amount("Security")
        End Get
    End Property
    Public ReadOnly Property Services() As Decimal
        Get
            Return Amount("Services")
        End Get
    End Property
    Public ReadOnly Property OutGoing() As Decimal
        Get
            Return Amount("OutGoing")
        End Get
    End Property
    Public ReadOnly Property Bar() As Decimal
        Get
            Return Amount("Bar")
        End Get
    End Property
    Public ReadOnly Property Boardroom() As Decimal
        Get
            Return Amount("Boardroom")
        End Get
    End Property
    Public ReadOnly Property CarPark() As Decimal
        Get
            Return Amount("CarPark")
        End Get
    End Property
    Public ReadOnly Property Phone() As Decimal
        Get
            Return Amount("Phone")
        End Get
    End Property
    Public ReadOnly Property PhoneUsage() As Decimal
        Get
            Return Amount("PhoneUsage")
        End Get
    End Property
    Public ReadOnly Property Courier() As Decimal
        Get
            Return Amount("Courier")
        End Get
    End Property
    Public ReadOnly Property Photocopying() As Decimal
        Get
            Return Amount("Photocopying")
        End Get
    End Property
    Public ReadOnly Property Post() As Decimal
        Get
            Return Amount("Post")
        End Get
    End Property
    Public ReadOnly Property Stationery() As Decimal
        Get
            Return Amount("Stationery")
        End Get
    End Property
    Public ReadOnly Property TypingService() As Decimal
        Get
            Return Amount("TypingService")
        End Get
    End Property
    Public ReadOnly Property Sundry() As Decimal
        Get
            Return Amount("Sundry")
        End Get
    End Property
    Public ReadOnly Property SubTotal() As Decimal
        Get
            Return Amount("SubTotal")
        End Get
    End Property
    Public ReadOnly Property Tax() As Decimal
        Get
            Return Amount("Tax")
        End Get
    End Property
    Public ReadOnly Property Total() As Decimal
        Get
            Return Amount("Total")
        End Get
    End Property
    Public ReadOnly Property GrandTotal() As Decimal
        Get
            Return Amount("GrandTotal")
        End Get
    End Property

    ''' <summary>True when the figures were read from the database rather than from a new file.</summary>
    Public ReadOnly Property HasAlreadySaved() As Boolean
        Get
            ' Rows filled from the database are Unchanged, and so are rows SaveData has accepted.
            ' A row built by ProcessNonOtiisGASData is Added until saved, which gives False.
            Return _Row.RowState = DataRowState.Unchanged
        End Get
    End Property

    ''' <summary>Replaces the site's figures of the period in the database (OTIISDB.SaveNonOtiisGASData).</summary>
    Public Sub SaveData()
        Dim ds As New DataSet
        ' The copy keeps the row states, so the save sees the row as added or modified.
        ds.Tables.Add(_Row.Table.Copy())
        Sys.DB.SaveNonOtiisGASData(ds, GetStr("SiteID"), GetStr("PeriodCode"))
        ' The live row becomes Unchanged, which turns HasAlreadySaved True.
        _Row.AcceptChanges()
    End Sub
End Class

Partial Public Class Site

    ''' <summary>The stored debtors figures of the site for the period, Nothing when none.</summary>
    Public Function GetGroupComparisonData(ByVal PeriodCode As String) As NonOtiisGroupAccountSummary
        ' The table comes from NewTable, so the columns have the types and zero defaults the
        ' properties expect.
        Dim t As DataTable = NonOtiisGroupAccountSummary.NewTable()
        Using conn As New SqlConnection(OTIISSystem.ConnectionString)
            Dim cmd As New SqlCommand("SELECT * FROM tblNonOtiisGroupAccountSummary WHERE SiteID=@SiteID AND PeriodCode=@PeriodCode", conn)
            cmd.Parameters.AddWithValue("@SiteID", SiteID)
            cmd.Parameters.AddWithValue("@PeriodCode", PeriodCode)
            Dim da As New SqlDataAdapter(cmd)
            ' Database columns that NewTable does not define are dropped instead of added.
            da.MissingSchemaAction = MissingSchemaAction.Ignore
            ' Fill opens the closed connection and closes it again, and Using disposes it even if
            ' Fill throws. Filled rows are accepted, so they are Unchanged.
            da.Fill(t)
        End Using
        If t.Rows.Count = 0 Then Return Nothing
        ' When several rows match, only the first is wrapped.
        Return New NonOtiisGroupAccountSummary(t.Rows(0))
    End Function

    ''' <summary>
    ''' Reads a debtors file: one line per category, name and amount separated by a tab, comma or
    ''' semicolon (Tax for the tax; SubTotal, Total and GrandTotal lines, when present, must match
    ''' the sum of the categories).
    ''' </summary>
    Public Function ProcessNonOtiisGASData(ByVal FileName As String, ByVal PeriodCode As String) As NonOtiisGroupAccountSummary
        Dim t As DataTable = NonOtiisGroupAccountSummary.NewTable()
        Dim r As DataRow = t.NewRow()
        r("SiteID") = SiteID
        r("PeriodCode") = PeriodCode
        ' Names are compared without case, and a name given twice keeps its last amount.
        Dim given As New Dictionary(Of String, Decimal)(StringComparer.OrdinalIgnoreCase)
        Dim lineNo As Integer = 0
        For Each line As String In File.ReadAllLines(FileName)
            lineNo += 1
            ' Blank lines are skipped but still counted, so the line numbers in errors match the
            ' file.
            If line.Trim.Length = 0 Then Continue For
            ' Only the first field, the name, and the last field, the amount, are read. Any fields
            ' between them are ignored.
            Dim parts As String() = line.Split(New Char() {ControlChars.Tab, ","c, ";"c})
            Dim value As Decimal
            ' The amount is parsed in invariant culture with NumberStyles.Number, so a point is
            ' the decimal separator and a sign is allowed: " -12.50" gives -12.50.
            If parts.Length < 2 OrElse Not Decimal.TryParse(parts(parts.Length - 1).Trim, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, value) Then
                Throw New ElmeZo.InvalidDebtorFileFormatException("Line " & lineNo & " of " & Path.GetFileName(FileName) & " is not a category and an amount")
            End If
            ' Spaces are removed, so "Suite Rent" matches SuiteRent. DataColumnCollection.Contains
            ' ignores case.
            Dim name As String = parts(0).Trim.Replace(" ", "")
            ' SiteID and PeriodCode are columns but not amounts, so they are rejected like unknown
            ' names.
            If Not t.Columns.Contains(name) OrElse name = "SiteID" OrElse name = "PeriodCode" Then
                Throw New ElmeZo.InvalidDebtorFileFormatException("Unknown category '" & parts(0).Trim & "' on line " & lineNo)
            End If
            given(t.Columns(name).ColumnName) = value
        Next
        ' SubTotal adds only the categories. Tax is added afterwards.
        Dim subTotal As Decimal = 0D
        For Each c As String In NonOtiisGroupAccountSummary.Categories
            If given.ContainsKey(c) Then r(c) = given(c) : subTotal += given(c)
        Next
        Dim tax As Decimal = If(given.ContainsKey("Tax"), given("Tax"), 0D)
        ' Total and GrandTotal are both SubTotal plus Tax. SuiteRent 1000, Phone 50 and Tax 105
        ' give SubTotal 1050 and Total 1155.
        Dim totals As New Dictionary(Of String, Decimal) From {{"SubTotal", subTotal}, {"Tax", tax}, {"Total", subTotal + tax}, {"GrandTotal", subTotal + tax}}
        For Each k As String In totals.Keys
            ' A total given in the file must equal the computed one exactly. Decimal equality
            ' ignores trailing zeros, so 1155.00 matches, but Total 1150 throws.
            If given.ContainsKey(k) AndAlso given(k) <> totals(k) Then
                Throw New ElmeZo.InvalidDebtorFileFormatException(k & " of the file (" & given(k) & ") does not match the categories (" & totals(k) & ")")
            End If
            ' The computed value is stored whether or not the file gave it.
            r(k) = totals(k)
        Next
        ' The row is Added in a table of its own, so HasAlreadySaved is False and SaveData sends
        ' it as new.
        t.Rows.Add(r)
        Return New NonOtiisGroupAccountSummary(r)
    End Function

    ''' <summary>
    ''' Writes the proposed payments of the clients paying by the payment type (code or description):
    ''' client code, account or card holder, account or card number, expiry in the format, amount.
    ''' </summary>
    Public Sub GenerateProposedPaymentFile(ByVal FileName As String, ByVal Encoding As Encoding, ByVal Delimiter As String, ByVal ExpiryFormat As OTIISExpiryDateFormat, ByVal PaymentType As String)
        ' The file is overwritten, not appended to, in the given encoding.
        Using w As New StreamWriter(FileName, False, Encoding)
            For i As Integer = 0 To ClientCount - 1
                Dim c As Client = GetClient(i)
                Dim pt As PaymentType = c.PaymentType
                ' A client is skipped when it has no payment type, has no current payment option,
                ' or when PaymentType matches neither the type's code nor its description.
                If pt Is Nothing OrElse Not c.HasCurrentPaymentOption OrElse (pt.PaymentCode <> PaymentType AndAlso pt.Description <> PaymentType) Then Continue For
                ' A client paying the invoice amount is charged the whole outstanding balance,
                ' otherwise the proposed amount. IIf evaluates both, so the balance is computed
                ' for every client that gets this far.
                Dim amount As Decimal = IIf(c.PayInvoiceAmount <> 0D, c.CurrentTotalOutStandingBalance, c.ProposedAmount)
                If amount <= 0D Then Continue For
                ' PaymentCode CC writes the holder and card number. Any other code writes the
                ' account name and the BSB joined directly to the account number.
                Dim card As Boolean = pt.PaymentCode = "CC"
                Dim expiry As String = String.Empty
                If card Then
                    ' Only the digits of the stored expiry are kept, so 07/31 and 0731 both give
                    ' 0731, read as month then year. Any other count of digits leaves the expiry
                    ' empty.
                    Dim digits As String = New String(c.CreditCardExpiryDate.Where(AddressOf Char.IsDigit).ToArray())
                    If digits.Length = 4 Then
                        Dim mm As String = digits.Substring(0, 2), yy As String = digits.Substring(2, 2)
                        ' With 0731, dtMMYY writes 07/31, dtMMYY_NoDash writes 0731, dtYYMM writes
                        ' 31/07, and any other format writes 3107.
                        Select Case ExpiryFormat
                            Case OTIISExpiryDateFormat.dtMMYY : expiry = mm & "/" & yy
                            Case OTIISExpiryDateFormat.dtMMYY_NoDash : expiry = mm & yy
                            Case OTIISExpiryDateFormat.dtYYMM : expiry = yy & "/" & mm
                            Case Else : expiry = yy & mm
                        End Select
                    End If
                End If
                ' Fields are joined with Delimiter and no quoting. The expiry is empty for bank
                ' payments.
                w.WriteLine(String.Join(Delimiter, New String() {c.ClientCode, IIf(card, c.CreditCardHolder, c.AccountName), IIf(card, c.CardNumber, c.BankBSB & c.BankAccountNo), expiry, CalculateDecimalVal(amount).ToString(NumberFormat)}))
            Next
        End Using
    End Sub
End Class
