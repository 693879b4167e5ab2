' VLANs of a location, the VLANs in use and the Smart Office (internet) allocations
' (tblVLAN, tblActiveVLAN, tblVLANAllocation), and the wireless service accounts (tblWirelessUser).

Partial Public Class VLAN

    ''' <summary>
    ''' Wraps the loaded tblVLAN row that matches both the location and the VLAN number. Returns
    ''' Nothing when no such row is loaded, so callers such as ActiveVLAN.VLAN and SmartOffice.VLAN
    ''' can get Nothing back.
    ''' </summary>
    Friend Shared Function Find(ByVal LocationCode As String, ByVal VLANNo As String) As VLAN
        Dim r As DataRow = FirstRow("tblVLAN", "LocationCode=" & Q(LocationCode) & " AND VLAN=" & Q(VLANNo))
        If r Is Nothing Then Return Nothing
        Return New VLAN(r)
    End Function

    ''' <summary>
    ''' Used with VLAN to build Filter. It is also copied into the new tblActiveVLAN and
    ''' tblVLANAllocation rows by AddActiveVLAN and AddSmartOffice.
    ''' </summary>
    Friend ReadOnly Property LocationCode() As String
        Get
            Return GetStr("LocationCode")
        End Get
    End Property

    ''' <summary>
    ''' This location-plus-VLAN condition is shared by GetActiveVLAN, FindAllocation,
    ''' RemoveActiveVLAN, IsVLANActiveOnOtherSite and ActiveVLAN.Release. Both columns are matched
    ''' because a VLAN row is looked up by the pair, not by the number alone.
    ''' </summary>
    Friend Function Filter() As String
        Return "LocationCode=" & Q(LocationCode) & " AND VLAN=" & Q(VLAN)
    End Function

    ''' <summary>
    ''' Takes the first matching tblActiveVLAN row whatever its client or site. IsInUse and
    ''' AddSmartOffice decide from this single row.
    ''' </summary>
    Public Function GetActiveVLAN() As ActiveVLAN
        Dim r As DataRow = FirstRow("tblActiveVLAN", Filter())
        If r Is Nothing Then Return Nothing
        Return New ActiveVLAN(r)
    End Function

    ''' <summary>
    ''' Looks only at rows loaded in memory. IsVLANActiveOnOtherSite is the check that also asks the
    ''' database.
    ''' </summary>
    Public ReadOnly Property IsInUse() As Boolean
        Get
            Return GetActiveVLAN() IsNot Nothing
        End Get
    End Property

    ''' <summary>A Smart Office allocation of the VLAN that runs on StartDate or after it.</summary>
    Public Function GetVLANAllocation(ByVal StartDate As Date) As SmartOffice
        ' An allocation matches when it has no end date or ends on or after StartDate, both
        ' compared as dates only. For StartDate the 10th, one ending the 10th matches and one
        ' ending the 9th does not.
        Return FindAllocation("(Enddate IS NULL OR Enddate >= " & Q(StartDate.Date) & ")")
    End Function

    ''' <summary>A Smart Office allocation of the VLAN that overlaps StartDate..EndDate.</summary>
    Public Function GetVLANAllocation(ByVal StartDate As Date, ByVal EndDate As Date) As SmartOffice
        ' Overlap test with both bounds inclusive: the allocation starts no later than EndDate and
        ' ends no earlier than StartDate, and an open end counts as never ending. For a query of
        ' the 1st to the 31st, an allocation from the 15th with no end matches; one starting on
        ' the 1st of the next month does not.
        Return FindAllocation("StartDate <= " & Q(EndDate.Date) & " AND (Enddate IS NULL OR Enddate >= " & Q(StartDate.Date) & ")")
    End Function

    Private Function FindAllocation(ByVal Period As String) As SmartOffice
        ' Terminated allocations are excluded whatever their dates. Only the first row FirstRow
        ' returns is wrapped.
        Dim r As DataRow = FirstRow("tblVLANAllocation", Filter() & " AND Terminated=False AND " & Period)
        If r Is Nothing Then Return Nothing
        Return New SmartOffice(r)
    End Function

    ''' <summary>The database holds the VLAN in use, but not for this site.</summary>
    Public Function IsVLANActiveOnOtherSite() As Boolean
        ' A loaded row for this site means the VLAN is used here, so the result is False without a
        ' database call. Otherwise the database decides.
        If FirstRow("tblActiveVLAN", Filter() & " AND SiteID=" & Q(Sys.CurrentSite.SiteID)) IsNot Nothing Then Return False
        Return Sys.DB.IsVLANActive(LocationCode, VLAN)
    End Function

    ''' <summary>Resets the VLAN: it is no longer in use.</summary>
    Public Sub RemoveActiveVLAN()
        ' Every in-use row of the VLAN is deleted, whichever client or site holds it.
        For Each r As DataRow In Rows("tblActiveVLAN", Filter())
            r.Delete()
        Next
        ' Clears the client code that AddActiveVLAN writes, so the VLAN row no longer names a
        ' holder.
        [Set]("AllocatedTo", Nothing)
    End Sub
