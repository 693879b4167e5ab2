' Phone extensions of a location, their allocations to contacts and the extensions in use
' (tblExtension, tblExtensionAllocation, tblActiveExtension, tblExtensionPool, tblExtensionDivert).

Partial Public Class Extension

    ''' <summary>
    ''' Searches only the loaded tblExtension rows; Nothing when the extension is not loaded.
    ''' </summary>
    Friend Shared Function Find(ByVal LocationCode As String, ByVal ExtensionNo As String) As Extension
        Dim r As DataRow = FirstRow("tblExtension", "LocationCode=" & Q(LocationCode) & " AND ExtensionNo=" & Q(ExtensionNo))
        If r Is Nothing Then Return Nothing
        Return New Extension(r)
    End Function

    Friend ReadOnly Property LocationCode() As String
        Get
            Return GetStr("LocationCode")
        End Get
    End Property

    ''' <summary>
    ''' Matches the LocationCode/ExtensionNo columns of tblActiveExtension, tblExtensionPool and
    ''' tblCBSTeamAllocation. tblExtensionAllocation names its column Extension, so FindAllocation
    ''' builds its own filter.
    ''' </summary>
    Friend Function Filter() As String
        Return "LocationCode=" & Q(LocationCode) & " AND ExtensionNo=" & Q(ExtensionNo)
    End Function

    Public ReadOnly Property Location() As Location
        Get
            Return OTIISSystem.GetLocationByCode(LocationCode)
        End Get
    End Property

    ''' <summary>The number in front of the extension to dial it from outside.</summary>
    Public ReadOnly Property FulLPrefix() As String
        Get
            ' An extension's own prefix wins. Otherwise the location's country, area and default
            ' prefixes are joined. A Nothing Location throws.
            If GetStr("ExtensionPrefix").Length > 0 Then Return GetStr("ExtensionPrefix")
            Return Location.CountryPrefix & Location.AreaPrefix & Location.DefautlPrefix
        End Get
    End Property

    ''' <summary>
    ''' Re-queried on each call; nothing is cached, so the callers below see the current loaded
    ''' state.
    ''' </summary>
    Private Function ActiveRow() As DataRow
        Return FirstRow("tblActiveExtension", Filter())
    End Function

    ''' <summary>In use by a client's contact.</summary>
    Public ReadOnly Property IsInUse() As Boolean
        Get
            Dim r As DataRow = ActiveRow()
            ' A row without a ClientID, such as a hold for an online sales prospect, counts as not
            ' in use.
            Return r IsNot Nothing AndAlso Not r.IsNull("ClientID")
        End Get
    End Property

    ''' <summary>The contact that holds the extension, Nothing when it is free.</summary>
    Public ReadOnly Property Contact() As Contact
        Get
            If Not IsInUse Then Return Nothing
            ' IsInUse has already shown that the active row exists and has a client.
            Return FindContact(ActiveRow()("ClientID"), ActiveRow()("ContactNo"))
        End Get
    End Property

    ''' <summary>The online sales prospect the extension is held for (0: none).</summary>
    Public ReadOnly Property VOProspectID() As Integer
        Get
            Dim r As DataRow = ActiveRow()
            If r Is Nothing OrElse r.IsNull("VOProspectID") Then Return 0
            Return r("VOProspectID")
        End Get
    End Property

    ''' <summary>Held for an online sales prospect that is not a client yet.</summary>
    Public ReadOnly Property IsReservedForProspect() As Boolean
        Get
            ' A prospect hold is an active row with a VOProspectID above 0 and no client yet.
            Return VOProspectID > 0 AndAlso Not IsInUse
        End Get
    End Property

    ''' <summary>Reserved for online sales (tblExtensionPool).</summary>
    Public ReadOnly Property IsInPool() As Boolean
        Get
            Return FirstRow("tblExtensionPool", Filter()) IsNot Nothing
        End Get
    End Property

    Public Property ExtensionPool() As Boolean
        Get
            Return IsInPool
        End Get
        Set(ByVal Value As Boolean)
            ' Adds a pool row only when none exists and deletes one only when it exists, so
            ' setting the same value twice changes nothing.
            Dim r As DataRow = FirstRow("tblExtensionPool", Filter())
            If Value AndAlso r Is Nothing Then
                r = NewRow("tblExtensionPool")
                r("ExtensionNo") = ExtensionNo
                r("LocationCode") = LocationCode
                AddRow(r)
            ElseIf Not Value AndAlso r IsNot Nothing Then
                r.Delete()
            End If
        End Set
    End Property

    ''' <summary>No one holds the extension in the database.</summary>
    Public Function IsAvailableOnServer() As Boolean
        ' Asks the database, not the loaded tables.
        Return Sys.DB.IsExtensionAvailable(ExtensionNo, LocationCode)
    End Function

    ''' <summary>Allocated to a team of the site (tblCBSTeamAllocation), ongoing.</summary>
    Public ReadOnly Property IsUsedForCBS() As Boolean
        Get
            ' Ongoing means no end date, or an end date of today or later by server date.
            Return FirstRow("tblCBSTeamAllocation", Filter() & " AND (EndDate IS NULL OR EndDate >= " & Q(OTIISServerTime.Date) & ")") IsNot Nothing
        End Get
    End Property

    ''' <summary>An allocation of the extension that runs on StartDate or after it.</summary>
    Public Function GetExtensionAllocation(ByVal StartDate As Date) As ExtensionAllocation
        ' Any non-terminated allocation that has not ended before StartDate; when there are
        ' several, FirstRow picks which one is returned.
        Return FindAllocation("(Enddate IS NULL OR Enddate >= " & Q(StartDate.Date) & ")")
    End Function

    ''' <summary>An allocation of the extension that overlaps StartDate..EndDate.</summary>
    Public Function GetExtensionAllocation(ByVal StartDate As Date, ByVal EndDate As Date) As ExtensionAllocation
        ' Overlap test: the allocation starts on or before EndDate and is open or ends on or after
        ' StartDate. An allocation of days 5–20 overlaps a query of days 15–25; one ending on day
        ' 14 does not.
        Return FindAllocation("StartDate <= " & Q(EndDate.Date) & " AND (Enddate IS NULL OR Enddate >= " & Q(StartDate.Date) & ")")
    End Function

    Private Function FindAllocation(ByVal Period As String) As ExtensionAllocation
        Dim r As DataRow = FirstRow("tblExtensionAllocation", "LocationCode=" & Q(LocationCode) & " AND Extension=" & Q(ExtensionNo) & " AND Terminated=False AND " & Period)
        If r Is Nothing Then Return Nothing
        Return New ExtensionAllocation(r)
    End Function

    ''' <summary>Puts the extension in use by the contact (tblActiveExtension).</summary>
    Public Function AllocateActiveExtension(ByVal Contact As Contact) As ActiveExtension
        ' An existing active row, such as a prospect hold, is reused and only its client fields
        ' are overwritten, so its VOProspectID stays. Creator and creation time are set only on a
        ' new row.
        Dim r As DataRow = ActiveRow()
        If r Is Nothing Then
            r = NewRow("tblActiveExtension")
            r("ExtensionNo") = ExtensionNo
            r("LocationCode") = LocationCode
            r("Createdby") = Sys.Username
            r("DateCreated") = OTIISServerTime
            AddRow(r)
        End If
        r("ClientID") = Contact.Client.ClientID
        r("ContactNo") = Contact.ContactNo
        r("SiteID") = Sys.CurrentSite.SiteID
        ' The client code is also written to the extension row; ActiveExtension.Release clears it
        ' again.
        [Set]("AllocatedTo", Contact.Client.ClientCode)
        Return New ActiveExtension(r)
    End Function

    ''' <summary>An ongoing allocation of the extension to the contact from StartDate.</summary>
    Public Function AllocateExtension(ByVal Item As AvailableItem, ByVal Contact As Contact, ByVal StartDate As Date, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Note As String, ByVal AcceptMarkUp As Boolean, ByVal IsObretroConnect As Boolean, ByVal IsFax As Boolean) As ExtensionAllocation
        ' Passing Nothing as EndDate leaves the allocation open-ended, so it counts as current.
        Return Allocate(Item, Contact, StartDate, Nothing, Price, ListPrice, Note, AcceptMarkUp, IsObretroConnect, IsFax)
    End Function

    Friend Function Allocate(ByVal Item As AvailableItem, ByVal Contact As Contact, ByVal StartDate As Date, ByVal EndDate As Object, ByVal Price As Decimal, ByVal ListPrice As Decimal, ByVal Note As String, ByVal AcceptMarkUp As Boolean, ByVal IsObretroConnect As Boolean, ByVal IsFax As Boolean) As ExtensionAllocation
        ' NewAllocationRow fills the columns shared by all allocations, including a LastDateBilled
        ' one day before StartDate, meaning nothing is billed yet.
        Dim r As DataRow = Allocation.NewAllocationRow("tblExtensionAllocation", Contact.Client, Item, StartDate, EndDate, Price, ListPrice, Note)
        r("Extension") = ExtensionNo
        r("LocationCode") = LocationCode
        r("ContactNo") = Contact.ContactNo
        ' The intercept flag is copied from the extension at this moment; a later change to the
        ' extension does not reach the allocation.
        r("IsIntercept") = IsInterceptNo
        r("AcceptMarkup") = AcceptMarkUp
        r("IsObretroConnect") = IsObretroConnect
        r("IsFax") = IsFax
        AddRow(r)
        ' After this line the active row exists, so a below is not Nothing.
        If Not IsInUse Then AllocateActiveExtension(Contact)
        Dim a As DataRow = ActiveRow()
        ' Only the first allocation's ExtensionRefNo is kept on the active row. AddExtensionDivert
        ' copies it onto each divert.
        If a.IsNull("ExtensionRefNo") Then a("ExtensionRefNo") = r("ExtensionRefNo")
        Return New ExtensionAllocation(r)
    End Function

    ''' <summary>Gives the extension held for an online sales prospect to the contact (the hold keeps its VOProspectID, as IsExtensionActivated reads).</summary>
    Public Sub ReleaseProspect(ByVal Contact As Contact)
        Dim r As DataRow = ActiveRow()
        ' Only a hold with no client is handed over. An extension already used by a client, or one
        ' with no active row, is left as it is.
        If r IsNot Nothing AndAlso r.IsNull("ClientID") Then AllocateActiveExtension(Contact)
    End Sub
End Class

Partial Public Class ActiveExtension

    Private ReadOnly Property LocationCode() As String
        Get
            Return GetStr("LocationCode")
        End Get
    End Property

    Public ReadOnly Property Extension() As Extension
        Get
            ' Looks the extension up in the loaded tblExtension rows, keyed by this active row's
            ' location and number.
            Return Extension.Find(LocationCode, ExtensionNo)
        End Get
    End Property

    Public ReadOnly Property Contact() As Contact
        Get
            Return FindContact([Get]("ClientID"), [Get]("ContactNo"))
        End Get
    End Property

    Private Function AllocationRows(ByVal Day As Date) As DataRow()
        ' Non-terminated allocations of this extension that have not ended before Day. Release
        ' passes the day after ReleaseDate, so allocations already ending on ReleaseDate are left
        ' alone.
        Return Rows("tblExtensionAllocation", "LocationCode=" & Q(LocationCode) & " AND Extension=" & Q(ExtensionNo) & " AND Terminated=False AND (Enddate IS NULL OR Enddate >= " & Q(Day.Date) & ")")
    End Function

    ''' <summary>A client's allocation of the extension runs today or later.</summary>
    Public ReadOnly Property HasOngoingAllocation() As Boolean
        Get
            Return AllocationRows(OTIISServerTime).Length > 0
        End Get
    End Property

    Private Function TeamRows(ByVal Extra As String) As DataRow()
        Return Rows("tblCBSTeamAllocation", AndFilter("LocationCode=" & Q(LocationCode) & " AND ExtensionNo=" & Q(ExtensionNo), Extra))
    End Function

    ''' <summary>Held for a team of the site rather than a client.</summary>
    Public ReadOnly Property UsedByCBSTeam() As Boolean
        Get
            ' Any team allocation row counts, ended ones included, but only while no client holds
            ' the extension.
            Return _Row.IsNull("ClientID") AndAlso TeamRows("").Length > 0
        End Get
    End Property

    Public ReadOnly Property HasOngoingTeamAllocation() As Boolean
        Get
            Return TeamRows("EndDate IS NULL OR EndDate >= " & Q(OTIISServerTime.Date)).Length > 0
        End Get
    End Property

    ''' <summary>Frees the extension; with EndAllocation the ongoing allocations of it end on ReleaseDate.</summary>
    Public Sub Release(ByVal ReleaseDate As Date, ByVal EndAllocation As Boolean)
        If EndAllocation Then
            ' Released on day 10, an open allocation or one ending on day 11 or later gets EndDate
            ' day 10. CreditBack then credits days 11 to LastDateBilled if billing ran past.
            ' Terminated is not set here.
            For Each r As DataRow In AllocationRows(ReleaseDate.AddDays(1))
                Dim a As New ExtensionAllocation(r)
                a.EndDate = ReleaseDate.Date
                a.CreditBack(ReleaseDate.Date)
            Next
        End If
        ' Extension reads LocationCode and ExtensionNo from _Row, so it must be fetched before the
        ' Delete below; reading a deleted row's current values throws
        ' DeletedRowInaccessibleException.
        Dim e As Extension = Extension
        If e IsNot Nothing Then e.Row("AllocatedTo") = DBNull.Value
        _Row.Delete()
    End Sub

    ''' <summary>The numbers the extension's calls are diverted to, read from the database once.</summary>
    Public Function GetAllExtensionDivert() As DataView
        ' The database is read only when no divert of this extension is loaded. Once any is
        ' loaded, it is never read again, and merging keeps local edits.
        If Rows("tblExtensionDivert", DivertFilter()).Length = 0 Then MergeRows(Sys.DB.GetExtensionDivert(LocationCode, ExtensionNo))
        Return View("tblExtensionDivert", DivertFilter(), "DivertNumber")
    End Function

    Private Function DivertFilter() As String
        Return "LocationCode=" & Q(LocationCode) & " AND ExtensionNo=" & Q(ExtensionNo)
    End Function

    Public Function GetExtensionDivert(ByVal DivertNumber As String) As ExtensionDivert
        Dim r As DataRow = FirstRow("tblExtensionDivert", DivertFilter() & " AND DivertNumber=" & Q(DivertNumber))
        If r Is Nothing Then Return Nothing
        Return New ExtensionDivert(r)
    End Function

    Public Function AddExtensionDivert(ByVal DivertNumber As String) As ExtensionDivert
        Dim r As DataRow = NewRow("tblExtensionDivert")
        ' The active row's ExtensionRefNo, or 0 when it has none yet.
        r("ExtensionRefNo") = IIf(_Row.IsNull("ExtensionRefNo"), 0, _Row("ExtensionRefNo"))
        r("DivertNumber") = DivertNumber
        r("ExtensionNo") = ExtensionNo
        r("LocationCode") = LocationCode
        r("SiteID") = _Row("SiteID")
        r("ClientID") = _Row("ClientID")
        r("ContactNo") = _Row("ContactNo")
        r("Createdby") = Sys.Username
        r("DateCreated") = OTIISServerTime
        Stamp(r)
        ' AddRow returns the added row, which becomes the ExtensionDivert.
        Return New ExtensionDivert(AddRow(r))
    End Function
End Class

Partial Public Class ExtensionAllocation

    Public ReadOnly Property Extension() As Extension
        Get
            ' The allocation table keeps the number in its Extension column, not ExtensionNo.
            Return Extension.Find(GetStr("LocationCode"), GetStr("Extension"))
        End Get
    End Property

    Public ReadOnly Property Contact() As Contact
        Get
            Return FindContact([Get]("ClientID"), [Get]("ContactNo"))
        End Get
    End Property

    Public ReadOnly Property ItemDesc() As String
        Get
            If Item Is Nothing Then Return String.Empty
            Return Item.Description
        End Get
    End Property

    Public WriteOnly Property SetPhoneItem() As AvailableItem
        Set(ByVal Value As AvailableItem)
            ' Goes through Allocation.Item, which also copies ItemCode when the table has it and
            ' stamps the row.
            Item = Value
        End Set
    End Property
End Class

''' <summary>The extensions a client holds, each with a Selected mark to keep it after a termination.</summary>
Public Class ClientActiveExtensionView
    Inherits OTIISDataView

    Friend Sub New(ByVal Client As Client)
        ' The table is built once, when the view is made, and is not refreshed when the client's
        ' extensions change later. The view is sorted by ExtensionNo.
        MyBase.New(MakeTable(Client), "", "ExtensionNo")
    End Sub

    Private Shared Function MakeTable(ByVal Client As Client) As DataTable
        Dim t As New DataTable("tblClientActiveExtensionView")
        t.Columns.Add("ExtensionNo", GetType(String))
        t.Columns.Add("LocationCode", GetType(String))
        t.Columns.Add("StatusDesc", GetType(String))
        t.Columns.Add("Selected", GetType(Boolean))
        ' One row per extension the client holds: "Intercept No" when the extension row is
        ' flagged, else "In Use". Selected starts False.
        For Each r As DataRow In Rows("tblActiveExtension", Client.Filter())
            Dim e As Extension = Extension.Find(CStr(r("LocationCode")), CStr(r("ExtensionNo")))
            t.Rows.Add(r("ExtensionNo"), r("LocationCode"), IIf(e IsNot Nothing AndAlso e.IsInterceptNo, "Intercept No", "In Use"), False)
        Next
        ' The built rows are marked unchanged, so only later Selected edits count as changes.
        t.AcceptChanges()
        Return t
    End Function

    Public ReadOnly Property SelectedExtCount() As Integer
        Get
            ' Table.Select ignores the view's own filter and counts every marked row.
            Return Table.Select("Selected=True").Length
        End Get
    End Property

    ''' <summary>The selected extensions (Extension objects).</summary>
    Public Function GetSelectedExtensions() As ArrayList
        Dim l As New ArrayList
        For Each r As DataRow In Table.Select("Selected=True")
            ' Extension.Find may return Nothing when the extension row is not loaded, so the list
            ' can hold Nothing entries.
            l.Add(Extension.Find(CStr(r("LocationCode")), CStr(r("ExtensionNo"))))
        Next
        Return l
    End Function
End Class

Partial Public Class Site

    Public Function AllocateExtension(ByVal Item As AvailableItem, ByVal Contact As Contact, ByVal Extension As Extension, ByVal StartDate As Date, ByVal Price As Decimal, ByVal Note As String, ByVal AcceptMarkUp As Boolean, ByVal IsObretroConnect As Boolean, ByVal IsFax As Boolean) As ExtensionAllocation
        ' The list price is the item's current price, and the allocation is open-ended. A Nothing
        ' Item throws.
        Return Extension.Allocate(Item, Contact, StartDate, Nothing, Price, Item.CurrentPrice(), Note, AcceptMarkUp, IsObretroConnect, IsFax)
    End Function

    Public Function AllocateExtension(ByVal Item As AvailableItem, ByVal Contact As Contact, ByVal Extension As Extension, ByVal StartDate As Date, ByVal EndDate As Date, ByVal Price As Decimal, ByVal Note As String, ByVal AcceptMarkUp As Boolean, ByVal IsObretroConnect As Boolean, ByVal IsFax As Boolean) As ExtensionAllocation
        Return Extension.Allocate(Item, Contact, StartDate, EndDate, Price, Item.CurrentPrice(), Note, AcceptMarkUp, IsObretroConnect, IsFax)
    End Function

    ''' <summary>The allocation of the first month (StartDate to a day before the same day next month), charged pro rata.</summary>
    Public Function AllocateExtensionForFirstMonth(ByVal Item As AvailableItem, ByVal Contact As Contact, ByVal Extension As Extension, ByVal StartDate As Date, ByVal Price As Decimal, ByVal Note As String, ByVal IsObretroConnect As Boolean, ByVal IsFax As Boolean) As ExtensionAllocation
        ' The end is a month after StartDate less one day: a start on the 15th ends on the 14th of
        ' the next month. AddMonths clamps to the month's length, so a start on day 31 before a
        ' 30-day month ends on day 29. Markup is always off.
        Dim a As ExtensionAllocation = Extension.Allocate(Item, Contact, StartDate, StartDate.AddMonths(1).AddDays(-1), Price, Item.CurrentPrice(), Note, False, IsObretroConnect, IsFax)
        ' The flag's setter also stamps the row.
        a.FirstMonthProrata = True
        Return a
    End Function

    ''' <summary>The extension allocations of the site; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllExtensionAllocation(ByVal ShowTerminated As Boolean) As DataView
        ' Past rows are merged into the loaded table first. The Terminated filter is then dropped,
        ' so ended allocations show alongside current ones.
        If ShowTerminated Then MergeRows(Sys.DB.GetPastExtensionAllocationsBySite(SiteID))
        Return View("tblExtensionAllocation", AndFilter(SiteFilter(), IIf(ShowTerminated, "", "Terminated=False")), "Extension, StartDate")
    End Function

    Public Function GetAllExtensionAllocation(ByVal ClientID As String, ByVal ShowTerminated As Boolean) As DataView
        ' A ClientID that Client.Find does not resolve throws NullReferenceException.
        Return Client.Find(ClientID).GetAllExtensionAllocations(ShowTerminated)
    End Function
End Class

Partial Public Class Location

    Private Function ExtensionRows(Optional ByVal Extra As String = "") As DataRow()
        Return Rows("tblExtension", AndFilter("LocationCode=" & Q(LocationCode), Extra), "ExtensionNo")
    End Function

    Public Function GetExtension(ByVal ExtensionNo As String) As Extension
        Return Extension.Find(LocationCode, ExtensionNo)
    End Function

    ''' <summary>The extensions of the location, read from the database (local changes kept).</summary>
    Public Function GetAllExtensions() As DataView
        ' Each call reads from the database again; merging keeps local changes.
        MergeRows(Sys.DB.GetAllExtensions(LocationCode))
        Return View("tblExtension", "LocationCode=" & Q(LocationCode), "ExtensionNo")
    End Function

    Public ReadOnly Property ExtensionCount() As Integer
        Get
            ' Counts only loaded rows, so before GetAllExtensions has run the count can be lower
            ' than what the database holds.
            Return ExtensionRows().Length
        End Get
    End Property

    Public ReadOnly Property EnabledExtensionCount() As Integer
        Get
            Return ExtensionRows("Active=True").Length
        End Get
    End Property

    ''' <summary>Active extensions that are neither in use nor reserved for online sales.</summary>
    Public ReadOnly Property AvailableExtensionCount() As Integer
        Get
            Dim n As Integer = 0
            For Each r As DataRow In ExtensionRows("Active=True")
                Dim e As New Extension(r)
                ' Each check queries the loaded tables again for this extension, three lookups per
                ' active extension.
                If Not e.IsInUse AndAlso Not e.IsInPool AndAlso Not e.IsReservedForProspect Then n += 1
            Next
            Return n
        End Get
    End Property

    ''' <summary>Adds the extensions numbered FromNo to ToNo (as wide as FromNo) that the location lacks.</summary>
    Public Sub AddExtensionRange(ByVal FromNo As String, ByVal ToNo As String)
        ' The width comes from FromNo, so leading zeros stay: "0100" to "0103" gives "0100",
        ' "0101", "0102", "0103". Numbers the location already has are skipped. Text that is not a
        ' number makes CLng throw, and a ToNo below FromNo adds nothing.
        For n As Long = CLng(FromNo) To CLng(ToNo)
            Dim No As String = n.ToString(New String("0"c, FromNo.Length))
            If GetExtension(No) IsNot Nothing Then Continue For
            Dim r As DataRow = NewRow("tblExtension")
            r("ExtensionNo") = No
            r("LocationCode") = LocationCode
            r("Active") = True
            r("IsInterceptNo") = False
            AddRow(r)
        Next
    End Sub
