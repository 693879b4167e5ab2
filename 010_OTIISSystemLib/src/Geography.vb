Imports System.Globalization

''' <summary>A country (tblCountry): its currency, culture, cities, locations and sites.</summary>
Partial Public Class Country
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' The code is the value every city query below filters on (CityRows, GetAllCties, CityFilter,
    ''' AddCity), and this class gives it no setter.
    ''' </summary>
    Public ReadOnly Property CountryCode() As String
        Get
            Return GetStr("CountryCode")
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

    Public ReadOnly Property CurrencyCode() As String
        Get
            Return GetStr("CurrencyCode")
        End Get
    End Property

    ''' <summary>
    ''' The getter looks the currency up by the stored code on every read; the setter keeps only
    ''' Value.CurrencyCode, so passing Nothing throws a NullReferenceException.
    ''' </summary>
    Public Property Currency() As Currency
        Get
            Return OTIISSystem.GetCurrencyByCode(CurrencyCode)
        End Get
        Set(ByVal Value As Currency)
            [Set]("CurrencyCode", Value.CurrencyCode)
        End Set
    End Property

    ''' <summary>The ID of the country's default language.</summary>
    Public Property Language() As Integer
        Get
            Return [Get]("DefaultLanguage")
        End Get
        Set(ByVal Value As Integer)
            [Set]("DefaultLanguage", Value)
        End Set
    End Property

    ''' <summary>
    ''' The column holds a culture name as given by CultureInfo.Name; GetCultureInfo returns the
    ''' shared read-only instance for it and throws when the stored name is not a known culture.
    ''' </summary>
    Public Property CultureInfo() As CultureInfo
        Get
            Return CultureInfo.GetCultureInfo(GetStr("CultureCode"))
        End Get
        Set(ByVal Value As CultureInfo)
            [Set]("CultureCode", Value.Name)
        End Set
    End Property

    Public Property TaxOn() As Boolean
        Get
            Return [Get]("TaxOn")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("TaxOn", Value)
        End Set
    End Property

    Public Property InterestRate() As Decimal
        Get
            Return [Get]("InterestRate")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("InterestRate", Value)
        End Set
    End Property

    ''' <summary>Day of the month on which interest is calculated.</summary>
    Public Property CalcDays() As Integer
        Get
            ' The property is named CalcDays but maps to the CalcDay column.
            Return [Get]("CalcDay")
        End Get
        Set(ByVal Value As Integer)
            [Set]("CalcDay", Value)
        End Set
    End Property

    ''' <summary>
    ''' Each call queries tblCity again for this country, sorted by Description. Cities, CityCount
    ''' and GetCity each call it, so an index taken from CityCount matches GetCity only while no
    ''' city of the country is added or renamed in between.
    ''' </summary>
    Private Function CityRows() As DataRow()
        Return Rows("tblCity", "CountryCode=" & Q(CountryCode), "Description")
    End Function

    Public ReadOnly Property Cities() As List(Of City)
        Get
            Return Wrap(CityRows(), Function(r) New City(r))
        End Get
    End Property

    Public ReadOnly Property CityCount() As Integer
        Get
            Return CityRows().Length
        End Get
    End Property

    Public Function GetCity(ByVal Index As Integer) As City
        ' Index follows the Description order of CityRows; a value outside 0 to CityCount - 1
        ' throws an IndexOutOfRangeException from the array.
        Return New City(CityRows()(Index))
    End Function

    Public Function GetAllCties(ByVal Criteria As String) As DataView
        ' Unlike Cities, this returns a DataView. Criteria is matched by LikeFilter against
        ' CityCode and Description, ANDed with the country condition, and the view is sorted by
        ' Description.
        Return View("tblCity", AndFilter("CountryCode=" & Q(CountryCode), LikeFilter(Criteria, "CityCode", "Description")), "Description")
    End Function

    Public Sub AddCity(ByVal Description As String, Optional ByVal TaxRegionCode As Object = Nothing)
        Dim r As DataRow = NewRow("tblCity")
        r("CountryCode") = CountryCode
        r("Description") = Description
        ' Cities are numbered: the first free number (codes such as SYD are skipped).
        Dim n As Integer = 1
        ' The search has no CountryCode condition, so city codes are unique across every country:
        ' with "1" and "2" taken and "3" free, n stops at 3 and the new city gets code "3".
        While FirstRow("tblCity", "CityCode=" & Q(n.ToString)) IsNot Nothing : n += 1 : End While
        r("CityCode") = n.ToString
        ' A missing TaxRegionCode is stored as DBNull.Value. IIf evaluates both branches, which
        ' does no harm here because both are plain values.
        r("TaxRegionCode") = IIf(TaxRegionCode Is Nothing, DBNull.Value, TaxRegionCode)
        ' AddRow comes last, once CityCode is chosen and every column is filled.
        AddRow(r)
    End Sub

    ''' <summary>
    ''' Collects this country's city codes into an IN filter for tables that carry only a CityCode,
    ''' such as tblLocation in LocationFilter.
    ''' </summary>
    Friend Function CityFilter() As String
        Dim codes As New List(Of String)
        For Each r As DataRow In CityRows()
            codes.Add(Q(r("CityCode")))
        Next
        ' With no cities, "1=0" is a filter that matches no row, so a country without cities gives
        ' empty location and site results instead of an invalid "IN ()" expression.
        If codes.Count = 0 Then Return "1=0"
        Return "CityCode IN (" & String.Join(",", codes.ToArray()) & ")"
    End Function

    Friend Function LocationFilter() As String
        Dim codes As New List(Of String)
        ' Locations are reached through cities: CityFilter first collects the country's city
        ' codes, then this loop collects the codes of the locations in those cities for the site
        ' queries.
        For Each r As DataRow In Rows("tblLocation", CityFilter())
            codes.Add(Q(r("LocationCode")))
        Next
        If codes.Count = 0 Then Return "1=0"
        Return "LocationCode IN (" & String.Join(",", codes.ToArray()) & ")"
    End Function

    Public Function GetAllLocations(ByVal Criteria As String) As DataView
        Return View("tblLocation", AndFilter(CityFilter(), LikeFilter(Criteria, "LocationCode", "Description")), "LocationCode")
    End Function

    Private Function SiteRows() As DataRow()
        ' Sites are found through the chain of country, cities, locations and sites, so each call
        ' runs the city, location and site queries again. The rows are sorted by SiteName.
        Return Rows("tblSite", LocationFilter(), "SiteName")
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
        ' Index follows the SiteName order of SiteRows; an index out of range throws an
        ' IndexOutOfRangeException.
        Return New Site(SiteRows()(Index))
    End Function

    Public Function GetAllSites(ByVal Criteria As String) As DataView
        ' The view is searched by SiteID and SiteName and sorted by SiteID, while SiteRows and
        ' GetSite order by SiteName, so row positions differ between the two.
        Return View("tblSite", AndFilter(LocationFilter(), LikeFilter(Criteria, "SiteID", "SiteName")), "SiteID")
    End Function

    Public Overrides Function ToString() As String
        ' A Country shows as its Description wherever it is turned into text.
        Return Description
    End Function
