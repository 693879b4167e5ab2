' Further allocation members: the site's extension, VLAN, booking and resource lists, and the views,
' PIN codes, wall ports, wireless users, team allocations, booking rules and items, D&T manual items
' and office pre-approvals.

Partial Public Class Site

#Region "Extensions and VLANs"

    ''' <summary>
    ''' Looks a VLAN up by location code rather than by site, so every site of the same location
    ''' sees the same VLAN rows; returns Nothing when the number is not listed for the location.
    ''' </summary>
    Public Function GetVLAN(ByVal VLANNo As String) As VLAN
        Dim r As DataRow = FirstRow("tblVLAN", "LocationCode=" & Q(Location.LocationCode) & " AND VLAN=" & Q(VLANNo))
        If r Is Nothing Then Return Nothing
        Return New VLAN(r)
    End Function

    Public Function GetAllVLANs() As DataView
        ' Lists every VLAN row of the location, held or free, sorted by the VLAN column.
        Return View("tblVLAN", "LocationCode=" & Q(Location.LocationCode), "VLAN")
    End Function

    ''' <summary>The VLANs of the location that no client holds.</summary>
    Public Function GetAllAvailableVLANs() As DataView
        ' Collects the VLAN numbers already given to a client, each passed through Q so that they
        ' can be joined into the IN list of the filter below.
        Dim used As New List(Of String)
        ' A tblActiveVLAN row whose ClientID is null is not counted as used, so its VLAN still
        ' shows among the available ones.
        For Each r As DataRow In Rows("tblActiveVLAN", "LocationCode=" & Q(Location.LocationCode) & " AND ClientID IS NOT NULL")
            used.Add(Q(r("VLAN")))
        Next
        ' The NOT IN part is built only when at least one VLAN is held, and an empty string goes
        ' to AndFilter otherwise. For example, with VLANs 10 and 12 held, the second part is NOT
        ' VLAN IN (10, 12), each number as Q formats it.
        Return View("tblVLAN", AndFilter("LocationCode=" & Q(Location.LocationCode), IIf(used.Count = 0, "", "NOT VLAN IN (" & String.Join(",", used.ToArray()) & ")")), "VLAN")
    End Function

    Public Function GetAllActiveVLANs() As DataView
        ' Lists the location's tblActiveVLAN rows whether or not a client holds them, unlike the
        ' available list above.
        Return View("tblActiveVLAN", "LocationCode=" & Q(Location.LocationCode), "VLAN")
    End Function

    Public Function GetAllActiveExtensions(Optional ByVal Criteria As String = "") As ActiveExtensionView
        ' The optional Criteria is matched against ClientID through LikeFilter, and the location
        ' condition is always kept; the view itself reads tblActiveExtension sorted by
        ' ExtensionNo.
        Return New ActiveExtensionView(AndFilter("LocationCode=" & Q(Location.LocationCode), LikeFilter(Criteria, "ClientID")))
    End Function

    Public Function GetAllActiveExtensionsByExtNo(ByVal ExtensionNo As String) As ActiveExtensionView
        ' Works like GetAllActiveExtensions, but the text is matched against ExtensionNo instead
        ' of ClientID.
        Return New ActiveExtensionView(AndFilter("LocationCode=" & Q(Location.LocationCode), LikeFilter(ExtensionNo, "ExtensionNo")))
    End Function

    ''' <summary>The database holds an ongoing allocation of the extension (of any site).</summary>
    Public Function IsExensionAllocated(ByVal ExtensionNo As String) As Boolean
        Return Sys.DB.IsExtensionAllocated(ExtensionNo, Location.LocationCode)
    End Function

    Public ReadOnly Property ExtensionPoolCount() As Integer
        Get
            ' Counts the pool rows already in memory for the whole location, not only for this
            ' site.
            Return Rows("tblExtensionPool", "LocationCode=" & Q(Location.LocationCode)).Length
        End Get
    End Property

    ''' <summary>The site's wall ports (tblWallPort, read from the database once).</summary>
    Public Function GetAllWallPorts() As WallPortView
        ' Wall ports are read lazily: the database rows are merged in only when no row of this
        ' site is in memory yet. A site that has no wall ports in the database therefore triggers
        ' the read on every call.
        If Rows("tblWallPort", SiteFilter()).Length = 0 Then MergeRows(Sys.DB.GetWallPortData(SiteID))
        Return New WallPortView(SiteFilter())
    End Function

    Public ReadOnly Property WallPortCount() As Integer
        Get
            ' Counts only the rows in memory, so before GetAllWallPorts has loaded them it can
            ' return zero even when the database holds ports.
            Return Rows("tblWallPort", SiteFilter()).Length
        End Get
    End Property

    Public Sub AddWallPort(ByVal WallPortNo As String, ByVal SuiteNo As String, ByVal DeviceName As String)
        ' The new row belongs to this site through SiteID. Nothing here looks for an existing row
        ' with the same WallPortNo before the row is added.
        Dim r As DataRow = NewRow("tblWallPort")
        r("SiteID") = SiteID
        r("WallPortNo") = WallPortNo
        r("SuiteNo") = SuiteNo
        r("DeviceName") = DeviceName
        AddRow(r)
    End Sub

#End Region

#Region "Bookings and resources"

    ''' <summary>The opening hours of the site on the day of the week; a day without a rule gets the default one (9:00, after hours 17:30, closing 19:30, weekends closed).</summary>
    Public Function GetBookingRule(ByVal Day As DayOfWeek) As BookingWeeklyRule
        ' DayOfWeek is stored as the .NET enum number (Sunday 0 through Saturday 6) and is matched
        ' together with the site filter.
        Dim r As DataRow = FirstRow("tblBookingWeeklyRule", SiteFilter() & " AND DayOfWeek=" & CInt(Day))
        If r Is Nothing Then
            ' The default row is added to the table, so later calls for the same day find it
            ' instead of building another one.
            r = NewRow("tblBookingWeeklyRule")
            r("SiteID") = SiteID
            r("DayOfWeek") = CShort(Day)
            ' Each triple gives a column prefix, an hour and a minute. For example, {"After", 17,
            ' 30} sets AfterHour to 17 and AfterMinute to 30, all stored as Short.
            For Each v As Object() In New Object()() {New Object() {"Open", 9, 0}, New Object() {"After", 17, 30}, New Object() {"Close", 19, 30}}
                r(v(0) & "Hour") = CShort(v(1))
                r(v(0) & "Minute") = CShort(v(2))
            Next
            ' Only Saturday and Sunday get CloseAllDay set to True; their opening hours are still
            ' filled in like those of the other days.
            r("CloseAllDay") = Day = DayOfWeek.Saturday OrElse Day = DayOfWeek.Sunday
            AddRow(r)
        End If
        Return New BookingWeeklyRule(r)
    End Function

    ''' <summary>The holiday closing of the day, Nothing when the site is open.</summary>
    Public Function GetBookingHolidayRule(ByVal Day As Date) As BookingHolidayRule
        ' Matches the date on three separate numeric columns, so the time part of Day plays no
        ' role.
        Dim r As DataRow = FirstRow("tblBookingHolidayRule", SiteFilter() & " AND CloseYear=" & Day.Year & " AND CloseMonth=" & Day.Month & " AND CloseDay=" & Day.Day)
        If r Is Nothing Then Return Nothing
        Return New BookingHolidayRule(r)
    End Function

    Public Function GetAllBookingHolidayRule(ByVal Year As Integer, ByVal Month As Integer) As BookingHolidayRuleView
        ' Includes the given month and every later month, while earlier months of the same year
        ' are left out. For example, Year Y with Month 3 returns closings from month 3 of Y onward
        ' and every closing in a year after Y.
        Return New BookingHolidayRuleView(SiteFilter() & " AND (CloseYear>" & Year & " OR (CloseYear=" & Year & " AND CloseMonth>=" & Month & "))")
    End Function

    Public Sub AddBookingHolidayRule(ByVal CloseDate As Date, ByVal Note As String)
        ' A holiday closing is always a whole-day closing, so all four hour and minute columns are
        ' set to zero.
        Dim r As DataRow = NewRow("tblBookingHolidayRule")
        r("SiteID") = SiteID
        r("Note") = Note
        r("CloseAllDay") = True
        For Each c As String In New String() {"OpenHour", "OpenMinute", "CloseHour", "CloseMinute"} ' closed all day: no hours
            r(c) = 0S
        Next
        ' The date goes in through the wrapper's CloseDate setter while the row is still detached,
        ' so the row already carries its date when AddRow puts it in the table.
        Dim h As New BookingHolidayRule(r)
        h.CloseDate = CloseDate
        AddRow(r)
    End Sub

    Private Function ResourceRows(ByVal Filter As String) As DataRow()
        ' Shared by the Resources property: it adds the site condition to the extra filter and
        ' sorts the rows by ResourceName.
        Return Rows("tblResource", AndFilter(SiteFilter(), Filter), "ResourceName")
    End Function

    Public ReadOnly Property Resources() As List(Of Resource)
        Get
            ' Leaves out only resources whose status is Deleted; every other status is wrapped, in
            ' name order.
            Return Wrap(ResourceRows("Status<>" & CInt(OTIISResourceStatus.Deleted)), Function(r) New Resource(r))
        End Get
    End Property

    Public ReadOnly Property Resources(ByVal ResourceID As Integer) As Resource
        Get
            ' Looks up by ResourceID alone without the site filter, so a loaded resource of
            ' another site can come back too.
            Dim r As DataRow = FirstRow("tblResource", "ResourceID=" & ResourceID)
            If r Is Nothing Then Return Nothing
            Return New Resource(r)
        End Get
    End Property

    Public Function GetAllResource() As DataView
        ' Returns every status, Deleted included, unlike the Resources property.
        Return View("tblResource", SiteFilter(), "ResourceName")
    End Function

    Public Function GetAllResource(ByVal Status As OTIISResourceStatus) As DataView
        ' Narrows the site's resources to the single status given, sorted by name.
        Return View("tblResource", SiteFilter() & " AND Status=" & CInt(Status), "ResourceName")
    End Function

    Public Function GetAllResource(ByVal ResourceType As ResourceType, ByVal Status As OTIISResourceStatus) As DataView
        ' Narrows by both the type's ResourceTypeID and the status given.
        Return View("tblResource", SiteFilter() & " AND Status=" & CInt(Status) & " AND ResourceTypeID=" & ResourceType.ResourceTypeID, "ResourceName")
    End Function

    ''' <summary>Reads the site's resources and their bookable items again from the database.</summary>
    Public Sub LoadResource()
        ' Fetches the site's resource data from the database layer and hands it to Sys.LoadTables.
        Sys.LoadTables(Sys.DB.GetResourceData(SiteID))
    End Sub

    Private Function NewResourceRow(ByVal Name As String, ByVal ResourceType As ResourceType, ByVal Status As OTIISResourceStatus, ByVal Complimentable As Boolean) As DataRow
        ' Returns a detached row holding the columns shared by every resource kind; the caller
        ' fills in the rest and adds it with AddRow.
        Dim r As DataRow = NewRow("tblResource")
        r("SiteID") = SiteID
        r("ResourceName") = Name
        r("ResourceTypeID") = ResourceType.ResourceTypeID
        r("Status") = CInt(Status)
        r("Complimentable") = Complimentable
        Return r
    End Function

    Public Sub AddResource(ByVal Name As String, ByVal ResourceType As ResourceType, ByVal Status As OTIISResourceStatus, ByVal UnitItem As AvailableItem, ByVal FlatRateItem As AvailableItem, ByVal WeekEndItem As AvailableItem, ByVal AfterHourItem As AvailableItem, ByVal AfterMinItem As AvailableItem, ByVal CompItem As AvailableItem, ByVal Complimentable As Boolean)
        Dim r As DataRow = NewResourceRow(Name, ResourceType, Status, Complimentable)
        ' Each column name is paired with its item. A Nothing item leaves its column untouched,
        ' so, for example, a resource without a weekend item keeps the default value of
        ' ItemIDWeekEnd.
        Dim items As Object()() = {New Object() {"ItemIDUnit", UnitItem}, New Object() {"ItemIDFlatRate", FlatRateItem}, New Object() {"ItemIDWeekEnd", WeekEndItem}, New Object() {"ItemIDAfterHour", AfterHourItem}, New Object() {"ItemIDAfterMin", AfterMinItem}, New Object() {"ItemIDComp", CompItem}}
        For Each pair As Object() In items
            If pair(1) IsNot Nothing Then r(CStr(pair(0))) = CType(pair(1), AvailableItem).ItemID
        Next
        AddRow(r)
    End Sub

    ''' <summary>A secretary of the site's team offered as a bookable resource.</summary>
    Public Sub AddSecretaryService(ByVal Team As ObretroTeam, ByVal Name As String, ByVal ResourceType As ResourceType, ByVal Status As OTIISResourceStatus, ByVal Complimentable As Boolean)
        Dim r As DataRow = NewResourceRow(Name, ResourceType, Status, Complimentable)
        ' The resource is tied to the team through its Username and through the GroupID copied
        ' straight from the team's row; no item IDs are set here.
        r("Username") = Team.Username
        r("GroupID") = Team._Row("GroupID")
        AddRow(r)
    End Sub

#End Region

End Class

''' <summary>Extensions allocated at a location (tblActiveExtension).</summary>
Public Class ActiveExtensionView
    Inherits OTIISDataView

    Friend Sub New(ByVal Filter As String)
        ' Rows are ordered by ExtensionNo, so the Index of GetActiveExtension counts in that
        ' order.
        MyBase.New("tblActiveExtension", Filter, "ExtensionNo")
    End Sub

    Public Function GetActiveExtension(ByVal Index As Integer) As ActiveExtension
        ' Wraps the row at the position given in the view's current order.
        Return New ActiveExtension(RowAt(Index))
    End Function
