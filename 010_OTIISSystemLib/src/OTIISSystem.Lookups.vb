''' <summary>The lookups of the loaded DataSet: lists, counts and objects by position or key.</summary>
Partial Public Class OTIISSystem

    ''' <summary>
    ''' Shared, like CountryCount and GetCountry(Integer), so countries can be listed without an
    ''' instance. The list is in Description order, and each call wraps every row in a new Country.
    ''' </summary>
    Public Shared ReadOnly Property Countries() As List(Of Country)
        Get
            Return Wrap(Rows("tblCountry", "", "Description"), Function(r) New Country(r))
        End Get
    End Property

    ''' <summary>
    ''' Uses the same table, filter and sort as Countries, so 0 to CountryCount - 1 are exactly the
    ''' positions GetCountry(Integer) accepts.
    ''' </summary>
    Public Shared ReadOnly Property CountryCount() As Integer
        Get
            Return Rows("tblCountry", "", "Description").Length
        End Get
    End Property

    Public Shared Function GetCountry(ByVal Index As Integer) As Country
        ' Index is a position among the rows sorted by Description. Outside 0 to CountryCount - 1
        ' the array index throws, and two calls for one index give two Country objects over the
        ' same row.
        Return New Country(Rows("tblCountry", "", "Description")(Index))
    End Function

    ''' <summary>
    ''' Instance property, unlike Countries. Currencies come in CurrencyCode order, the same order
    ''' CurrencyCount and GetCurrency(Integer) use.
    ''' </summary>
    Public ReadOnly Property Currencies() As List(Of Currency)
        Get
            Return Wrap(Rows("tblCurrency", "", "CurrencyCode"), Function(r) New Currency(r))
        End Get
    End Property

    Public ReadOnly Property CurrencyCount() As Integer
        Get
            Return Rows("tblCurrency", "", "CurrencyCode").Length
        End Get
    End Property

    Public Function GetCurrency(ByVal Index As Integer) As Currency
        Return New Currency(Rows("tblCurrency", "", "CurrencyCode")(Index))
    End Function

    ''' <summary>
    ''' Languages are ordered by LanguageID, so a language's position can differ from its ID;
    ''' GetLanguageByID finds a language by its ID.
    ''' </summary>
    Public ReadOnly Property Languages() As List(Of Language)
        Get
            Return Wrap(Rows("tblLanguage", "", "LanguageID"), Function(r) New Language(r))
        End Get
    End Property

    Public ReadOnly Property LanguageCount() As Integer
        Get
            Return Rows("tblLanguage", "", "LanguageID").Length
        End Get
    End Property

    Public Function GetLanguage(ByVal Index As Integer) As Language
        Return New Language(Rows("tblLanguage", "", "LanguageID")(Index))
    End Function

    ''' <summary>
    ''' Sites are in SiteName order, while GetAllSites sorts by SiteID, so a position here does not
    ''' match a row position in that view.
    ''' </summary>
    Public Shared ReadOnly Property Sites() As List(Of Site)
        Get
            Return Wrap(Rows("tblSite", "", "SiteName"), Function(r) New Site(r))
        End Get
    End Property

    Public Shared ReadOnly Property SiteCount() As Integer
        Get
            Return Rows("tblSite", "", "SiteName").Length
        End Get
    End Property

    ''' <summary>
    ''' Position overload; GetSite(String) finds a site by its SiteID instead.
    ''' </summary>
    Public Shared Function GetSite(ByVal Index As Integer) As Site
        Return New Site(Rows("tblSite", "", "SiteName")(Index))
    End Function

    ''' <summary>
    ''' Locations have no list property: callers loop from 0 to LocationCount - 1 with GetLocation,
    ''' in LocationCode order.
    ''' </summary>
    Public ReadOnly Property LocationCount() As Integer
        Get
            Return Rows("tblLocation", "", "LocationCode").Length
        End Get
    End Property

    Public Function GetLocation(ByVal Index As Integer) As Location
        Return New Location(Rows("tblLocation", "", "LocationCode")(Index))
    End Function

    Public ReadOnly Property CompanyCount() As Integer
        Get
            Return Rows("tblCompany", "", "Name").Length
        End Get
    End Property

    Public Function GetCompany(ByVal Index As Integer) As Company
        Return New Company(Rows("tblCompany", "", "Name")(Index))
    End Function

    Public ReadOnly Property SiteTypeCount() As Integer
        Get
            Return Rows("tblSiteType", "", "SiteType").Length
        End Get
    End Property

    Public Function GetSiteType(ByVal Index As Integer) As SiteType
        Return New SiteType(Rows("tblSiteType", "", "SiteType")(Index))
    End Function

    ''' <summary>
    ''' Pairs with GetSecurityGroup; both read tblSecurityGroup in GroupID order.
    ''' </summary>
    Public ReadOnly Property SecuirytGroupCount() As Integer
        Get
            Return Rows("tblSecurityGroup", "", "GroupID").Length
        End Get
    End Property

    Public Function GetSecurityGroup(ByVal Index As Integer) As SecurityGroup
        Return New SecurityGroup(Rows("tblSecurityGroup", "", "GroupID")(Index))
    End Function

    Public ReadOnly Property MenuList1Count() As Integer
        Get
            Return Rows("tblMenuList1", "", "MenuList1Index").Length
        End Get
    End Property

    ''' <summary>
    ''' Pairs with MenuList1Count, in MenuList1Index order.
    ''' </summary>
    Public Function GetMenuList(ByVal Index As Integer) As MenuList1
        Return New MenuList1(Rows("tblMenuList1", "", "MenuList1Index")(Index))
    End Function

    Public ReadOnly Property ReportCollectionCount() As Integer
        Get
            Return Rows("tblReportCollection", "", "CollectionID").Length
        End Get
    End Property

    Public Function GetReportCollection(ByVal Index As Integer) As ReportCollection
        Return New ReportCollection(Rows("tblReportCollection", "", "CollectionID")(Index))
    End Function

    ''' <summary>
    ''' ISO countries come in CountryName order and have no count or position getter; callers use
    ''' the list itself.
    ''' </summary>
    Public ReadOnly Property ISOCountryList() As List(Of ISOCountry)
        Get
            Return Wrap(Rows("tblISOCountry", "", "CountryName"), Function(r) New ISOCountry(r))
        End Get
    End Property

    Public ReadOnly Property TaskTimerGroups() As List(Of TaskTimerGroup)
        Get
            Return Wrap(Rows("tblTaskTimerGroup", "", "GroupID"), Function(r) New TaskTimerGroup(r))
        End Get
    End Property

    ''' <summary>
    ''' There is no count property for these groups, so the valid range is 0 to
    ''' TaskTimerGroups.Count - 1, in GroupID order.
    ''' </summary>
    Public Function GetTaskTimerGroup(ByVal Index As Integer) As TaskTimerGroup
        Return New TaskTimerGroup(Rows("tblTaskTimerGroup", "", "GroupID")(Index))
    End Function

    ''' <summary>
    ''' Instance overload that delegates to the shared lookup, so it returns Nothing when no country
    ''' has the code.
    ''' </summary>
    Public Function GetCountry(ByVal CountryCode As String) As Country
        Return GetCountryByCode(CountryCode)
    End Function

    Friend Shared Function GetCountryByCode(ByVal CountryCode As String) As Country
        ' When no row matches, the check below returns Nothing rather than wrapping a missing row.
        Dim r As DataRow = FirstRow("tblCountry", "CountryCode=" & Q(CountryCode))
        If r Is Nothing Then Return Nothing
        Return New Country(r)
    End Function

    Public Function GetCurrency(ByVal CurrencyCode As String) As Currency
        Return GetCurrencyByCode(CurrencyCode)
    End Function

    Friend Shared Function GetCurrencyByCode(ByVal CurrencyCode As String) As Currency
        Dim r As DataRow = FirstRow("tblCurrency", "CurrencyCode=" & Q(CurrencyCode))
        If r Is Nothing Then Return Nothing
        Return New Currency(r)
    End Function

    Public Shared Function GetLanguageByID(ByVal LanguageID As Integer) As Language
        ' The integer goes into the filter as it is, with no quoting, so LanguageID is compared as
        ' a number.
        Dim r As DataRow = FirstRow("tblLanguage", "LanguageID=" & LanguageID)
        If r Is Nothing Then Return Nothing
        Return New Language(r)
    End Function

    ''' <summary>
    ''' Refresh sets the current site through this overload, matching on SiteID rather than a
    ''' position.
    ''' </summary>
    Public Shared Function GetSite(ByVal SiteID As String) As Site
        Dim r As DataRow = FirstRow("tblSite", "SiteID=" & Q(SiteID))
        If r Is Nothing Then Return Nothing
        Return New Site(r)
    End Function

    Friend Shared Function GetLocationByCode(ByVal LocationCode As String) As Location
        Dim r As DataRow = FirstRow("tblLocation", "LocationCode=" & Q(LocationCode))
        If r Is Nothing Then Return Nothing
        Return New Location(r)
    End Function

    Friend Shared Function GetCompanyByID(ByVal CompanyID As String) As Company
        Dim r As DataRow = FirstRow("tblCompany", "CompanyID=" & Q(CompanyID))
        If r Is Nothing Then Return Nothing
        Return New Company(r)
    End Function

    Friend Shared Function GetTaskTimerGroupByID(ByVal GroupID As Integer) As TaskTimerGroup
        ' Like GetLanguageByID, GroupID is compared as a number, unquoted.
        Dim r As DataRow = FirstRow("tblTaskTimerGroup", "GroupID=" & GroupID)
        If r Is Nothing Then Return Nothing
        Return New TaskTimerGroup(r)
    End Function

    ''' <summary>The sites that report as active (AccountSummary set).</summary>
    Public ReadOnly Property ActiveSites() As List(Of Site)
        Get
            ' Sites is rebuilt on every call, so the result reflects the rows as they are at that
            ' moment.
            Return Sites.FindAll(Function(s) s.ActiveSite)
        End Get
    End Property

    Public ReadOnly Property GetFranchiseSites() As ArrayList
        Get
            ' The filtered sites are copied into an ArrayList for callers that expect one; later
            ' changes to it do not touch the DataSet.
            Return New ArrayList(Sites.FindAll(Function(s) s.ReportType = OTIISSiteReportType.Franchise))
        End Get
    End Property

    ''' <summary>
    ''' Returns a view ordered by SiteID, where the Sites list is ordered by SiteName.
    ''' </summary>
    Public Function GetAllSites() As DataView
        Return View("tblSite", "", "SiteID")
    End Function

    Public Function GetAllCountries() As DataView
        Return View("tblCountry", "", "Description")
    End Function

    Public Function GetAllCities(ByVal Criteria As String) As DataView
        ' LikeFilter turns Criteria into the filter over CityCode and Description; the matches are
        ' sorted by Description.
        Return View("tblCity", LikeFilter(Criteria, "CityCode", "Description"), "Description")
    End Function

    Public Function GetAllLocations(ByVal Criteria As String) As DataView
        ' Same search over LocationCode and Description, sorted by LocationCode.
        Return View("tblLocation", LikeFilter(Criteria, "LocationCode", "Description"), "LocationCode")
    End Function

    Public Function GetAllCompany() As DataView
        Return View("tblCompany", "", "Name")
    End Function

    Public Function GetAllUsers() As DataView
        Return View("tblUser", "", "Username")
    End Function

    Public Function GetUser(ByVal Username As String) As User
        ' Returns Nothing for an unknown username instead of a User over no row.
        Dim r As DataRow = FirstRow("tblUser", "Username=" & Q(Username))
        If r Is Nothing Then Return Nothing
        Return New User(r)
    End Function

    ''' <summary>A new active user, added to the DataSet by AddUser.</summary>
    Public Function GetNewUserObject() As User
        ' The row is created but not added to tblUser. It stays out of the DataSet, and out of
        ' SaveChanges, until AddUser is called.
        Dim r As DataRow = NewRow("tblUser")
        r("Status") = 1
        r("IsAdmin") = False
        ' ServerTime is the local clock plus the offset read when the system was constructed, so
        ' the stamp follows the database server's clock.
        r("LastPasswordChange") = ServerTime
        Return New User(r)
    End Function

    Public Sub AddUser(ByVal User As User)
        ' Adds the row the User wraps; it reaches the database only with the next SaveChanges.
        AddRow(User._Row)
    End Sub

    Public Function GetNewCompanyObject() As Company
        ' The forms give no company code: the first free number is taken.
        Dim r As DataRow = NewRow("tblCompany"), n As Integer = 1
        ' Codes are compared as strings. With "1", "2" and "4" loaded, n stops at 3. Only rows
        ' already in tblCompany count, so the number is fixed when this is called, not when
        ' AddCompany runs.
        While FirstRow("tblCompany", "CompanyID=" & Q(n.ToString)) IsNot Nothing : n += 1 : End While
        r("CompanyID") = n.ToString
        Return New Company(r)
    End Function

    Public Sub AddCompany(ByVal Company As Company)
        ' Adds the row made by GetNewCompanyObject, with the CompanyID chosen there.
        AddRow(Company._Row)
    End Sub

    Public Sub AddCountry(ByVal CountryCode As String, ByVal Description As String, ByVal TaxOn As Boolean, ByVal CurrencyCode As String, ByVal LanguageID As Integer, ByVal CultureCode As String)
        ' All columns are set on the detached row before AddRow, so the row enters tblCountry
        ' complete.
        Dim r As DataRow = NewRow("tblCountry")
        r("CountryCode") = CountryCode
        r("Description") = Description
        r("TaxOn") = TaxOn
        r("CurrencyCode") = CurrencyCode
        r("DefaultLanguage") = LanguageID
        r("CultureCode") = CultureCode
        ' No interest charged until it is set; interest is calculated from the first day.
        r("InterestRate") = 0
        r("CalcDay") = 1
        ' The portal code starts at 0, like the interest settings above.
        r("PortalCode") = 0
        AddRow(r)
    End Sub

    ''' <summary>True when card details typed in for the currency need the card holder's ISO country: a country
    ''' using it takes the card on the forms (tblNonPCICountry) and has states the post code is checked against.</summary>
    Public Function IsISOCountryRequired(ByVal CurrencyCode As String) As Boolean
        ' Checks every country using the currency and returns True at the first one found in both
        ' tblNonPCICountry and tblState. For example, if one country has only a tblNonPCICountry
        ' row and a second has both, the loop returns True at the second.
        For Each r As DataRow In Rows("tblCountry", "CurrencyCode=" & Q(CurrencyCode))
            If FirstRow("tblNonPCICountry", "CountryCode=" & Q(r("CountryCode"))) IsNot Nothing AndAlso FirstRow("tblState", "CountryCode=" & Q(r("CountryCode"))) IsNot Nothing Then Return True
        Next
        ' Also reached when no country uses the currency at all.
        Return False
    End Function

End Class