End Class

''' <summary>A currency (tblCurrency).</summary>
Partial Public Class Currency
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property CurrencyCode() As String
        Get
            Return GetStr("CurrencyCode")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property

    Public ReadOnly Property UseDecimal() As Boolean
        Get
            Return [Get]("UseDecimal")
        End Get
    End Property

    Public ReadOnly Property DecimalPoint() As Integer
        Get
            Return [Get]("DecimalPoint")
        End Get
    End Property
End Class

''' <summary>A language of the texts and documents (tblLanguage).</summary>
Partial Public Class Language
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property LanguageID() As Integer
        Get
            Return [Get]("LanguageID")
        End Get
    End Property

    Public ReadOnly Property LanguageCode() As String
        Get
            Return GetStr("LanguageCode")
        End Get
    End Property

    Public ReadOnly Property LanguageName() As String
        Get
            Return GetStr("LanguageName")
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return LanguageName
    End Function
End Class

''' <summary>A city of a country (tblCity) and its locations.</summary>
Partial Public Class City
    Inherits OTIISObject

    ''' <summary>
    ''' The public constructor takes a typed tblCityRow, and the Friend one takes a plain DataRow
    ''' such as those from CityRows; both hand the row to OTIISObject.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblCityRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property CityCode() As String
        Get
            Return GetStr("CityCode")
        End Get
    End Property

    Public ReadOnly Property CountryCode() As String
        Get
            Return GetStr("CountryCode")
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

    Public ReadOnly Property Country() As Country
        Get
            ' Resolved from the stored CountryCode on each read.
            Return OTIISSystem.GetCountryByCode(CountryCode)
        End Get
    End Property

    Public Property TaxRegionCode() As Integer
        Get
            ' Country.AddCity stores DBNull in this column when no tax region is given.
            Return [Get]("TaxRegionCode")
        End Get
        Set(ByVal Value As Integer)
            [Set]("TaxRegionCode", Value)
        End Set
    End Property

    Private Function LocationRows() As DataRow()
        ' Sorted by LocationCode. Locations, LocationCount, GetLocation(Index) and LocationFilter
        ' each run this query again.
        Return Rows("tblLocation", "CityCode=" & Q(CityCode), "LocationCode")
    End Function

    Public ReadOnly Property Locations() As List(Of Location)
        Get
            Return Wrap(LocationRows(), Function(r) New Location(r))
        End Get
    End Property

    ''' <summary>The locations of the city that have at least one site.</summary>
    Public ReadOnly Property ActiveLocations() As List(Of Location)
        Get
            ' Builds the full location list first and keeps each location whose SiteCount is above
            ' zero, so the cost is one site count per location.
            Return Locations.FindAll(Function(l) l.SiteCount > 0)
        End Get
    End Property

    Public ReadOnly Property LocationCount() As Integer
        Get
            Return LocationRows().Length
        End Get
    End Property

    Public Function GetLocation(ByVal Index As Integer) As Location
        ' Index follows the LocationCode order; out of range it throws an
        ' IndexOutOfRangeException.
        Return New Location(LocationRows()(Index))
    End Function

    ''' <summary>The city's location of the code (frmLocation after AddLocation).</summary>
    Public Function GetLocation(ByVal LocationCode As String) As Location
        ' The CityCode condition confines the match to this city, so a location of another city is
        ' never returned. The result is Nothing when this city has no location with that code.
        Dim r As DataRow = FirstRow("tblLocation", AndFilter("CityCode=" & Q(CityCode), "LocationCode=" & Q(LocationCode)))
        If r Is Nothing Then Return Nothing
        Return New Location(r)
    End Function

    Public Function GetAllLocations(ByVal Criteria As String) As DataView
        Return View("tblLocation", AndFilter("CityCode=" & Q(CityCode), LikeFilter(Criteria, "LocationCode", "Description")), "LocationCode")
    End Function

    ''' <summary>
    ''' Same scheme as Country.LocationFilter but for this city only; "1=0" again stands for the
    ''' empty set, so GetAllSites returns no rows.
    ''' </summary>
    Private Function LocationFilter() As String
        Dim codes As New List(Of String)
        For Each r As DataRow In LocationRows()
            codes.Add(Q(r("LocationCode")))
        Next
        If codes.Count = 0 Then Return "1=0"
        Return "LocationCode IN (" & String.Join(",", codes.ToArray()) & ")"
    End Function

    Public Function GetAllSites(ByVal Criteria As String) As DataView
        Return View("tblSite", AndFilter(LocationFilter(), LikeFilter(Criteria, "SiteID", "SiteName")), "SiteID")
    End Function

    Public Sub AddLocation(ByVal LocationCode As String, ByVal Description As String)
        Dim r As DataRow = NewRow("tblLocation")
        ' The code is taken as given, unlike AddCity, which numbers cities itself; CityCode ties
        ' the new location to this city.
        r("LocationCode") = LocationCode
        r("Description") = Description
        r("CityCode") = CityCode
        AddRow(r)
    End Sub