End Class

''' <summary>Holiday closings of a site (tblBookingHolidayRule).</summary>
Partial Public Class BookingHolidayRuleView
    Inherits OTIISDataView

    Friend Sub New(ByVal Filter As String)
        ' Sorting by year, then month, then day puts the closings in date order, even though the
        ' date is kept in three separate columns.
        MyBase.New("tblBookingHolidayRule", Filter, "CloseYear, CloseMonth, CloseDay")
    End Sub

    Public Function GetBookingHolidayRule(ByVal Index As Integer) As BookingHolidayRule
        ' Wraps the closing at the position given, in date order.
        Return New BookingHolidayRule(RowAt(Index))
    End Function
End Class

''' <summary>Terminated clients of a site, read from the database (GetArchivedClients).</summary>
Partial Public Class ArchiveClientView
    Inherits OTIISDataView

    Friend Sub New(ByVal Table As DataTable)
        ' Unlike the other views, this one is built over a table passed in rather than a table
        ' name, and it keeps only terminated clients, sorted by ClientCode.
        MyBase.New(Table, "Terminated=True", "ClientCode")
    End Sub

    Public Function GetClient(ByVal Index As Integer) As Client
        ' Wraps the terminated client at the position given, in ClientCode order.
        Return New Client(RowAt(Index))
    End Function
