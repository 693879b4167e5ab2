Imports System.Globalization

''' <summary>
''' A site (tblSite): its details, location and country, accounting periods, and the clients,
''' items and transactions of the site that the DataSet holds.
''' </summary>
Partial Public Class Site
    Inherits OTIISObject
    Implements IComparable

    ''' <summary>
    ''' The public constructor takes the typed tblSiteRow, and the Friend one takes an untyped
    ''' DataRow; both hand it to OTIISObject, so all properties read columns by name.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblSiteRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>Sites sort by name.</summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        ' Compares SiteName with String.Compare, which is culture-sensitive, so "Alpha" sorts
        ' before "Beta" with a negative result. An obj that is not a Site makes CType throw
        ' InvalidCastException, and Nothing leads to a NullReferenceException on .SiteName.
        Return String.Compare(SiteName, CType(obj, Site).SiteName)
    End Function

    Public Overrides Function ToString() As String
        ' Returns the name so list and combo controls show sites by name.
        Return SiteName
    End Function

    ''' <summary>
    ''' Read-only because it is the key that the accounting-period filters quote through Q.
    ''' </summary>
    Public ReadOnly Property SiteID() As String
        Get
            Return GetStr("SiteID")
        End Get
    End Property

    Public Property SiteName() As String
        Get
            Return GetStr("SiteName")
        End Get
        Set(ByVal Value As String)
            [Set]("SiteName", Value)
        End Set
    End Property

    Public Property AltSiteName() As String
        Get
            Return GetStr("AltSiteName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltSiteName", Value)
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

    Public Property AltDescription() As String
        Get
            Return GetStr("AltDescription")
        End Get
        Set(ByVal Value As String)
            [Set]("AltDescription", Value)
        End Set
    End Property

    Public Property AddressLine1() As String
        Get
            Return GetStr("AddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine1", Value)
        End Set
    End Property

    Public Property AddressLine2() As String
        Get
            Return GetStr("AddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine2", Value)
        End Set
    End Property

    Public Property AddressLine3() As String
        Get
            Return GetStr("AddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AddressLine3", Value)
        End Set
    End Property

    Public Property AltAddressLine1() As String
        Get
            Return GetStr("AltAddressLine1")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine1", Value)
        End Set
    End Property

    Public Property AltAddressLine2() As String
        Get
            Return GetStr("AltAddressLine2")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine2", Value)
        End Set
    End Property

    Public Property AltAddressLine3() As String
        Get
            Return GetStr("AltAddressLine3")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAddressLine3", Value)
        End Set
    End Property

    Public Property PostCode() As String
        Get
            Return GetStr("PostCode")
        End Get
        Set(ByVal Value As String)
            [Set]("PostCode", Value)
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return GetStr("Phone")
        End Get
        Set(ByVal Value As String)
            [Set]("Phone", Value)
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return GetStr("Fax")
        End Get
        Set(ByVal Value As String)
            [Set]("Fax", Value)
        End Set
    End Property

    Public Property Email() As String
        Get
            Return GetStr("Email")
        End Get
        Set(ByVal Value As String)
            [Set]("Email", Value)
        End Set
    End Property

    Public Property WebPage() As String
        Get
            Return GetStr("WebPage")
        End Get
        Set(ByVal Value As String)
            [Set]("WebPage", Value)
        End Set
    End Property

    Public Property AccountName() As String
        Get
            Return GetStr("AccountName")
        End Get
        Set(ByVal Value As String)
            [Set]("AccountName", Value)
        End Set
    End Property

    Public Property AltAccountName() As String
        Get
            Return GetStr("AltAccountName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAccountName", Value)
        End Set
    End Property

    Public Property AccountNo() As String
        Get
            Return GetStr("AccountNo")
        End Get
        Set(ByVal Value As String)
            [Set]("AccountNo", Value)
        End Set
    End Property

    Public Property AccountType() As String
        Get
            Return GetStr("AccountType")
        End Get
        Set(ByVal Value As String)
            [Set]("AccountType", Value)
        End Set
    End Property

    Public Property AltAccountType() As String
        Get
            Return GetStr("AltAccountType")
        End Get
        Set(ByVal Value As String)
            [Set]("AltAccountType", Value)
        End Set
    End Property

    Public Property BankName() As String
        Get
            Return GetStr("BankName")
        End Get
        Set(ByVal Value As String)
            [Set]("BankName", Value)
        End Set
    End Property

    Public Property AltBankName() As String
        Get
            Return GetStr("AltBankName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltBankName", Value)
        End Set
    End Property

    Public Property BranchName() As String
        Get
            Return GetStr("BranchName")
        End Get
        Set(ByVal Value As String)
            [Set]("BranchName", Value)
        End Set
    End Property

    Public Property AltBranchName() As String
        Get
            Return GetStr("AltBranchName")
        End Get
        Set(ByVal Value As String)
            [Set]("AltBranchName", Value)
        End Set
    End Property

    Public Property BranchNumber() As String
        Get
            Return GetStr("BranchNumber")
        End Get
        Set(ByVal Value As String)
            [Set]("BranchNumber", Value)
        End Set
    End Property

    Public Property BSBNumber() As String
        Get
            Return GetStr("BSBNumber")
        End Get
        Set(ByVal Value As String)
            [Set]("BSBNumber", Value)
        End Set
    End Property

    Public Property SwiftCode() As String
        Get
            Return GetStr("SwiftCode")
        End Get
        Set(ByVal Value As String)
            [Set]("SwiftCode", Value)
        End Set
    End Property

    Public Property MerchantID() As String
        Get
            Return GetStr("MerchantID")
        End Get
        Set(ByVal Value As String)
            [Set]("MerchantID", Value)
        End Set
    End Property

    Public Property TerminalID() As String
        Get
            Return GetStr("TerminalID")
        End Get
        Set(ByVal Value As String)
            [Set]("TerminalID", Value)
        End Set
    End Property

    Public Property InvoiceNote() As String
        Get
            Return GetStr("InvoiceNote")
        End Get
        Set(ByVal Value As String)
            [Set]("InvoiceNote", Value)
        End Set
    End Property

    Public Property AltInvoiceNote() As String
        Get
            Return GetStr("AltInvoiceNote")
        End Get
        Set(ByVal Value As String)
            [Set]("AltInvoiceNote", Value)
        End Set
    End Property

    Public Property HottdeskCode() As String
        Get
            Return GetStr("HottdeskCode")
        End Get
        Set(ByVal Value As String)
            [Set]("HottdeskCode", Value)
        End Set
    End Property

    Public Property HottdeskVersion() As Decimal
        Get
            Return [Get]("HottdeskVersion")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("HottdeskVersion", Value)
        End Set
    End Property

    Public Property CommonSpace() As String
        Get
            Return GetStr("CommonSpace")
        End Get
        Set(ByVal Value As String)
            [Set]("CommonSpace", Value)
        End Set
    End Property

    Public Property ObretroSpace() As String
        Get
            Return GetStr("ObretroSpace")
        End Get
        Set(ByVal Value As String)
            [Set]("ObretroSpace", Value)
        End Set
    End Property

    Public Property ActiveSite() As Boolean
        Get
            ' The property is named ActiveSite, but its value lives in the AccountSummary column.
            Return [Get]("AccountSummary")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("AccountSummary", Value)
        End Set
    End Property

    Public Property ChargeCallBilling() As Boolean
        Get
            ' Named ChargeCallBilling, but it is stored in the CallBilling column; the limit below
            ' uses CallBillingLimit.
            Return [Get]("CallBilling")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("CallBilling", Value)
        End Set
    End Property

    Public Property CallTransactionLimit() As Decimal
        Get
            Return [Get]("CallBillingLimit")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("CallBillingLimit", Value)
        End Set
    End Property

    Public Property ChargeInternetBilling() As Boolean
        Get
            ' Stored in the InternetBilling column, and its limit is stored in
            ' InternetBillingLimit.
            Return [Get]("InternetBilling")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("InternetBilling", Value)
        End Set
    End Property

    Public Property InternetUsageTransactionLimit() As Decimal
        Get
            Return [Get]("InternetBillingLimit")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("InternetBillingLimit", Value)
        End Set
    End Property

    Public Property WorkstationPackagesEnabled() As Boolean
        Get
            Return [Get]("WorkstationPackagesEnabled")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("WorkstationPackagesEnabled", Value)
        End Set
    End Property

    Public Property ReportType() As OTIISSiteReportType
        Get
            Return [Get]("ReportType")
        End Get
        Set(ByVal Value As OTIISSiteReportType)
            [Set]("ReportType", Value)
        End Set
    End Property

    Public Property Location() As Location
        Get
            ' Nothing is cached: each read looks up the location by the stored LocationCode. The
            ' setter stores only the code, and setting Nothing throws a NullReferenceException on
            ' Value.LocationCode.
            Return OTIISSystem.GetLocationByCode(GetStr("LocationCode"))
        End Get
        Set(ByVal Value As Location)
            [Set]("LocationCode", Value.LocationCode)
        End Set
    End Property

    Public ReadOnly Property Country() As Country
        Get
            ' Follows Location, then City, then Country. Every link must be something other than
            ' Nothing, and CultureInfo, NumberFormat and DecimalDigits all depend on this chain.
            Return Location.City.Country
        End Get
    End Property

    Public Property Company() As Company
        Get
            ' Looked up again by CompanyID on each read; the setter stores only Value.CompanyID,
            ' so Nothing throws.
            Return OTIISSystem.GetCompanyByID([Get]("CompanyID"))
        End Get
        Set(ByVal Value As Company)
            [Set]("CompanyID", Value.CompanyID)
        End Set
    End Property

    Public Property SiteType() As SiteType
        Get
            ' Matches the stored value against tblSiteType's SiteType column, giving Nothing when
            ' no row matches. The setter writes Value.SiteTypeID, so that value has to equal the
            ' tblSiteType SiteType column for it to read back.
            Dim r As DataRow = FirstRow("tblSiteType", "SiteType=" & Q([Get]("SiteType")))
            If r Is Nothing Then Return Nothing
            Return New SiteType(r)
        End Get
        Set(ByVal Value As SiteType)
            [Set]("SiteType", Value.SiteTypeID)
        End Set
    End Property

    Public ReadOnly Property UseHottdeskV2() As Boolean
        Get
            ' True for version 2 and above: 1.5 gives False, while 2 and 2.1 give True.
            Return HottdeskVersion >= 2
        End Get
    End Property