End Class

''' <summary>A state of a country for client addresses (tblState).</summary>
Partial Public Class State
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property StateCode() As String
        Get
            Return GetStr("StateCode")
        End Get
    End Property

    Public ReadOnly Property StateName() As String
        Get
            Return GetStr("StateName")
        End Get
    End Property
End Class

''' <summary>A country of the ISO list (tblISOCountry), used for card holders' addresses.</summary>
Partial Public Class ISOCountry
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property CountryCode() As String
        Get
            Return GetStr("CountryCode")
        End Get
    End Property

    Public ReadOnly Property CountryName() As String
        Get
            Return GetStr("CountryName")
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return CountryName
    End Function
End Class

''' <summary>A type of site (tblSiteType).</summary>
Partial Public Class SiteType
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property SiteTypeID() As Integer
        Get
            ' SiteTypeID reads the SiteType column.
            Return [Get]("SiteType")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return GetStr("Description")
        End Get
    End Property
End Class

''' <summary>A company of the group that runs sites (tblCompany).</summary>
Partial Public Class Company
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblCompanyRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property CompanyID() As String
        Get
            Return GetStr("CompanyID")
        End Get
    End Property

    Public Property CompanyName() As String
        Get
            ' CompanyName maps to the Name column.
            Return GetStr("Name")
        End Get
        Set(ByVal Value As String)
            [Set]("Name", Value)
        End Set
    End Property

    Public Property Currency() As Currency
        Get
            ' Unlike Country.Currency, the code is read straight from the column, and the currency
            ' is looked up on each read.
            Return OTIISSystem.GetCurrencyByCode(GetStr("CurrencyCode"))
        End Get
        Set(ByVal Value As Currency)
            [Set]("CurrencyCode", Value.CurrencyCode)
        End Set
    End Property

    Public Property DefaultLanguage() As Language
        Get
            ' The column holds a language ID. The getter resolves it through
            ' OTIISSystem.GetLanguageByID, and the setter stores Value.LanguageID, so passing
            ' Nothing throws. Country.Language exposes its DefaultLanguage column only as an
            ' Integer.
            Return OTIISSystem.GetLanguageByID([Get]("DefaultLanguage"))
        End Get
        Set(ByVal Value As Language)
            [Set]("DefaultLanguage", Value.LanguageID)
        End Set
    End Property
End Class
