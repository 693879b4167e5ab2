''' <summary>
''' A location (tblLocation): a building of a city with its sites, its phone prefixes
''' (tblLocationPhoneInfo) and local-market figures (tblOfficeMarket).
''' </summary>
Partial Public Class Location
    Inherits OTIISObject

    ''' <summary>
    ''' Used for a row of the typed table, this constructor also loads the location's
    ''' tblOfficeMarket data into the shared DataSet so that the office-market properties below can
    ''' find their row. The Friend constructor, used when a plain row is wrapped, skips that load,
    ''' so on those objects the same properties see only what is already loaded.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblLocationRow)
        MyBase.New(Row)
        Sys.LoadTables(Sys.DB.GetOfficeMarketData(LocationCode), True) ' as the forms open it: with its local-market row (tblOfficeMarket), which the log-in does not read
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property LocationCode() As String
        Get
            Return GetStr("LocationCode")
        End Get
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

    Public Property ProxyURL() As String
        Get
            Return GetStr("ProxyURL")
        End Get
        Set(ByVal Value As String)
            [Set]("ProxyURL", Value)
        End Set
    End Property

    Public Property ContactPhone() As String
        Get
            ' The property names differ from the columns: ContactPhone reads Phone and ContactFax
            ' reads Fax.
            Return GetStr("Phone")
        End Get
        Set(ByVal Value As String)
            [Set]("Phone", Value)
        End Set
    End Property

    Public Property ContactFax() As String
        Get
            Return GetStr("Fax")
        End Get
        Set(ByVal Value As String)
            [Set]("Fax", Value)
        End Set
    End Property

    Public Property DefaultChargeType() As OTIISNetBillingType
        Get
            Return [Get]("ChargeType")
        End Get
        Set(ByVal Value As OTIISNetBillingType)
            [Set]("ChargeType", Value)
        End Set
    End Property

    Public Property DefaultChargePerMB() As Decimal
        Get
            Return [Get]("DefaultChargePerMB")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DefaultChargePerMB", Value)
        End Set
    End Property

    Public Property DefaultChargePerMin() As Decimal
        Get
            Return [Get]("DefaultChargePerMin")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DefaultChargePerMin", Value)
        End Set
    End Property

    Public Property DefaultComplementary() As Decimal
        Get
            Return [Get]("Complementary")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("Complementary", Value)
        End Set
    End Property

    Public Property MinimumMBPerDay() As Decimal
        Get
            ' The setting is kept in tblLocationIBSSetting, not in the location row. A missing
            ' settings row and a NULL column both read as 0 through the If fallback, while setting
            ' a value creates the settings row when there is none.
            Return If(GetDetail("tblLocationIBSSetting", "MinMBPerDay"), 0D)
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblLocationIBSSetting", "MinMBPerDay", Value)
        End Set
    End Property

    Public Property City() As City
        Get
            ' The city is looked up in the loaded tblCity by the row's CityCode, and the property
            ' is Nothing when that city is not loaded. Each call wraps a new City object around
            ' the same row.
            Dim r As DataRow = FirstRow("tblCity", "CityCode=" & Q([Get]("CityCode")))
            If r Is Nothing Then Return Nothing
            Return New City(r)
        End Get
        Set(ByVal Value As City)
            [Set]("CityCode", Value.CityCode)
        End Set
    End Property

    Private Function GetDetail(ByVal TableName As String, ByVal Column As String) As Object
        ' Every detail table of a location is keyed by LocationCode, so these wrappers fix the key
        ' column for the properties below.
        Return MyBase.GetDetail(TableName, "LocationCode", Column)
    End Function

    Private Sub SetDetail(ByVal TableName As String, ByVal Column As String, ByVal Value As Object)
        MyBase.SetDetail(TableName, "LocationCode", Column, Value)
    End Sub

    Public Property CountryPrefix() As String
        Get
            ' When no phone-info row exists, the prefix is Nothing rather than an empty string,
            ' unlike the GetStr properties. Setting any prefix creates the row, with its other
            ' required columns blanked.
            Return GetDetail("tblLocationPhoneInfo", "CountryPrefix")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblLocationPhoneInfo", "CountryPrefix", Value)
        End Set
    End Property

    Public Property AreaPrefix() As String
        Get
            Return GetDetail("tblLocationPhoneInfo", "AreaPrefix")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblLocationPhoneInfo", "AreaPrefix", Value)
        End Set
    End Property

    ''' <summary>The prefix dialled before an extension of the location.</summary>
    Public Property DefautlPrefix() As String
        Get
            Return GetDetail("tblLocationPhoneInfo", "ExtensionPrefix")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblLocationPhoneInfo", "ExtensionPrefix", Value)
        End Set
    End Property

    Public Property SecurityDeposit() As Decimal
        Get
            ' The office-market amounts read as 0 when the location has no tblOfficeMarket row or
            ' the column is NULL, because Nothing converts to a zero Decimal. LeaseRisk reads as
            ' Nothing in the same case.
            Return GetDetail("tblOfficeMarket", "SecurityDeposit")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblOfficeMarket", "SecurityDeposit", Value)
        End Set
    End Property

    Public Property InternetPrice() As Decimal
        Get
            Return GetDetail("tblOfficeMarket", "InternetPrice")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblOfficeMarket", "InternetPrice", Value)
        End Set
    End Property

    Public Property LeaseRisk() As String
        Get
            Return GetDetail("tblOfficeMarket", "LeaseRisk")
        End Get
        Set(ByVal Value As String)
            SetDetail("tblOfficeMarket", "LeaseRisk", Value)
        End Set
    End Property

    Public Property MinOfficeSize() As Decimal
        Get
            Return GetDetail("tblOfficeMarket", "MinOfficeSize")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblOfficeMarket", "MinOfficeSize", Value)
        End Set
    End Property

    Public Property MonthlyRent() As Decimal
        Get
            Return GetDetail("tblOfficeMarket", "MonthlyRent")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblOfficeMarket", "MonthlyRent", Value)
        End Set
    End Property

    Public Property OfficeFitOut() As Decimal
        Get
            Return GetDetail("tblOfficeMarket", "OfficeFitOut")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblOfficeMarket", "OfficeFitOut", Value)
        End Set
    End Property

    Public Property PhonePrice() As Decimal
        Get
            Return GetDetail("tblOfficeMarket", "PhonePrice")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblOfficeMarket", "PhonePrice", Value)
        End Set
    End Property

    Public Property ReceptionistSalary() As Decimal
        Get
            Return GetDetail("tblOfficeMarket", "ReceptionistSalary")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblOfficeMarket", "ReceptionistSalary", Value)
        End Set
    End Property

    Public Property SecretarySalary() As Decimal
        Get
            Return GetDetail("tblOfficeMarket", "SecretarySalary")
        End Get
        Set(ByVal Value As Decimal)
            SetDetail("tblOfficeMarket", "SecretarySalary", Value)
        End Set
    End Property

    ''' <summary>Text typed in the number format of the location's country as an amount.</summary>
    Public Function FormatDecimalValue(ByVal Text As String) As Decimal
        ' Nothing, empty or blank text gives 0 rather than an error. Other text that does not
        ' parse in the country's culture makes Decimal.Parse throw. For example, "1.234,50" parses
        ' as 1234.50 where that culture uses a comma as its decimal separator.
        If Text Is Nothing OrElse Text.Trim.Length = 0 Then Return 0D
        Return Decimal.Parse(Text.Trim, Globalization.NumberStyles.Number, City.Country.CultureInfo)
    End Function

    Private Function SiteRows() As DataRow()
        ' Only the current (not deleted) sites of this location are returned, ordered by SiteName.
        ' Sites, SiteCount and GetSite run this same query on each call, so an index taken from
        ' SiteCount or Sites matches GetSite as long as no site is added, removed or renamed in
        ' between.
        Return Rows("tblSite", "LocationCode=" & Q(LocationCode), "SiteName")
    End Function

    Public ReadOnly Property Sites() As List(Of Site)
        Get
            Return Wrap(SiteRows(), Function(r) New Site(r))
        End Get
    End Property

    Public ReadOnly Property SiteCount() As Integer
        Get
            Return SiteRows().Length
        End Get
    End Property

    Public Function GetSite(ByVal Index As Integer) As Site
        Return New Site(SiteRows()(Index))
    End Function

    Public Sub AddSite(ByVal Site As Site)
        ' The site is moved to this location even if it already belongs to another one. The row is
        ' added to tblSite only while it is still detached, so adding the same site twice does not
        ' duplicate it.
        Site._Row("LocationCode") = LocationCode
        If Site._Row.RowState = DataRowState.Detached Then AddRow(Site._Row)
    End Sub

    ''' <summary>A new site of this location and Company, added to the DataSet by AddSite.</summary>
    Public Function GetNewSiteObject(ByVal Company As Company) As Site
        ' The row is made from tblSite but stays detached, so other lookups do not see it until
        ' AddSite adds it.
        Dim r As DataRow = NewRow("tblSite")
        r("LocationCode") = LocationCode
        r("CompanyID") = Company.CompanyID
        r("HottdeskCode") = LocationCode
        r("TaxOnTotal") = False
        ' The site code is the city code and the first free two-digit number (as SYD01).
        Dim n As Integer = 1
        ' Candidate codes are checked against the current rows of tblSite across the whole
        ' DataSet, not just this location's. With SYD01 and SYD02 present, n stops at 3. Past 99
        ' the number simply grows to three digits, as in SYD100.
        While FirstRow("tblSite", "SiteID=" & Q(_Row("CityCode").ToString & n.ToString("00"))) IsNot Nothing : n += 1 : End While
        ' The city code comes from this location's own row, not from the City property, so it
        ' works even when the city is not loaded.
        r("SiteID") = _Row("CityCode").ToString & n.ToString("00")
        Return New Site(r)
    End Function
End Class