End Class
''' <summary>A PIN code given to a client's contact (tblPINCode).</summary>
Partial Public Class PINCode
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblPINCodeRow)
        ' The public constructor takes the typed row, while the Friend one below accepts any
        ' DataRow from this library's own lookups.
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property ContactNo() As Integer
        Get
            ' The stored value comes back through [Get] and is converted to Integer on return.
            Return [Get]("ContactNo")
        End Get
        Set(ByVal Value As Integer)
            [Set]("ContactNo", Value)
        End Set
    End Property

    Public Property FAXCode() As String
        Get
            Return GetStr("FAXCode")
        End Get
        Set(ByVal Value As String)
            [Set]("FAXCode", Value)
        End Set
    End Property

    Public Property PinCode() As String
        Get
            ' The property reads and writes the column PINCode.
            Return GetStr("PINCode")
        End Get
        Set(ByVal Value As String)
            [Set]("PINCode", Value)
        End Set
    End Property

    Public Property SharedByOther() As Boolean
        Get
            ' The stored value is converted to Boolean on return.
            Return [Get]("SharedByOther")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("SharedByOther", Value)
        End Set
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


''' <summary>A wall port of a site (tblWallPort).</summary>
Partial Public Class WallPort
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblWallPortRow)
        ' The public constructor takes the typed row, and the Friend one below takes a plain
        ' DataRow.
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property DeviceName() As String
        Get
            Return GetStr("DeviceName")
        End Get
        Set(ByVal Value As String)
            [Set]("DeviceName", Value)
        End Set
    End Property

    Public Property SuiteNo() As String
        Get
            Return GetStr("SuiteNo")
        End Get
        Set(ByVal Value As String)
            [Set]("SuiteNo", Value)
        End Set
    End Property

    Public ReadOnly Property WallPortNo() As String
        Get
            ' There is no setter, so the wall port number is set only when the row is created, as
            ' AddWallPort does.
            Return GetStr("WallPortNo")
        End Get
    End Property
