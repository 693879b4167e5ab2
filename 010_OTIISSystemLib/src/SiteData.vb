''' <summary>The site's items, clients, suites, extensions, VLANs, resources and their lists.</summary>
Partial Public Class Site

    Friend Function SiteFilter() As String
        Return "SiteID=" & Q(SiteID)
    End Function

#Region "Items"

    ''' <summary>
    ''' Each call re-reads the site's rows, so AvailableItemCount and GetAvailableItem(Index) make
    ''' separate lookups. An index taken from the count stays valid only while no row of
    ''' tblAvailableItem is added or deleted between the two calls. An index outside the array
    ''' throws instead of returning Nothing.
    ''' </summary>
    Private Function ItemRows() As DataRow()
        Return Rows("tblAvailableItem", SiteFilter(), "ItemID")
    End Function

    Public ReadOnly Property AvailableItemCount() As Integer
        Get
            Return ItemRows().Length
        End Get
    End Property

    Public Function GetAvailableItem(ByVal Index As Integer) As AvailableItem
        ' Wraps the row at Index in the array ItemRows gives, with ItemID passed as the sort, so
        ' index 0 is the site's item with the lowest ItemID.
        Return New AvailableItem(ItemRows()(Index))
    End Function

    ''' <summary>The item by its ItemID, Nothing when the site does not offer it.</summary>
    Public Function GetAvailableItem(ByVal ItemID As String) As AvailableItem
        Return AvailableItem.Find(SiteID, ItemID)
    End Function

    ''' <summary>
    ''' The lookup takes two steps: first the catalogue row with the code, then this site's offering
    ''' of that item. It returns Nothing either when the code is unknown in tblItemMaster or when
    ''' the site does not offer the item.
    ''' </summary>
    Public Function GetAvailableItemByCode(ByVal ItemCode As String) As AvailableItem
        Dim m As DataRow = FirstRow("tblItemMaster", "ItemCode=" & Q(ItemCode))
        If m Is Nothing Then Return Nothing
        Return AvailableItem.Find(SiteID, m("ItemID"))
    End Function

    ''' <summary>The first item of the type that the site offers.</summary>
    Public Function GetAvailableItemByType(ByVal ItemType As OTIISItemType) As AvailableItem
        ' Walks the catalogue items of the type with ItemCode as the sort and stops at the first
        ' one the site offers. "First" therefore means the offered item with the lowest ItemCode,
        ' not the one added first. Items of the type that the site does not offer are skipped.
        For Each m As DataRow In Rows("tblItemMaster", "ItemType=" & CInt(ItemType), "ItemCode")
            Dim a As AvailableItem = AvailableItem.Find(SiteID, m("ItemID"))
            If a IsNot Nothing Then Return a
        Next
        Return Nothing
    End Function

    ''' <summary>Puts a catalogue item on the site at the price offset.</summary>
    Public Sub SetUpAvailableItem(ByVal Item As ItemMaster, ByVal OffSet As Decimal)
        ' Looks up the existing offering first, so repeated calls update one row instead of adding
        ' duplicates. A new row is stamped with the site's country code. An existing row keeps its
        ' own CountryCode, and only its OffSet changes.
        Dim r As DataRow = FirstRow("tblAvailableItem", SiteFilter() & " AND ItemID=" & Q(Item.ItemID))
        If r Is Nothing Then
            r = NewRow("tblAvailableItem")
            r("SiteID") = SiteID
            r("ItemID") = Item.ItemID
            r("CountryCode") = Country.CountryCode
            AddRow(r)
        End If
        ' Set after AddRow on a new row, and directly on an existing row, so both paths end with
        ' the given offset.
        r("OffSet") = OffSet
    End Sub

    Public Sub SetUpAvailableItem(ByVal Price As ItemPrice, ByVal OffSet As Decimal)
        ' Delegates through the price's catalogue item, so the price itself is not stored on the
        ' site.
        SetUpAvailableItem(Price.ItemMaster, OffSet)
    End Sub

    Public Sub RemoveAvailableItem(ByVal ItemID As String)
        Dim r As DataRow = FirstRow("tblAvailableItem", SiteFilter() & " AND ItemID=" & Q(ItemID))
        ' An item the site does not offer is a no-op rather than an error.
        If r IsNot Nothing Then r.Delete()
    End Sub

    ''' <summary>The available items whose catalogue item is of a virtual-office type.</summary>
    Private Function VirtualOfficeItems() As List(Of AvailableItem)
        ' Wraps every offered item and keeps those whose ItemType is VirtualOffice. The filter
        ' runs in memory on the wrapper objects, not in the row filter, so each call builds an
        ' object for every item of the site.
        Return Wrap(ItemRows(), Function(r) New AvailableItem(r)).FindAll(Function(a) a.ItemType = OTIISItemType.VirtualOffice)
    End Function

    Public ReadOnly Property AvailableVirtualOfficeCount() As Integer
        Get
            Return VirtualOfficeItems().Count
        End Get
    End Property

    Public Function GetAllAvailableVirtualOffice() As DataView
        Dim ids As New List(Of String)
        For Each a As AvailableItem In VirtualOfficeItems()
            ids.Add(Q(a.ItemID))
        Next
        ' An empty ID list would produce "ItemID IN ()", which is not a valid DataColumn filter
        ' expression. The contradiction "1=0" instead gives an empty view over the same table.
        If ids.Count = 0 Then Return View("tblItemMaster", "1=0")
        ' IDs are quoted one by one and joined with commas, so two offered items give a filter of
        ' the form ItemID IN (a,b). The catalogue rows come back sorted by ItemCode.
        Return View("tblItemMaster", "ItemID IN (" & String.Join(",", ids.ToArray()) & ")", "ItemCode")
    End Function

    ''' <summary>The item that the site charges as set-up fee of the type (tblSiteSetUpFee).</summary>
    Public Function GetSetUpFeeItem(ByVal SetUpFeeType As OTIISSetUpFeeType) As AvailableItem
        ' tblSiteSetUpFee is requested through LoadOnce, with the database call passed as a
        ' lambda. Every fee lookup depends on this line running before the FirstRow below.
        LoadOnce("tblSiteSetUpFee", Function() Sys.DB.GetSiteSetUpFeeItems())
        Dim r As DataRow = FirstRow("tblSiteSetUpFee", SiteFilter() & " AND SetUpTypeID=" & CInt(SetUpFeeType))
        If r Is Nothing Then Return Nothing
        ' The fee row only names an ItemID. The item is then resolved as this site's offering, so
        ' a fee item that the site no longer offers gives Nothing, and IsSetUpFeeRequired then
        ' reports False.
        Return GetAvailableItem(CStr(r("ItemID")))
    End Function

    Public Function IsSetUpFeeRequired(ByVal SetUpFeeType As OTIISSetUpFeeType) As Boolean
        Return GetSetUpFeeItem(SetUpFeeType) IsNot Nothing
    End Function

#End Region

#Region "Clients"

    Private Function ClientRows() As DataRow()
        ' Only clients whose home site is this one and who are not terminated, with ClientCode as
        ' the sort. The count and index getters below work on this list; GetAllClientList does
        ' not.
        Return Rows("tblClient", "DefaultSite=" & Q(SiteID) & " AND Terminated=False", "ClientCode")
    End Function

    Public ReadOnly Property ClientCount() As Integer
        Get
            Return ClientRows().Length
        End Get
    End Property

    Public Function GetClient(ByVal Index As Integer) As Client
        Return New Client(ClientRows()(Index))
    End Function

    Public Function GetClient(ByVal ClientID As String) As Client
        ' Looks the client up by ID alone, without checking that the client belongs to this site.
        Return Client.Find(ClientID)
    End Function

    Public Function GetClientByCode(ByVal ClientCode As String) As Client
        Dim f As String = "ClientCode=" & Q(ClientCode) & " AND DefaultSite=" & Q(SiteID)
        Dim r As DataRow = FirstRow("tblClient", f)
        ' a client of another site (a travelling client) is read with that site's clients when first asked for
        If r Is Nothing AndAlso Sys.CurrentSite IsNot Nothing AndAlso SiteID <> Sys.CurrentSite.SiteID Then
            ' Reloads this site's client data with the early timestamp as the cutoff, merging it
            ' into the loaded tables (True), then retries the same filter once. A code that is
            ' still unknown leads to another database load on every later call.
            Sys.LoadTables(Sys.DB.GetOTIISClientDataSet(SiteID, "1900-01-01 00:00:00.000"), True)
            r = FirstRow("tblClient", f)
        End If
        If r Is Nothing Then Return Nothing
        Return New Client(r)
    End Function

    Public Function IsClientExisting(ByVal ClientCode As String) As Boolean
        ' OrElse stops at the local lookup when that lookup finds the client. The database is
        ' asked only when the code is not found in memory, including after GetClientByCode's
        ' reload.
        Return GetClientByCode(ClientCode) IsNot Nothing OrElse Sys.DB.IsClientExisting(ClientCode, SiteID)
    End Function

    ''' <summary>A new client of the site with the code, added to the DataSet by AddClient.</summary>
    Public Function GetNewClientObject(ByVal ClientCode As String) As Client
        ' The row stays detached from tblClient until AddClient, so an abandoned new client never
        ' reaches the table. The fields below fill every flag and amount with a default.
        Dim r As DataRow = NewRow("tblClient")
        ' For example, code "ABC" at site "S01" gives ClientID "ABCS01".
        r("ClientID") = ClientCode & SiteID ' unique: codes are unique in a site; fits the 18-character ClientID columns
        r("ClientCode") = ClientCode
        r("CompanyName") = String.Empty
        r("DefaultSite") = SiteID
        r("DefaultLanguage") = Country.Language
        r("ClientType") = CInt(OTIISClientType.Normal)
        r("Suspend") = False
        r("Terminated") = False
        r("ExcludeInterest") = False
        r("LoyaltyCredit") = 0D
        r("AffinityRate") = 0
        r("AcceptMarkUp") = False
        r("DateCreated") = OTIISSystem.ServerTime
        r("Createdby") = Sys.Username
        OTIISObject.Stamp(r)
        Return New Client(r)
    End Function

    Public Sub AddClient(ByVal Client As Client)
        ' Only a detached row is added. Calling AddClient again, or with a client already in the
        ' table, does nothing.
        If Client._Row.RowState = DataRowState.Detached Then AddRow(Client._Row)
    End Sub

    Public Function GetAllClientList(ByVal Criteria As String) As DataView
        ' Unlike ClientRows, this filter does not exclude terminated clients.
        Return View("tblClient", AndFilter("DefaultSite=" & Q(SiteID), Criteria), "ClientCode") ' Criteria: the caller's filter expression
    End Function

    ''' <summary>Clients of other sites travelling to this one.</summary>
    Public Function GetAllTravellingClients(Optional ByVal Criteria As String = "") As DataView
        Dim ids As New List(Of String)
        ' Collects the quoted IDs of clients listed as travelling to this site. An empty list
        ' falls back to "1=0" for the same reason as in GetAllAvailableVirtualOffice.
        For Each r As DataRow In Rows("tblClientOnTravel", SiteFilter())
            ids.Add(Q(r("ClientID")))
        Next
        If ids.Count = 0 Then Return View("tblClient", "1=0")
        Return View("tblClient", AndFilter("ClientID IN (" & String.Join(",", ids.ToArray()) & ")", Criteria), "ClientCode")
    End Function

    ''' <summary>The site's clients together with its archived (terminated) ones read from the database.</summary>
    Public Function GetArchivedClientList() As ArchiveClientView
        ' Starts from the database's list of archived clients for the site, then copies in each
        ' active local client whose ClientID is not already there. A client present in both
        ' therefore appears once.
        Dim t As DataTable = Sys.DB.GetArchivedClients(SiteID).Tables(0)
        t.TableName = "tblArchiveClientView" ' the name frmSelectArchivedClient's grid style maps
        For Each r As DataRow In ClientRows()
            If t.Select("ClientID=" & Q(r("ClientID"))).Length = 0 Then t.ImportRow(r)
        Next
        ' After AcceptChanges every row of the detached table, imported or read, is Unchanged, so
        ' the view shows no pending edits.
        t.AcceptChanges()
        Return New ArchiveClientView(t)
    End Function

    ''' <summary>Drops the local changes of the prospect that was being turned into the client.</summary>
    Public Sub RejectChangesOnProspect(ByVal ClientID As String)
        For Each t As String In New String() {"tblClient", "tblVirtualOfficeClientCreation"}
            ' Only rows of that client that were added or modified are touched. RejectChanges on
            ' an added row removes it from the table, and on a modified row it restores the
            ' original values. Select returns an array, so rows can leave the table while the loop
            ' runs.
            For Each r As DataRow In Tbl(t).Select("ClientID=" & Q(ClientID), "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
                r.RejectChanges()
            Next
        Next
    End Sub

#End Region



#Region "Team and users"

    Public Function GetAllAllocatedUsers() As ArrayList
        Dim l As New ArrayList
        For Each r As DataRow In Rows("tblUserOnSite", SiteFilter())
            ' Usernames that Sys.GetUser cannot resolve are skipped, so the list can be shorter
            ' than the number of allocation rows.
            Dim u As User = Sys.GetUser(CStr(r("Username")))
            If u IsNot Nothing Then l.Add(u)
        Next
        Return l
    End Function

    Public Function GetObretroTeam(ByVal Username As String) As ObretroTeam
        Dim r As DataRow = FirstRow("tblObretroTeam", SiteFilter() & " AND Username=" & Q(Username))
        If r Is Nothing Then Return Nothing
        Return New ObretroTeam(r)
    End Function

    Public Function GetAllObretroTeam() As DataView
        Return View("tblObretroTeam", SiteFilter(), "Username")
    End Function

    Public Function GetAllObretroTeam(ByVal GroupID As Integer) As DataView
        ' GroupID is an Integer and is appended without quotes.
        Return View("tblObretroTeam", SiteFilter() & " AND GroupID=" & GroupID, "Username")
    End Function

    Public Sub AddObretroTeam(ByVal User As User, ByVal Email As String, ByVal Extension As String)
        Dim r As DataRow = NewRow("tblObretroTeam")
        r("SiteID") = SiteID
        r("Username") = User.Username
        r("Firstname") = User.Firstname
        r("Lastname") = User.Lastname
        r("AltFirstname") = User.AltFirstname
        r("AltLastname") = User.AltLastName
        r("Email") = Email
        r("Extension") = Extension
        ' GroupID is written only when the user belongs to a task-timer group. Otherwise the
        ' column keeps whatever NewRow gave it.
        If User.TaskTimerGroup IsNot Nothing Then r("GroupID") = User.TaskTimerGroup.GroupID
        AddRow(r)
    End Sub

    Public Sub RemoveObretroTeam(ByVal Team As ObretroTeam)
        Team._Row.Delete()
    End Sub

#End Region

End Class

