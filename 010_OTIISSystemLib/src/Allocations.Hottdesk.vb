' Hot-desk packages and services (tblHottdeskPackage, tblHottdeskService and their links) and
' their allocations to the contacts' online accounts: the active ones, billed every period, and
' the ones with a fixed period (tblHottdeskClientPackage(Active), tblHottdeskClientService(Active)).

Partial Public Class HottdeskPackage

    ''' <summary>
    ''' Looks up the package by its key and wraps the row, or returns Nothing when no
    ''' tblHottdeskPackage row has that PackageID.
    ''' </summary>
    Friend Shared Function Find(ByVal PackageID As Object) As HottdeskPackage
        Dim r As DataRow = FirstRow("tblHottdeskPackage", "PackageID=" & Q(NullIf(PackageID)))
        If r Is Nothing Then Return Nothing
        Return New HottdeskPackage(r)
    End Function

    Public Property IsDefaultPackage() As Boolean
        Get
            Return [Get]("DefaultPackage")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("DefaultPackage", Value)
        End Set
    End Property

    Public Property ChargeItem() As ItemMaster
        Get
            ' The item is looked up again on every read, so it reflects the current ItemID column
            ' rather than a cached object.
            Return ItemMaster.Find([Get]("ItemID"))
        End Get
        Set(ByVal Value As ItemMaster)
            ' Value must not be Nothing, because its ItemID is read directly;
            ' HottdeskService.Item, by contrast, clears the column for Nothing.
            [Set]("ItemID", Value.ItemID)
        End Set
    End Property

    ''' <summary>The price of the package's item at the site.</summary>
    Public Function GetPrice(ByVal Site As Site) As Decimal
        ' The price comes from the site's AvailableItem for the package's item, not from the
        ' package row. When the site does not offer that item, the price is 0.
        Dim i As AvailableItem = AvailableItem.Find(Site.SiteID, [Get]("ItemID"))
        If i Is Nothing Then Return 0D
        Return i.CurrentPrice()
    End Function

    Private Function ServiceRows() As DataRow()
        ' The link table is loaded at most once, and only while it holds no rows at all. As soon
        ' as any package's links are present, no later call fetches them again.
        If Tbl("tblHottdeskServiceOnPackage").Rows.Count = 0 Then
            Dim ds As New DataSet
            ds.Merge(Sys.DB.GetHottdeskV2Data().Tables("tblHottdeskServiceOnPackage"))
            MergeRows(ds)
        End If
        ' The links are ordered by ServiceID, so indexes follow that order. For example, a package
        ' linked to services 7, 3 and 5 has service 3 at index 0 and service 7 at index 2.
        Return Rows("tblHottdeskServiceOnPackage", "PackageID=" & PackageID, "ServiceID")
    End Function

    Public ReadOnly Property HottdeskServiceCount() As Integer
        Get
            Return ServiceRows().Length
        End Get
    End Property

    Public Function GetHottdeskService(ByVal Index As Integer) As HottdeskService
        ' Index must lie in 0 to HottdeskServiceCount - 1, counted over the ServiceID-sorted
        ' links.
        Return HottdeskService.Find(ServiceRows()(Index)("ServiceID"))
    End Function

    ''' <summary>The service on the package, Nothing when the package lacks it.</summary>
    Public Function GetHottdeskService(ByVal ServiceID As String) As HottdeskService
        ' This call is made only for its effect: it loads the link table so the FirstRow check
        ' below sees the stored links.
        ServiceRows()
        ' CInt turns the string into the numeric key, so "05" matches service 5. A string that is
        ' not numeric raises an error from CInt.
        If FirstRow("tblHottdeskServiceOnPackage", "PackageID=" & PackageID & " AND ServiceID=" & CInt(ServiceID)) Is Nothing Then Return Nothing
        Return HottdeskService.Find(ServiceID)
    End Function

    Public Sub AddHottdeskService(ByVal Service As HottdeskService)
        ' The links must be loaded before adding. Otherwise the new row would make the table
        ' non-empty, ServiceRows would skip its one-time load, and the stored links would never
        ' appear.
        ServiceRows()
        EnsureRelations() ' the numbers of a new package and service, given at Save, reach their link
        Dim r As DataRow = NewRow("tblHottdeskServiceOnPackage")
        r("PackageID") = PackageID
        r("ServiceID") = CInt(Service.ServiceID)
        AddRow(r)
    End Sub

    Public Sub RemoveHottdeskService(ByVal ServiceID As String)
        ' Deleting marks the link rows for removal when the data is saved. The deleted rows drop
        ' out of ServiceRows at once.
        For Each r As DataRow In Rows("tblHottdeskServiceOnPackage", "PackageID=" & PackageID & " AND ServiceID=" & CInt(ServiceID))
            r.Delete()
        Next
    End Sub