End Class


''' <summary>A wireless account of a client (tblWirelessUser).</summary>
Partial Public Class WirelessUser
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblWirelessUserRow)
        ' Only the two constructors are declared here; the class adds no members of its own in
        ' this part.
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

End Class


''' <summary>A client of the business centre services (tblCBSClient).</summary>
Partial Public Class CBSClient
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblCBSClientRow)
        ' The public constructor takes the typed row, and the Friend one below takes a plain
        ' DataRow.
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property CBSCode() As String
        Get
            ' The CBS code is read back as a string through GetStr.
            Return GetStr("CBSCode")
        End Get
        Set(ByVal Value As String)
            [Set]("CBSCode", Value)
        End Set
    End Property

    Public Property DepartmentCode() As String
        Get
            Return GetStr("DepartmentCode")
        End Get
        Set(ByVal Value As String)
            [Set]("DepartmentCode", Value)
        End Set
    End Property
End Class


''' <summary>A team member allocated to a business-centre client (tblCBSTeamAllocation).</summary>
Partial Public Class CBSTeamAllocation
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblCBSTeamAllocationRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property CBSCode() As String
        Get
            ' The same CBSCode and DepartmentCode columns appear here as on CBSClient.
            Return GetStr("CBSCode")
        End Get
        Set(ByVal Value As String)
            [Set]("CBSCode", Value)
        End Set
    End Property

    Public Property DepartmentCode() As String
        Get
            Return GetStr("DepartmentCode")
        End Get
        Set(ByVal Value As String)
            [Set]("DepartmentCode", Value)
        End Set
    End Property

    Public Property EndDate() As Date
        Get
            ' The stored value is converted to Date on return.
            Return [Get]("EndDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("EndDate", Value)
        End Set
    End Property

    Public Property ExtensionNo() As String
        Get
            Return GetStr("ExtensionNo")
        End Get
        Set(ByVal Value As String)
            [Set]("ExtensionNo", Value)
        End Set
    End Property

    Public Property StartDate() As Date
        Get
            ' The stored value is converted to Date on return, like EndDate.
            Return [Get]("StartDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("StartDate", Value)
        End Set
    End Property
End Class


''' <summary>A bookable resource (meeting room, secretary) of a site (tblResource).</summary>
Partial Public Class Resource
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblResourceRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Status() As Integer
        Get
            ' Status holds the integer value of OTIISResourceStatus, the same value that
            ' NewResourceRow writes with CInt.
            Return [Get]("Status")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Status", Value)
        End Set
    End Property