End Class

Partial Public Class Client

    Private Function ExtensionAllocationRows(Optional ByVal Extra As String = "") As DataRow()
        ' The client's non-terminated allocation rows, narrowed further by Extra.
        Return Rows("tblExtensionAllocation", AndFilter(Filter(), "Terminated=False", Extra))
    End Function

    Public ReadOnly Property ExtensionAllocationCount() As Integer
        Get
            Return ExtensionAllocationRows().Length
        End Get
    End Property

    Public ReadOnly Property HasOngoingExtensionAllocation() As Boolean
        Get
            Return ExtensionAllocationRows("(Enddate IS NULL OR Enddate >= " & Q(OTIISServerTime.Date) & ")").Length > 0
        End Get
    End Property

    Friend Function GetAllExtensionAllocations(ByVal ShowTerminated As Boolean) As DataView
        If ShowTerminated Then
            ' Past allocations are read from the database once per contact of the client.
            For Each c As DataRow In Rows("tblContact", Filter())
                MergeRows(Sys.DB.GetPastExtensionAllocations(ClientID, CInt(c("ContactNo"))))
            Next
        End If
        Return View("tblExtensionAllocation", AndFilter(Filter(), IIf(ShowTerminated, "", "Terminated=False")), "Extension, StartDate")
    End Function

    Public ReadOnly Property ActiveExtensionCount() As Integer
        Get
            Return Rows("tblActiveExtension", Filter()).Length
        End Get
    End Property

    Public Function GetClientActiveExtensionView() As ClientActiveExtensionView
        Return New ClientActiveExtensionView(Me)
    End Function

    ''' <summary>Frees every extension the client holds; its allocations end on ReleaseDate.</summary>
    Public Sub ReleaseAllActiveExtensions(ByVal ReleaseDate As Date)
        ' Rows returns an array, so Release deleting each active row does not upset the loop.
        For Each r As DataRow In Rows("tblActiveExtension", Filter())
            Call New ActiveExtension(r).Release(ReleaseDate, True)
        Next
    End Sub
End Class

Partial Public Class Contact

    Friend Function ContactFilter() As String
        ' The filter on both key parts, used for the contact's extension allocation rows.
        Return "ClientID=" & Q([Get]("ClientID")) & " AND ContactNo=" & Q([Get]("ContactNo"))
    End Function

    ''' <summary>The contact's extension allocations; with ShowTerminated the ended ones are read from the database too.</summary>
    Public Function GetAllAllocatedExtensions(ByVal ShowTerminated As Boolean) As DataView
        ' Reads past allocations from the database before building the view; without
        ' ShowTerminated only non-terminated loaded rows are shown.
        If ShowTerminated Then MergeRows(Sys.DB.GetPastExtensionAllocations(GetStr("ClientID"), ContactNo))
        Return View("tblExtensionAllocation", AndFilter(ContactFilter(), IIf(ShowTerminated, "", "Terminated=False")), "Extension, StartDate")
    End Function
End Class