End Class

Partial Public Class ActiveVLAN

    Public ReadOnly Property VLANNo() As String
        Get
            Return GetStr("VLAN")
        End Get
    End Property

    ''' <summary>
    ''' Resolves the VLAN again on each read. Returns Nothing when that tblVLAN row is not loaded.
    ''' </summary>
    Public ReadOnly Property VLAN() As VLAN
        Get
            Return VLAN.Find(GetStr("LocationCode"), VLANNo)
        End Get
    End Property

    ''' <summary>
    ''' Maps to NoOfConnection in tblActiveVLAN. This is the active VLAN's own standard count,
    ''' separate from the charged quantity SmartOffice.Qty keeps in tblVLANAllocation.
    ''' </summary>
    Public Property NoOfStandardConnection() As Integer
        Get
            Return [Get]("NoOfConnection")
        End Get
        Set(ByVal Value As Integer)
            [Set]("NoOfConnection", Value)
        End Set
    End Property

    Public Property NoOfVPNConnection() As Integer
        Get
            Return [Get]("VPNConnection")
        End Get
        Set(ByVal Value As Integer)
            [Set]("VPNConnection", Value)
        End Set
    End Property

    ''' <summary>Frees the VLAN; with EndAllocation the client's ongoing allocations of it end on ReleaseDate.</summary>
    Public Sub Release(ByVal ReleaseDate As Date, ByVal EndAllocation As Boolean)
        ' The VLAN property runs a lookup on each read, so it is read once here. The same object
        ' serves for the filter and for clearing AllocatedTo.
        Dim v As VLAN = VLAN
        If EndAllocation Then
            ' Selects this client's allocations on this VLAN that are not terminated and run past
            ' ReleaseDate, either with no end or ending strictly later. For a release on the 15th,
            ' an allocation ending the 30th is cut back to the 15th; one ending the 15th is left
            ' as it is.
            For Each r As DataRow In Rows("tblVLANAllocation", v.Filter() & " AND ClientID=" & Q(ClientID) & " AND Terminated=False AND (Enddate IS NULL OR Enddate > " & Q(ReleaseDate.Date) & ")")
                Dim a As New SmartOffice(r)
                ' The new end date and the credit both use the release day with its time dropped.
                a.EndDate = ReleaseDate.Date
                a.CreditBack(ReleaseDate.Date)
            Next
        End If
        ' The VLAN row is freed only when it is loaded. The active row itself is deleted in every
        ' case.
        If v IsNot Nothing Then v.Row("AllocatedTo") = DBNull.Value
        ' The row is deleted last because ClientID, read from it, was needed above to select the
        ' allocations.
        _Row.Delete()
    End Sub
End Class