End Class


''' <summary>The opening hours of a site on a day of the week (tblBookingWeeklyRule).</summary>
Partial Public Class BookingWeeklyRule
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblBookingWeeklyRuleRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property CloseAllDay() As Boolean
        Get
            ' This is True for the default Saturday and Sunday rows that GetBookingRule creates.
            Return [Get]("CloseAllDay")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("CloseAllDay", Value)
        End Set
    End Property

    Public ReadOnly Property DayOfWeek() As Short
        Get
            ' Read as Short, matching the CShort that GetBookingRule stores; Sunday is 0.
            Return [Get]("DayOfWeek")
        End Get
    End Property
End Class


''' <summary>A holiday closing of a site (tblBookingHolidayRule).</summary>
Partial Public Class BookingHolidayRule
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblBookingHolidayRuleRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Note() As String
        Get
            ' Holds the note that AddBookingHolidayRule writes.
            Return GetStr("Note")
        End Get
        Set(ByVal Value As String)
            [Set]("Note", Value)
        End Set
    End Property
End Class


''' <summary>An item that bookings are charged with (tblBookingItemMaster).</summary>
Partial Public Class BookingItemMaster
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblBookingItemMasterRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property Description() As String
        Get
            ' The item's description is read back as a string.
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property ItemName() As String
        Get
            Return GetStr("ItemName")
        End Get
        Set(ByVal Value As String)
            [Set]("ItemName", Value)
        End Set
    End Property
End Class


''' <summary>A manual item of document templates on a site (tblDTManualItem).</summary>
Partial Public Class DTManualItem
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblDTManualItemRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property DTItemID() As Integer
        Get
            ' There is no setter, so the ID stays as the row was created.
            Return [Get]("DTItemID")
        End Get
    End Property
End Class


''' <summary>A manual item of the document templates (tblDTManualItemMaster).</summary>
Partial Public Class DTManualItemMaster
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblDTManualItemMasterRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property DTItemID() As Integer
        Get
            ' There is no setter here either, so the ID is only read.
            Return [Get]("DTItemID")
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
End Class


''' <summary>An office pre-approval code of a country (tblOfficePreApproval).</summary>
Partial Public Class OfficePreApproval
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblOfficePreApprovalRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public Property AuthCode() As String
        Get
            ' The authorisation code is read back as a string through GetStr.
            Return GetStr("AuthCode")
        End Get
        Set(ByVal Value As String)
            [Set]("AuthCode", Value)
        End Set
    End Property

    Public Property DiscountRate() As Decimal
        Get
            ' The stored value is converted to Decimal on return.
            Return [Get]("DiscountRate")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("DiscountRate", Value)
        End Set
    End Property
End Class