End Class

Partial Public Class HottdeskService

    Friend Shared Function Find(ByVal ServiceID As Object) As HottdeskService
        ' ServiceID may be a number or a numeric string. CInt normalises it before the filter is
        ' built.
        Dim r As DataRow = FirstRow("tblHottdeskService", "ServiceID=" & Q(CInt(ServiceID)))
        If r Is Nothing Then Return Nothing
        Return New HottdeskService(r)
    End Function

    Public Property Item() As ItemMaster
        Get
            Return ItemMaster.Find([Get]("ItemID"))
        End Get
        Set(ByVal Value As ItemMaster)
            ' Nothing clears the service's item, so a service can exist without a charge item.
            If Value Is Nothing Then [Set]("ItemID", Nothing) Else [Set]("ItemID", Value.ItemID)
        End Set
    End Property

    ''' <summary>The countries the service is offered in (tblHottdeskServiceAvailability, read once).</summary>
    Private Function CountryRows() As DataRow()
        ' The service-to-country table is filled in one go the first time it is found empty. Later
        ' calls reuse whatever rows are already in it.
        If Tbl("tblHottdeskServiceAvailability").Rows.Count = 0 Then MergeRows(Sys.DB.GetAllHottdeskServiceAvailability())
        ' Sorting by CountryCode fixes the index order used by GetCountry.
        Return Rows("tblHottdeskServiceAvailability", "ServiceID=" & CInt(ServiceID), "CountryCode")
    End Function

    Public ReadOnly Property CountryCount() As Integer
        Get
            Return CountryRows().Length
        End Get
    End Property

    Public Function GetCountry(ByVal Index As Integer) As Country
        ' Index counts over the CountryCode-sorted availability rows of this service only.
        Return OTIISSystem.GetCountryByCode(CStr(CountryRows()(Index)("CountryCode")))
    End Function

    Public Function GetServiceAvailableCountry(ByVal CountryCode As String) As Country
        ' A code that is not among the service's availability rows gives Nothing, even when the
        ' country itself exists.
        For Each r As DataRow In CountryRows()
            If CStr(r("CountryCode")) = CountryCode Then Return OTIISSystem.GetCountryByCode(CountryCode)
        Next
        Return Nothing
    End Function

    Public Sub AddAvailability(ByVal CountryCode As String)
        ' This loads the availability rows first, so the added row does not block the one-time
        ' load in CountryRows.
        CountryRows()
        EnsureRelations() ' the number of a new service, given at Save, reaches its countries
        Dim r As DataRow = NewRow("tblHottdeskServiceAvailability")
        r("ServiceID") = CInt(ServiceID)
        r("CountryCode") = CountryCode
        AddRow(r)
    End Sub

    Public Sub RemoveAvailability(ByVal CountryCode As String)
        ' All rows matching this service and country are marked deleted, so a country added twice
        ' is removed entirely.
        For Each r As DataRow In Rows("tblHottdeskServiceAvailability", "ServiceID=" & CInt(ServiceID) & " AND CountryCode=" & Q(CountryCode))
            r.Delete()
        Next
    End Sub
End Class

''' <summary>An online account (personal credential) that hot-desk packages are allocated to.</summary>
Public Class HottdeskUser
    Inherits OTIISObject

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property Username() As String
        Get
            ' This is the account's login name. Allocations refer to the account by this same
            ' value.
            Return GetStr("Username")
        End Get
    End Property
End Class