''' <summary>A Smart Office (internet) allocation of a VLAN to a client (tblVLANAllocation).</summary>
Partial Public Class SmartOffice
    Inherits Allocation

    ''' <summary>
    ''' Constructor for the data set's typed row.
    ''' </summary>
    Public Sub New(ByVal Row As OTIISDataSet.tblVLANAllocationRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>
    ''' Constructor for untyped rows from queries, as in FindAllocation and ActiveVLAN.Release.
    ''' </summary>
    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property VLAN() As VLAN
        Get
            Return VLAN.Find(GetStr("LocationCode"), GetStr("VLAN"))
        End Get
    End Property

    ''' <summary>The VLAN in use by the allocation's client, Nothing when released.</summary>
    Public ReadOnly Property ActiveVLAN() As ActiveVLAN
        Get
            ' Unlike VLAN.GetActiveVLAN, this also requires the allocation's own client. A VLAN
            ' held by another client gives Nothing here.
            Dim r As DataRow = FirstRow("tblActiveVLAN", "LocationCode=" & Q([Get]("LocationCode")) & " AND VLAN=" & Q([Get]("VLAN")) & " AND ClientID=" & Q([Get]("ClientID")))
            If r Is Nothing Then Return Nothing
            Return New ActiveVLAN(r)
        End Get
    End Property

    ''' <summary>The number of connections charged (NoOfConnection).</summary>
    Public Property Qty() As Integer
        Get
            Return [Get]("NoOfConnection")
        End Get
        Set(ByVal Value As Integer)
            [Set]("NoOfConnection", Value)
        End Set
    End Property

    ''' <summary>
    ''' Never bills fewer than one connection: a Qty of 0 or below is billed as 1, and a Qty of 3 as
    ''' 3.
    ''' </summary>
    Friend Overrides ReadOnly Property BilledQty() As Integer
        Get
            Return Math.Max(Qty, 1)
        End Get
    End Property

    ''' <summary>Standard and VPN connections of the VLAN in use.</summary>
    Public ReadOnly Property TotalConnections() As Integer
        Get
            ' Each read of ActiveVLAN runs a fresh lookup. The result is zero when the client does
            ' not hold the VLAN.
            If ActiveVLAN Is Nothing Then Return 0
            Return ActiveVLAN.NoOfStandardConnection + ActiveVLAN.NoOfVPNConnection
        End Get
    End Property
End Class

''' <summary>The wireless service accounts of the site's clients, with the contacts' names.</summary>
Public Class WirelessUserView
    Inherits OTIISDataView

    ''' <summary>
    ''' Builds a copied table once and sorts it by client code, then user name. Later changes to
    ''' tblWirelessUser appear only in a newly built view.
    ''' </summary>
    Friend Sub New(ByVal SiteID As String)
        MyBase.New(MakeTable(SiteID), "", "ClientCode, Username")
    End Sub

    Private Shared Function MakeTable(ByVal SiteID As String) As DataTable
        Dim t As New DataTable("tblWirelessUserView")
        ' Text columns for display. ContactNo is kept as an integer so GetWirelessUser can find
        ' the source row again.
        For Each c As String In New String() {"ClientID", "ClientCode", "Username", "Firstname", "Lastname", "AltFirstname", "Altlastname", "ServiceTypeDesc"}
            t.Columns.Add(c, GetType(String))
        Next
        t.Columns.Add("ContactNo", GetType(Integer))
        For Each r As DataRow In Rows("tblWirelessUser")
            Dim u As New WirelessUser(r)
            ' Skips accounts with no client, a client with no default site, or a default site
            ' other than SiteID.
            If u.Client Is Nothing OrElse u.Client.DefaultSite Is Nothing OrElse u.Client.DefaultSite.SiteID <> SiteID Then Continue For
            t.Rows.Add(u.ClientID, u.ClientCode, u.Username, u.Firstname, u.Lastname, u.AltFirstname, u.AltLastname, u.ServiceTypeDesc, r("ContactNo"))
        Next
        ' Marks the copied rows unchanged so the view treats them as current data rather than
        ' pending additions.
        t.AcceptChanges()
        Return t
    End Function

    ''' <summary>Filters on Column (Username or ClientID) starting with the text; "ClientID" also matches client codes.</summary>
    Public WriteOnly Property SetRowFilter(ByVal Column As String) As String
        Set(ByVal Value As String)
            ' Doubling single quotes keeps the literal closed. Bracketing [, * and % makes them
            ' match as plain characters in the LIKE pattern instead of acting as wildcards; for
            ' example, "a*b" becomes "a[*]b".
            Dim v As String = Value.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
            ' A ClientID search also matches client codes, so one prefix finds a client by either
            ' value.
            If Column = "ClientID" Then
                RowFilter = "ClientID LIKE '" & v & "%' OR ClientCode LIKE '" & v & "%'"
            Else
                RowFilter = Column & " LIKE '" & v & "%'"
            End If
        End Set
    End Property

    ''' <summary>
    ''' Index follows the view's current sort and filter. The row is found again in tblWirelessUser
    ''' by client and contact number, so the returned object works on the real row, not the copy.
    ''' </summary>
    Public Function GetWirelessUser(ByVal Index As Integer) As WirelessUser
        Dim r As DataRowView = Me(Index)
        Return New WirelessUser(FirstRow("tblWirelessUser", "ClientID=" & Q(r("ClientID")) & " AND ContactNo=" & r("ContactNo")))
    End Function
End Class

Partial Public Class WirelessUser

    ''' <summary>
    ''' Looked up on each read. The name properties below read and write through it.
    ''' </summary>
    Private ReadOnly Property Contact() As Contact
        Get
            Return FindContact([Get]("ClientID"), [Get]("ContactNo"))
        End Get
    End Property

    Friend ReadOnly Property ClientID() As String
        Get
            Return GetStr("ClientID")
        End Get
    End Property

    Friend ReadOnly Property Client() As Client
        Get
            Return Client.Find(ClientID)
        End Get
    End Property

    Public ReadOnly Property ClientCode() As String
        Get
            ' An unknown client gives an empty code, so MakeTable skips such accounts before
            ' reaching here.
            If Client Is Nothing Then Return String.Empty
            Return Client.ClientCode
        End Get
    End Property

    ''' <summary>The contact's personal credential (user name) of the service.</summary>
    Public ReadOnly Property Username() As String
        Get
            ' The user name comes from tblClientCredential, matched by the same client and
            ' contact. It is empty when no credential row is loaded.
            Dim r As DataRow = FirstRow("tblClientCredential", "ClientID=" & Q([Get]("ClientID")) & " AND ContactNo=" & Q([Get]("ContactNo")))
            If r Is Nothing Then Return String.Empty
            Return CStr(r("Username"))
        End Get
    End Property

    ''' <summary>The item type of the service (tblItemType).</summary>
    Public ReadOnly Property ServiceTypeDesc() As String
        Get
            ' Empty when the service's item type is not loaded.
            Dim r As DataRow = FirstRow("tblItemType", "ItemType=" & Q([Get]("ServiceType")))
            If r Is Nothing Then Return String.Empty
            Return CStr(r("Description"))
        End Get
    End Property

    Public Property Firstname() As String
        Get
            Return Contact.Firstname
        End Get
        Set(ByVal Value As String)
            ' The name is stored on the contact. After changing it, the wireless user's own row is
            ' passed to Stamp as well.
            Contact.Firstname = Value
            Stamp(_Row)
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return Contact.Lastname
        End Get
        Set(ByVal Value As String)
            Contact.Lastname = Value
            Stamp(_Row)
        End Set
    End Property

    Public Property AltFirstname() As String
        Get
            ' Maps to AltFirstName on the contact; AltLastname below does the same with
            ' AltLastName.
            Return Contact.AltFirstName
        End Get
        Set(ByVal Value As String)
            Contact.AltFirstName = Value
            Stamp(_Row)
        End Set
    End Property

    Public Property AltLastname() As String
        Get
            Return Contact.AltLastName
        End Get
        Set(ByVal Value As String)
            Contact.AltLastName = Value
            Stamp(_Row)
        End Set
    End Property
End Class

Partial Public Class Site

    ''' <summary>
    ''' Records that the client uses the VLAN at this site, with its standard and VPN counts,
    ''' creator and server time. There is no check for an existing active row; AddSmartOffice checks
    ''' GetActiveVLAN before calling.
    ''' </summary>
    Public Sub AddActiveVLAN(ByVal VLAN As VLAN, ByVal Client As Client, ByVal NoOfStandardConnection As Integer, ByVal NoOfVPNConnection As Integer)
        Dim r As DataRow = NewRow("tblActiveVLAN")
        r("VLAN") = VLAN.VLAN
        r("LocationCode") = VLAN.LocationCode
        r("SiteID") = SiteID
        r("ClientID") = Client.ClientID
        r("Createdby") = Sys.Username
        r("DateCreated") = OTIISServerTime
        r("NoOfConnection") = NoOfStandardConnection
        r("VPNConnection") = NoOfVPNConnection
        AddRow(r)
        ' AllocatedTo holds the client code. RemoveActiveVLAN and ActiveVLAN.Release clear it
        ' again.
        VLAN.Row("AllocatedTo") = Client.ClientCode
    End Sub

    ''' <summary>The Smart Office allocations of the site; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllSmarOfficeConnection(ByVal ShowTerminated As Boolean) As DataView
        ' Ended allocations are fetched from the database and merged into the loaded table first,
        ' so the view can show them. The filter then drops its Terminated=False condition.
        If ShowTerminated Then MergeRows(Sys.DB.GetPastVLANAllocationsBySite(SiteID))
        Return View("tblVLANAllocation", AndFilter(SiteFilter(), IIf(ShowTerminated, "", "Terminated=False")), "VLAN, StartDate")
    End Function

    Public Function GetAllWilressUserAccount() As WirelessUserView
        Return New WirelessUserView(SiteID)
    End Function
End Class

Partial Public Class Location

    ''' <summary>The VLANs of the location (read from the database when none is loaded).</summary>
    Public Function GetAllVLANs() As DataView
        ' Reads from the database only when no VLAN of the location is loaded yet. Once any row
        ' exists, later calls use memory, so VLANs added in the database appear only after
        ' LoadVLANList.
        If Rows("tblVLAN", "LocationCode=" & Q(LocationCode)).Length = 0 Then LoadVLANList()
        Return View("tblVLAN", "LocationCode=" & Q(LocationCode), "VLAN")
    End Function

    ''' <summary>Imports the location's VLAN list from the database (new VLANs join the loaded ones).</summary>
    Public Sub LoadVLANList()
        MergeRows(Sys.DB.GetAllVLANs(LocationCode))
    End Sub
End Class

Partial Public Class Client

    ''' <summary>
    ''' Returns the client's non-terminated allocations ordered by StartDate. Extra narrows them
    ''' further, such as to ongoing ones.
    ''' </summary>
    Private Function SmartOfficeRows(Optional ByVal Extra As String = "") As DataRow()
        Return Rows("tblVLANAllocation", AndFilter(Filter(), "Terminated=False", Extra), "StartDate")
    End Function

    ''' <summary>
    ''' This count includes allocations that have ended but were never marked terminated.
    ''' </summary>
    Public ReadOnly Property SmartOfficeAllocationCount() As Integer
        Get
            Return SmartOfficeRows().Length
        End Get
    End Property

    Public ReadOnly Property HasOngoingSmartOfficeAllocation() As Boolean
        Get
            ' An allocation is ongoing when it has no end or ends on the server's date or later.
            ' One ending today still counts.
            Return SmartOfficeRows("(Enddate IS NULL OR Enddate >= " & Q(OTIISServerTime.Date) & ")").Length > 0
        End Get
    End Property

    Public ReadOnly Property ActiveVLANCount() As Integer
        Get
            ' Counts the active rows loaded for the client, on any site.
            Return Rows("tblActiveVLAN", Filter()).Length
        End Get
    End Property

    ''' <summary>The client's Smart Office allocations; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllSmarOfficeConnection(ByVal ShowTerminated As Boolean) As DataView
        If ShowTerminated Then MergeRows(Sys.DB.GetPastVLANAllocations(ClientID))
        Return View("tblVLANAllocation", AndFilter(Filter(), IIf(ShowTerminated, "", "Terminated=False")), "VLAN, StartDate")
    End Function

    ''' <summary>The VLAN the client uses (the one of its first allocation).</summary>
    Public Function GetPrimaryVLAN() As String
        ' Active VLANs come first, taking the oldest by DateCreated. Otherwise the
        ' earliest-starting non-terminated allocation is used, and the result is empty when there
        ' is neither.
        Dim r As DataRow() = Rows("tblActiveVLAN", Filter(), "DateCreated")
        If r.Length > 0 Then Return CStr(r(0)("VLAN"))
        If SmartOfficeRows().Length > 0 Then Return CStr(SmartOfficeRows()(0)("VLAN"))
        Return String.Empty
    End Function

    Private Function ActiveVLANRow(ByVal VLANNo As String) As DataRow
        Return FirstRow("tblActiveVLAN", Filter() & " AND VLAN=" & Q(VLANNo))
    End Function

    Public Function GetNoOfConnectionOnVLAN(ByVal VLANNo As String) As Integer
        ' Returns 0 when the client does not hold the VLAN.
        If ActiveVLANRow(VLANNo) Is Nothing Then Return 0
        Return New ActiveVLAN(ActiveVLANRow(VLANNo)).NoOfStandardConnection
    End Function

    Public Function GetNoOfVPNConnectionOnVLAN(ByVal VLANNo As String) As Integer
        If ActiveVLANRow(VLANNo) Is Nothing Then Return 0
        Return New ActiveVLAN(ActiveVLANRow(VLANNo)).NoOfVPNConnection
    End Function

    Public Function AddSmartOfficeConnection(ByVal VLAN As VLAN, ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal NoOfConnection As Integer, ByVal VPNConnection As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As SmartOffice
        ' Passes Nothing as the end date for an open-ended allocation. AddSmartOffice takes
        ' EndDate As Object so both overloads can share it.
        Return AddSmartOffice(VLAN, Item, StartDate, Nothing, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note, AcceptMarkUp)
    End Function

    Public Function AddSmartOfficeConnection(ByVal VLAN As VLAN, ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal NoOfConnection As Integer, ByVal VPNConnection As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As SmartOffice
        Return AddSmartOffice(VLAN, Item, StartDate, EndDate, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note, AcceptMarkUp)
    End Function

    ''' <summary>The allocation of the first month (StartDate to a day before the same day next month), charged pro rata.</summary>
    Public Function AddSmartOfficeForFirstMonth(ByVal VLAN As VLAN, ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal NoOfConnection As Integer, ByVal VPNConnection As Integer, ByVal Note As String) As SmartOffice
        ' The end is one day before the same day next month: 15 Jan gives 14 Feb. AddMonths clamps
        ' to the month's last day, so 31 Jan gives 28 Feb (29 in a leap year), minus a day gives
        ' 27 Feb (28 in a leap year). Mark-up is always off here.
        Dim s As SmartOffice = AddSmartOffice(VLAN, Item, StartDate, StartDate.AddMonths(1).AddDays(-1), Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note, False)
        s.FirstMonthProrata = True
        Return s
    End Function

    ''' <summary>Adds the allocation and puts the VLAN in use by the client with the connection counts.</summary>
    Private Function AddSmartOffice(ByVal VLAN As VLAN, ByVal Item As AvailableItem, ByVal StartDate As Date, ByVal EndDate As Object, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Qty As Integer, ByVal NoOfConnection As Integer, ByVal VPNConnection As Integer, ByVal Note As String, ByVal AcceptMarkUp As Boolean) As SmartOffice
        ' NewAllocationRow fills the common columns; the VLAN-specific ones follow.
        Dim r As DataRow = Allocation.NewAllocationRow("tblVLANAllocation", Me, Item, StartDate, EndDate, Price, ListPrice, Note)
        r("VLAN") = VLAN.VLAN
        r("LocationCode") = VLAN.LocationCode
        ' Qty is the charged count, read back by SmartOffice.Qty. The NoOfConnection parameter
        ' goes only to the active VLAN.
        r("NoOfConnection") = Qty
        r("AcceptMarkup") = AcceptMarkUp
        r("ConnectionType") = 0
        r("ChargeType") = CInt(Sys.CurrentSite.Location.DefaultChargeType) ' the location's internet billing
        AddRow(r)
        ' Three cases. A VLAN not in use gets a new active row at the current site; one held by
        ' this client has its counts overwritten, not added to; one held by another client keeps
        ' its active row unchanged while the allocation is still added.
        Dim a As ActiveVLAN = VLAN.GetActiveVLAN()
        If a Is Nothing Then
            Sys.CurrentSite.AddActiveVLAN(VLAN, Me, NoOfConnection, VPNConnection)
        ElseIf a.ClientID = ClientID Then
            a.NoOfStandardConnection = NoOfConnection
            a.NoOfVPNConnection = VPNConnection
        End If
        Return New SmartOffice(r)
    End Function
End Class