#Region "Number formats of the site's country"

    Public ReadOnly Property CultureInfo() As CultureInfo
        Get
            ' Comes from the country, so a site with no location, city or country cannot give a
            ' culture.
            Return Country.CultureInfo
        End Get
    End Property

    Public Function GetCultureInfoByCultureCode() As CultureInfo
        Return CultureInfo
    End Function

    ''' <summary>The number format of the country, with the currency's number of decimals.</summary>
    Public ReadOnly Property NumberFormat() As NumberFormatInfo
        Get
            ' Cloned before NumberDecimalDigits is changed, because a culture's own NumberFormat
            ' may be read-only or shared by other users of the culture. A NumberFormatInfo clone
            ' is always writable.
            Dim nf As NumberFormatInfo = CType(CultureInfo.NumberFormat.Clone(), NumberFormatInfo)
            nf.NumberDecimalDigits = DecimalDigits
            Return nf
        End Get
    End Property

    Public ReadOnly Property CurrencyDecimalSeparator() As String
        Get
            ' Returns the culture's number decimal separator, not its currency one: the same
            ' separator FormatDecimalValue parses with under NumberStyles.Number.
            Return CultureInfo.NumberFormat.NumberDecimalSeparator
        End Get
    End Property

    ''' <summary>
    ''' With no currency, the result is 2. When the currency has UseDecimal False, it is 0, whatever
    ''' DecimalPoint holds. Otherwise it is DecimalPoint, so a currency with UseDecimal True and
    ''' DecimalPoint 3 gives 3.
    ''' </summary>
    Private ReadOnly Property DecimalDigits() As Integer
        Get
            Dim c As Currency = Country.Currency
            If c Is Nothing Then Return 2
            If Not c.UseDecimal Then Return 0
            Return c.DecimalPoint
        End Get
    End Property

    ''' <summary>A value rounded to the decimals of the site's currency.</summary>
    Public Function CalculateDecimalVal(ByVal Value As Decimal) As Decimal
        ' Midpoints round away from zero rather than to even. With 2 digits, 2.345 gives 2.35 and
        ' -2.345 gives -2.35. With 0 digits, 2.5 gives 3, where banker's rounding would give 2.
        Return Decimal.Round(Value, DecimalDigits, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>Text typed in the site's number format as an amount of its currency; empty text is 0.</summary>
    Public Function FormatDecimalValue(ByVal Text As String) As Decimal
        ' text that is no number (an empty or placeholder box) counts as 0, as the forms' totals expect
        Dim value As Decimal
        ' Parses with the site's culture under NumberStyles.Number, which accepts a sign, group
        ' separators and the decimal separator but no currency symbol. For a culture that groups
        ' with "." and uses "," for decimals, "1.234,567" at 2 digits gives 1234.567 and then
        ' 1234.57. Nothing, "abc" and values beyond Decimal's range all give 0.
        If Text Is Nothing OrElse Not Decimal.TryParse(Text.Trim, NumberStyles.Number, CultureInfo, value) Then Return 0D
        Return CalculateDecimalVal(value)
    End Function

#End Region

#Region "Accounting periods"

    Private Function PeriodRows() As DataRow()
        ' Sorted on PeriodCode descending, in the order the column's type sorts; it is queried
        ' again on each call.
        Return Rows("tblAccountPeriod", "SiteID=" & Q(SiteID), "PeriodCode DESC")
    End Function

    Public ReadOnly Property AccountPeriodCount() As Integer
        Get
            Return PeriodRows().Length
        End Get
    End Property

    ''' <summary>The periods from the latest back.</summary>
    Public Function GetAccountPeriod(ByVal Index As Integer) As AccountPeriod
        ' Index 0 is the first row in that descending order. An index outside 0 to
        ' AccountPeriodCount - 1 throws IndexOutOfRangeException.
        Return New AccountPeriod(PeriodRows()(Index))
    End Function

    Public Function GetAccountPeriod(ByVal PeriodCode As String) As AccountPeriod
        ' Both keys are strings and go through Q. The result is Nothing when the site has no
        ' period with that code.
        Dim r As DataRow = FirstRow("tblAccountPeriod", "SiteID=" & Q(SiteID) & " AND PeriodCode=" & Q(PeriodCode))
        If r Is Nothing Then Return Nothing
        Return New AccountPeriod(r)
    End Function

    ''' <summary>The period open for transactions (PeriodStatus 2), Nothing if none.</summary>
    Public Function GetOpenPeriod() As AccountPeriod
        ' The status is compared as the Integer value of osOpen. Only the first matching row is
        ' used, so a second open period of the same site is never returned.
        Dim r As DataRow = FirstRow("tblAccountPeriod", "SiteID=" & Q(SiteID) & " AND PeriodStatus=" & CInt(OTIISPeriodStatus.osOpen))
        If r Is Nothing Then Return Nothing
        Return New AccountPeriod(r)
    End Function

#End Region

End Class