Partial Public Class HottdeskClientPackage

    Public ReadOnly Property HottdeskID() As String
        Get
            ' Package allocations keep the account in the HottdeskUsername column. Service
            ' allocations use Username instead.
            Return GetStr("HottdeskUsername")
        End Get
    End Property

    Public ReadOnly Property HottdeskPackage() As HottdeskPackage
        Get
            ' This resolves the package row on each read and gives Nothing when the package no
            ' longer exists.
            Return HottdeskPackage.Find([Get]("PackageID"))
        End Get
    End Property
End Class

Partial Public Class HottdeskClientPackageActive

    Public ReadOnly Property HottdeskID() As String
        Get
            Return GetStr("HottdeskUsername")
        End Get
    End Property

    Public ReadOnly Property HottdeskPackage() As HottdeskPackage
        Get
            Return HottdeskPackage.Find([Get]("PackageID"))
        End Get
    End Property

    ''' <summary>
    ''' Ends the package on EndDate (crediting back what was billed past it): it leaves the active
    ''' packages and is kept, terminated, among the package allocations.
    ''' </summary>
    Public Sub TerminatePackage(ByVal EndDate As Date)
        ' The end date moves only if the package is current or its existing end lies after
        ' EndDate. For example, a package ending on the 31st and terminated on the 15th ends on
        ' the 15th. A non-current package that already ended on the 10th keeps the 10th when
        ' terminated on the 15th. Only the date part is stored.
        If IsCurrent OrElse Me.EndDate > EndDate Then Me.EndDate = EndDate.Date
        ' The credit is computed from the end date just settled above, so it must come after that
        ' adjustment.
        CreditBack(Me.EndDate)
        Dim h As DataRow = NewRow("tblHottdeskClientPackage")
        ' This copies every column the two tables share, so the history row carries the new end
        ' date. Auto-increment columns are skipped so the history row receives its own key instead
        ' of the active row's.
        For Each c As DataColumn In h.Table.Columns
            If _Row.Table.Columns.Contains(c.ColumnName) AndAlso Not c.AutoIncrement Then h(c) = _Row(c.ColumnName)
        Next
        ' The copied row is flagged as terminated and stamped with server time, which separates it
        ' from ordinary fixed-period allocations.
        h("Terminated") = True
        h("LastUpdated") = OTIISServerTime
        AddRow(h)
        ' The active row is deleted last, because the copy above reads its values. A deleted
        ' DataRow no longer exposes its current values.
        _Row.Delete()
    End Sub
End Class

''' <summary>The package allocations of an account, as the Rentanix (hot desk V2) screens name them.</summary>
Public Class RentanixClientPackage
    Inherits HottdeskClientPackage

    Public Sub New(ByVal Row As OTIISDataSet.tblHottdeskClientPackageRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' This is the same account user name as HottdeskID, exposed under the Rentanix name.
    ''' </summary>
    Public ReadOnly Property RentanixID() As String
        Get
            Return HottdeskID
        End Get
    End Property

    Public ReadOnly Property RentanixPackage() As HottdeskPackage
        Get
            Return HottdeskPackage
        End Get
    End Property
End Class

''' <summary>
''' Wraps an active package allocation under Rentanix names. Its two properties simply forward to
''' the inherited HottdeskID and HottdeskPackage.
''' </summary>
Public Class RentanixClientPackageActive
    Inherits HottdeskClientPackageActive

    Public Sub New(ByVal Row As OTIISDataSet.tblHottdeskClientPackageActiveRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property RentanixID() As String
        Get
            Return HottdeskID
        End Get
    End Property

    Public ReadOnly Property RentanixPackage() As HottdeskPackage
        Get
            Return HottdeskPackage
        End Get
    End Property
End Class

''' <summary>A service allocation is held by an online account: its client is the account's.</summary>
Partial Public Class HottdeskClientService

    Public ReadOnly Property HottdeskUsername() As String
        Get
            ' The account is read from the Username column, which is why Contact filters service
            ' views on Username.
            Return GetStr("Username")
        End Get
    End Property

    Public Overrides ReadOnly Property Client() As Client
        Get
            ' The client is found through the account's credential row, not through a client
            ' column on the allocation. It is Nothing when no credential has this user name.
            Return CredentialClient(HottdeskUsername)
        End Get
    End Property

    Friend Overrides ReadOnly Property SiteID() As String
        Get
            ' The allocation's site is the default site of the account's client, so it follows
            ' that client if the client's default site changes.
            Return Client.Row("DefaultSite")
        End Get
    End Property

    Friend Overrides ReadOnly Property ItemID() As Object
        Get
            ' The charge item comes from the service row, not the allocation row. Changing a
            ' service's item therefore changes what every allocation of it reports.
            Return HottdeskService.Find([Get]("ServiceID")).Row("ItemID")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return HottdeskService.Find([Get]("ServiceID")).Description
        End Get
    End Property
End Class

Partial Public Class HottdeskClientServiceActive

    Public ReadOnly Property HottdeskUsername() As String
        Get
            Return GetStr("Username")
        End Get
    End Property

    Public Overrides ReadOnly Property Client() As Client
        Get
            ' This resolves the client through tblClientCredential in the same way as
            ' HottdeskClientService.
            Return CredentialClient(HottdeskUsername)
        End Get
    End Property

    Friend Overrides ReadOnly Property SiteID() As String
        Get
            Return Client.Row("DefaultSite")
        End Get
    End Property

    Friend Overrides ReadOnly Property ItemID() As Object
        Get
            ' The item is taken from the linked service, as in HottdeskClientService.
            Return HottdeskService.Find([Get]("ServiceID")).Row("ItemID")
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return HottdeskService.Find([Get]("ServiceID")).Description
        End Get
    End Property
End Class

Partial Public Class Contact

    ''' <summary>The user name of the contact's online account (tblClientCredential), empty when it has none.</summary>
    Friend ReadOnly Property CredentialUsername() As String
        Get
            ' Only the first credential row found for the contact is used.
            Dim r As DataRow = FirstRow("tblClientCredential", ContactFilter())
            If r Is Nothing Then Return String.Empty
            Return CStr(r("Username"))
        End Get
    End Property

    Private Function AccountFilter(ByVal Column As String) As String
        ' Every view and lookup below filters by the account's user name rather than by contact
        ' number. Allocations made under an account therefore follow its credential.
        Return Column & "=" & Q(CredentialUsername)
    End Function

    Public Function GetAllHottdeskClientPacakgeActive() As DataView
        ' Active packages are sorted by StartDate, earliest first.
        Return View("tblHottdeskClientPackageActive", AccountFilter("HottdeskUsername"), "StartDate")
    End Function

    Public Function GetAllHottdeskClientPacakge() As DataView
        Return View("tblHottdeskClientPackage", AccountFilter("HottdeskUsername"), "StartDate")
    End Function

    Public Function GetAllHottdeskClientServiceActive() As DataView
        Return View("tblHottdeskClientServiceActive", AccountFilter("Username"), "ServiceID")
    End Function

    Public Function GetAllHottdeskClientService() As DataView
        ' Sorting by ServiceID and then StartDate keeps each service's periods together in date
        ' order.
        Return View("tblHottdeskClientService", AccountFilter("Username"), "ServiceID, StartDate")
    End Function

    Public Function GetHottdeskClientPackageActive(ByVal PackageID As Integer) As HottdeskClientPackageActive
        ' This returns the account's first active allocation of the given package, or Nothing when
        ' there is none.
        Dim r As DataRow = FirstRow("tblHottdeskClientPackageActive", AccountFilter("HottdeskUsername") & " AND PackageID=" & PackageID)
        If r Is Nothing Then Return Nothing
        Return New HottdeskClientPackageActive(r)
    End Function

    ''' <summary>An ongoing package of the contact's account from StartDate, billed every period.</summary>
    Public Function AddHottdeskClientPackageActive(ByVal Package As HottdeskPackage, ByVal StartDate As Date, ByVal Price As Decimal, Optional ByVal FirstMonthProrata As Boolean = False) As HottdeskClientPackageActive
        ' Passing Nothing as the end date makes the allocation open-ended. FirstMonthProrata is
        ' stored in the ReverseProrata column.
        Dim r As DataRow = NewPackageRow("tblHottdeskClientPackageActive", Package, StartDate, Nothing, Price)
        r("ReverseProrata") = FirstMonthProrata
        Return New HottdeskClientPackageActive(AddRow(r))
    End Function

    Public Function AddHottdeskClientPackageActive(ByVal Package As HottdeskPackage, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal) As HottdeskClientPackageActive
        ' This fixed-end overload leaves ReverseProrata unset.
        Return New HottdeskClientPackageActive(AddRow(NewPackageRow("tblHottdeskClientPackageActive", Package, StartDate, EndDate, Price)))
    End Function

    ''' <summary>A package of the contact's account for StartDate..EndDate.</summary>
    Public Function AddHottdeskClientPackage(ByVal Package As HottdeskPackage, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal, ByVal FirstMonthProrata As Boolean) As HottdeskClientPackage
        Dim r As DataRow = NewPackageRow("tblHottdeskClientPackage", Package, StartDate, EndDate, Price)
        ' The fixed-period table keeps the same ReverseProrata flag as the open-ended active
        ' overload.
        r("ReverseProrata") = FirstMonthProrata
        Return New HottdeskClientPackage(AddRow(r))
    End Function

    Private Function NewPackageRow(ByVal TableName As String, ByVal Package As HottdeskPackage, ByVal StartDate As Date, ByVal EndDate As Object, ByVal Price As Decimal) As DataRow
        ' The row is priced at the current site. The list price comes from Package.GetPrice, and
        ' the agreed price is Price.
        Dim r As DataRow = Allocation.NewAllocationRow(TableName, Client, AvailableItem.Find(Sys.CurrentSite.SiteID, Package.ItemID), StartDate, EndDate, Price, Package.GetPrice(Sys.CurrentSite), Nothing)
        ' The row is tied both to the account, through its user name, and to the contact, through
        ' ContactNo.
        r("HottdeskUsername") = CredentialUsername
        r("PackageID") = Package.PackageID
        r("ContactNo") = ContactNo
        ' For example, a list price of 100 with Price 80 sets OverridePrice to True, while Price
        ' 100 sets it to False. When the site does not offer the item, the list price is 0, so any
        ' nonzero Price counts as an override.
        r("OverridePrice") = Price <> Package.GetPrice(Sys.CurrentSite)
        ' If the allocation row came back without an item, it falls back to the package's own
        ' item, so the row always names one.
        If r.IsNull("ItemID") Then r("ItemID") = Package.ItemID
        Return r
    End Function
End Class

Partial Public Class Site

    Public Function GetAllHottdeskClientPacakgeActive(Optional ByVal Criteria As String = "") As DataView
        ' AndFilter combines the site's own filter with the optional caller criteria. The results
        ' are ordered by account.
        Return View("tblHottdeskClientPackageActive", AndFilter(SiteFilter(), Criteria), "HottdeskUsername")
    End Function

    Public Function GetAllHottdeskClientPacakge(Optional ByVal Criteria As String = "") As DataView
        Return View("tblHottdeskClientPackage", AndFilter(SiteFilter(), Criteria), "HottdeskUsername")
    End Function

    ''' <summary>The active packages of the site's country.</summary>
    Private Function PackageRows() As DataRow()
        ' Only packages of the site's country with Active status appear, ordered by Description.
        ' Count and index are taken over this same list, which is re-read on every call.
        Return Rows("tblHottdeskPackage", "CountryCode=" & Q(Country.CountryCode) & " AND Status=" & CInt(OTIISPackageStatus.Active), "Description")
    End Function

    Public ReadOnly Property HottdeskPackageCount() As Integer
        Get
            Return PackageRows().Length
        End Get
    End Property

    Public Function GetHottdeskPackage(ByVal Index As Integer) As HottdeskPackage
        ' Index counts over the Description-sorted active packages of the country.
        Return New HottdeskPackage(PackageRows()(Index))
    End Function

    Public Function GetDefaultHottdeskPackage() As HottdeskPackage
        ' The default is decided per country, so all sites in one country share it.
        Return Country.GetDefaultHottdeskPackage()
    End Function

    ''' <summary>The site's sessions run on the Rentanix (hot desk V2) system.</summary>
    Public ReadOnly Property UseRentanixV2() As Boolean
        Get
            Return UseHottdeskV2
        End Get
    End Property
End Class

Partial Public Class Country

    Public Function GetAllHottdeskPackage() As DataView
        ' This lists every package of the country whatever its status, unlike Site.PackageRows.
        Return View("tblHottdeskPackage", "CountryCode=" & Q(CountryCode), "PackageID")
    End Function

    ''' <summary>The country's active default package, Nothing when it has none.</summary>
    Public Function GetDefaultHottdeskPackage() As HottdeskPackage
        ' A package counts as the default only when it is both marked default and Active. An
        ' inactive default package gives Nothing.
        Dim r As DataRow = FirstRow("tblHottdeskPackage", "CountryCode=" & Q(CountryCode) & " AND DefaultPackage=True AND Status=" & CInt(OTIISPackageStatus.Active))
        If r Is Nothing Then Return Nothing
        Return New HottdeskPackage(r)
    End Function

    Public Function AddHottdeskPackage(ByVal Description As String, ByVal Item As ItemMaster, ByVal IsDefault As Boolean, ByVal Status As OTIISPackageStatus) As HottdeskPackage
        Dim r As DataRow = NewRow("tblHottdeskPackage")
        ' The new key is assigned before the row is added, so links can refer to it straight away.
        NewKey(r, "PackageID")
        r("Description") = Description
        ' Item is required here, since its ItemID is read directly.
        r("ItemID") = Item.ItemID
        r("DefaultPackage") = IsDefault
        r("DefaultCompUnit") = 0
        r("Status") = CInt(Status)
        r("CountryCode") = CountryCode
        Return New HottdeskPackage(AddRow(r))
    End Function
End Class

Partial Public Class Client

    Private Function HottdeskRows(Optional ByVal Extra As String = "") As DataRow()
        ' Extra is combined with the client's own filter through AndFilter. When Extra is empty,
        ' every active package row of the client is returned.
        Return Rows("tblHottdeskClientPackageActive", AndFilter(Filter(), Extra))
    End Function

    Public ReadOnly Property HottdeskAllocationCount() As Integer
        Get
            Return HottdeskRows().Length
        End Get
    End Property

    Public ReadOnly Property HasOngoingHottdeskAllocation() As Boolean
        Get
            ' An allocation counts as ongoing when it has no end date or ends today or later,
            ' judged by server time. For example, on the 10th a package ending on the 10th counts,
            ' while one ending on the 9th does not.
            Return HottdeskRows("EndDate IS NULL OR EndDate >= " & Q(OTIISServerTime.Date)).Length > 0
        End Get
    End Property
End Class

Partial Public Class OTIISSystem

    Private Function ServiceRows() As DataRow()
        ' All services are listed without any country filter, in ServiceID order, and indexes
        ' follow that order.
        Return Rows("tblHottdeskService", "", "ServiceID")
    End Function

    Public ReadOnly Property HottdeskServiceCount() As Integer
        Get
            Return ServiceRows().Length
        End Get
    End Property

    Public Function GetHottdeskService(ByVal Index As Integer) As HottdeskService
        Return New HottdeskService(ServiceRows()(Index))
    End Function

    Public Function GetAllHottdeskService() As DataView
        Return View("tblHottdeskService", "", "ServiceID")
    End Function

    Public Function GetAllHottdeskPackage() As DataView
        ' Packages of all countries are grouped by country and then ordered by PackageID.
        Return View("tblHottdeskPackage", "", "CountryCode, PackageID")
    End Function

    Public Function AddHottdeskService(ByVal Description As String, ByVal IsBasicService As Boolean, ByVal Item As ItemMaster) As HottdeskService
        Dim r As DataRow = NewRow("tblHottdeskService")
        NewKey(r, "ServiceID")
        r("Description") = Description
        r("IsBasicService") = IsBasicService
        ' The item is optional, so a service may carry no charge item.
        If Item IsNot Nothing Then r("ItemID") = Item.ItemID
        Return New HottdeskService(AddRow(r))
    End Function
End Class

Friend Module HottdeskData

    ''' <summary>The client of the contact that holds the online account.</summary>
    Friend Function CredentialClient(ByVal Username As String) As Client
        ' This maps an account user name to the client of its credential row.
        Dim r As DataRow = FirstRow("tblClientCredential", "Username=" & Q(Username))
        If r Is Nothing Then Return Nothing
        ' Only the credential's ClientID is used.
        Return Client.Find(r("ClientID"))
    End Function
End Module
