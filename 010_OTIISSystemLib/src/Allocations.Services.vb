' Site services: team extensions (tblCBSTeamAllocation), FAX and PIN codes (tblPINCode),
' internet billing rates (tblNetbillingInfo), disk-usage rates, the site's team
' (tblObretroTeam), D&T manual items (tblDTManualItem) and booking items.

Partial Public Class CBSClient

    ''' <summary>The team's (organisation's) name.</summary>
    Public ReadOnly Property Note() As String
        Get
            ' Note returns the OrgName column, so anything shown under Note is the organisation
            ' name and not a free-text note.
            Return GetStr("OrgName")
        End Get
    End Property
End Class

Partial Public Class CBSTeamAllocation

    Public Property Description() As String
        Get
            ' The description is kept in ContactName, the same column AddTeamAllocation fills from
            ' its Description argument, so both paths read and write one value.
            Return GetStr("ContactName")
        End Get
        Set(ByVal Value As String)
            [Set]("ContactName", Value)
        End Set
    End Property

    ''' <summary>Ongoing, with no end date; setting it clears the end date.</summary>
    Public Property IsCurrent() As Boolean
        Get
            ' True exactly when EndDate is null, so a row created without an end date counts as
            ' current until an EndDate is written.
            Return _Row.IsNull("EndDate")
        End Get
        Set(ByVal Value As Boolean)
            ' Assigning False changes nothing; an allocation gets an end date through the EndDate
            ' overload of AddCBSTeamAllocation or by writing the column directly.
            If Value Then [Set]("EndDate", Nothing)
        End Set
    End Property
End Class

Partial Public Class PINCode

    Public ReadOnly Property Client() As Client
        Get
            ' The client is looked up again on each read, and whatever Find returns, including
            ' Nothing, goes straight to the caller.
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property
End Class

Partial Public Class DTManualItem

    Public ReadOnly Property Description() As String
        Get
            ' The master table is read on every call; a DTItemID with no master row gives an empty
            ' string rather than an error.
            Dim r As DataRow = FirstRow("tblDTManualItemMaster", "DTItemID=" & DTItemID)
            If r Is Nothing Then Return String.Empty
            Return CStr(r("Description"))
        End Get
    End Property

    Private ReadOnly Property Item() As AvailableItem
        Get
            ' Each use runs a fresh Find by the row's SiteID and ItemID, so ItemCode, ItemName,
            ' CurrentPrice and IsTaskTimerItem see an item changed through SetItem at once.
            Return AvailableItem.Find(GetStr("SiteID"), [Get]("ItemID"))
        End Get
    End Property

    Public WriteOnly Property SetItem() As AvailableItem
        Set(ByVal Value As AvailableItem)
            ' A Nothing item raises a NullReferenceException here, before ItemID is written or the
            ' row is stamped.
            [Set]("ItemID", Value.ItemID)
            Stamp(_Row)
        End Set
    End Property

    Public ReadOnly Property ItemCode() As String
        Get
            ' When the row's ItemID has no item at the site, ItemCode and ItemName give empty
            ' strings, CurrentPrice gives zero and IsTaskTimerItem gives False, rather than
            ' failing.
            If Item Is Nothing Then Return String.Empty
            Return Item.ItemCode
        End Get
    End Property

    Public ReadOnly Property ItemName() As String
        Get
            If Item Is Nothing Then Return String.Empty
            Return Item.ItemName
        End Get
    End Property

    Public ReadOnly Property CurrentPrice() As Decimal
        Get
            If Item Is Nothing Then Return 0D
            Return Item.CurrentPrice()
        End Get
    End Property

    Public ReadOnly Property IsTaskTimerItem() As Boolean
        Get
            Return Item IsNot Nothing AndAlso Item.IsTaskTimerItem
        End Get
    End Property

    ''' <summary>The item's price is an hourly rate (CalcFactor 1).</summary>
    Public Property ApplyHourlyRate() As Boolean
        Get
            ' A null CalcFactor counts as False, and any nonzero value counts as True, so a stored
            ' 2 also reads as hourly even though the setter only writes 1 or 0.
            Return Not _Row.IsNull("CalcFactor") AndAlso CInt(_Row("CalcFactor")) <> 0
        End Get
        Set(ByVal Value As Boolean)
            [Set]("CalcFactor", If(Value, 1, 0))
        End Set
    End Property

    Public Property TaskTimerGroup() As TaskTimerGroup
        Get
            ' A null GroupID means no group; otherwise the group is resolved by ID through the
            ' system on each read.
            If _Row.IsNull("GroupID") Then Return Nothing
            Return OTIISSystem.GetTaskTimerGroupByID(CInt(_Row("GroupID")))
        End Get
        Set(ByVal Value As TaskTimerGroup)
            ' Nothing clears GroupID, which makes the getter return Nothing again.
            If Value Is Nothing Then [Set]("GroupID", Nothing) Else [Set]("GroupID", Value.GroupID)
        End Set
    End Property
End Class

''' <summary>The D&T manual items (all of them) with the item each one has at the site.</summary>
Public Class DTManualItemView
    Inherits OTIISDataView

    ''' <summary>
    ''' Kept so ItemRow can find the site's tblDTManualItem row for a view row after construction.
    ''' </summary>
    Private _SiteID As String

    Friend Sub New(ByVal SiteID As String)
        ' The view wraps the table built by MakeTable, not tblDTManualItem, with no filter and
        ' sorted by DTItemID; Index arguments below are positions in that order.
        MyBase.New(MakeTable(SiteID), "", "DTItemID")
        _SiteID = SiteID
    End Sub

    ''' <summary>
    ''' Builds one row per master item, in DTItemID order, with the site's item code beside it:
    ''' DBNull when the site has no tblDTManualItem row for that DTItemID, an empty string when it
    ''' has one whose ItemID is not found at the site.
    ''' </summary>
    Private Shared Function MakeTable(ByVal SiteID As String) As DataTable
        Dim t As New DataTable("tblDTManualItemView")
        t.Columns.Add("DTItemID", GetType(Integer))
        t.Columns.Add("Description", GetType(String))
        t.Columns.Add("ItemCode", GetType(String))
        For Each m As DataRow In Rows("tblDTManualItemMaster", "", "DTItemID")
            Dim d As DataRow = FirstRow("tblDTManualItem", "SiteID=" & Q(SiteID) & " AND DTItemID=" & Q(m("DTItemID")))
            t.Rows.Add(m("DTItemID"), m("Description"), If(d Is Nothing, CObj(DBNull.Value), New DTManualItem(d).ItemCode))
        Next
        ' Marks the built rows as unchanged so the table does not hold them as pending additions.
        t.AcceptChanges()
        Return t
    End Function

    Private Function ItemRow(ByVal Index As Integer) As DataRow
        ' The view row only gives the DTItemID; the site's row is looked up again on each call, so
        ' it reflects rows added or deleted since the view was built.
        Return FirstRow("tblDTManualItem", "SiteID=" & Q(_SiteID) & " AND DTItemID=" & Q(RowAt(Index)("DTItemID")))
    End Function

    ''' <summary>The site's D&T item of the row, Nothing when the site has none.</summary>
    Public Function GetDTManualItem(ByVal Index As Integer) As DTManualItem
        ' A site without its own row for this DTItemID yields Nothing, as the summary says;
        ' otherwise a second lookup supplies the row for the new object.
        If ItemRow(Index) Is Nothing Then Return Nothing
        Return New DTManualItem(ItemRow(Index))
    End Function

    Public Function GetDTManualItemMaster(ByVal Index As Integer) As DTManualItemMaster
        Return New DTManualItemMaster(FirstRow("tblDTManualItemMaster", "DTItemID=" & Q(RowAt(Index)("DTItemID"))))
    End Function

    ''' <summary>Takes the D&T item off the site.</summary>
    Public Sub RemoveDTManualItem(ByVal Index As Integer)
        ' The site must have a row for this item, or ItemRow returns Nothing and this line raises
        ' a NullReferenceException.
        ItemRow(Index).Delete()
        ' The view's own copy is cleared so the list shows the item as unassigned without being
        ' rebuilt.
        RowAt(Index)("ItemCode") = DBNull.Value
    End Sub
End Class

Partial Public Class Site

    Private Function CBSClientRows() As DataRow()
        ' Re-queried on each call in CBSCode order, so CBSTeamCount is the bound for GetCBSClient
        ' and both agree only while the site's teams do not change in between.
        Return Rows("tblCBSClient", SiteFilter(), "CBSCode")
    End Function

    Public ReadOnly Property CBSTeamCount() As Integer
        Get
            Return CBSClientRows().Length
        End Get
    End Property

    Public Function GetCBSClient(ByVal Index As Integer) As CBSClient
        ' An Index outside 0 to CBSTeamCount - 1 raises an IndexOutOfRangeException.
        Return New CBSClient(CBSClientRows()(Index))
    End Function

    Public Function GetAllCBSTeamAllocations() As DataView
        ' Sorting by extension then start date lists each extension's allocations in date order.
        Return View("tblCBSTeamAllocation", SiteFilter(), "ExtensionNo, StartDate")
    End Function

    Public Sub AddCBSTeamAllocation(ByVal Extension As Extension, ByVal Team As CBSClient, ByVal Description As String, ByVal StartDate As Date)
        ' Passing Nothing leaves EndDate null, so the new allocation reads as current through
        ' IsCurrent.
        AddTeamAllocation(Extension, Team, Description, StartDate, Nothing)
    End Sub

    Public Sub AddCBSTeamAllocation(ByVal Extension As Extension, ByVal Team As CBSClient, ByVal Description As String, ByVal StartDate As Date, ByVal EndDate As Date)
        ' The time of day is dropped from the end date, as it is from the start date.
        AddTeamAllocation(Extension, Team, Description, StartDate, EndDate.Date)
    End Sub

    ''' <summary>Allocates the extension to the team; a free extension is put in use (held for the team, no client).</summary>
    Private Sub AddTeamAllocation(ByVal Extension As Extension, ByVal Team As CBSClient, ByVal Description As String, ByVal StartDate As Date, ByVal EndDate As Object)
        Dim r As DataRow = NewRow("tblCBSTeamAllocation")
        r("LocationCode") = Extension.LocationCode
        r("ExtensionNo") = Extension.ExtensionNo
        ' The team code, department and contact number are copied from the team's row at this
        ' moment; later changes to the team do not reach this allocation.
        r("CBSCode") = Team.CBSCode
        r("SiteID") = SiteID
        r("DepartmentCode") = Team.DepartmentCode
        r("ContactName") = Description
        r("ContactNo") = Team.Row("ContactNo")
        r("StartDate") = StartDate.Date
        ' An open-ended allocation leaves EndDate unset, which is what IsCurrent tests.
        If EndDate IsNot Nothing Then r("EndDate") = EndDate
        AddRow(r)
        ' The allocation is added in every case; the extension gets a tblActiveExtension row only
        ' when it has none, so allocating an extension that is already active adds no second row.
        If FirstRow("tblActiveExtension", Extension.Filter()) Is Nothing Then
            Dim a As DataRow = NewRow("tblActiveExtension")
            a("ExtensionNo") = Extension.ExtensionNo
            a("LocationCode") = Extension.LocationCode
            a("SiteID") = SiteID
            a("Createdby") = Sys.Username
            a("DateCreated") = OTIISServerTime
            AddRow(a)
        End If
    End Sub

    Public Function GetAllPINCode() As DataView
        Return View("tblPINCode", SiteFilter(), "ClientID, ContactNo")
    End Function

    Public Function GetAllNetBillingInfo() As DataView
        Return View("tblNetbillingInfo", SiteFilter(), "ClientID, VLANNo")
    End Function

    ''' <summary>The site's default disk-usage rate and complimentary units (tblDiskUsageDefaultRate, read once).</summary>
    Private Function DiskUsageDefaultRow() As DataRow
        ' Looks locally first; on a miss the site's default rates are merged from the database and
        ' the lookup repeats, and if the database has none either the result is Nothing and the
        ' next call fetches again.
        Dim r As DataRow = FirstRow("tblDiskUsageDefaultRate", SiteFilter())
        If r Is Nothing Then
            MergeRows(Sys.DB.GetDiskUsageDefaultRateList(SiteID))
            r = FirstRow("tblDiskUsageDefaultRate", SiteFilter())
        End If
        Return r
    End Function

    ''' <summary>The price of the site's disk-usage item.</summary>
    Public ReadOnly Property DefaultDiskUsageRate() As Decimal
        Get
            Dim r As DataRow = DiskUsageDefaultRow()
            If r Is Nothing Then Return 0D
            ' The default row holds an ItemID, and the rate is that item's current price; a
            ' missing row or an item not found at the site both give 0.
            Dim i As AvailableItem = AvailableItem.Find(SiteID, r("ItemID"))
            If i Is Nothing Then Return 0D
            Return i.CurrentPrice()
        End Get
    End Property

    Public ReadOnly Property DefaultDiskUsageCompliment() As Integer
        Get
            Dim r As DataRow = DiskUsageDefaultRow()
            ' A null Compliment, like a missing default row, counts as zero complimentary units.
            If r Is Nothing OrElse r.IsNull("Compliment") Then Return 0
            Return CInt(r("Compliment"))
        End Get
    End Property

    ''' <summary>The site's clients with a rate of their own.</summary>
    Public Function GetAllClientsWithDiskUsageDeal() As DataView
        Dim ids As New List(Of String)
        ' Every custom rate is scanned, and a row is kept only when its client is found and that
        ' client's DefaultSite is this site.
        For Each r As DataRow In Rows("tblDiskUsageCustomRate")
            Dim c As Client = Client.Find(r("ClientID"))
            If c IsNot Nothing AndAlso CStr(c.Row("DefaultSite")) = SiteID Then ids.Add(Q(r("ClientID")))
        Next
        ' With no matching clients the filter becomes ClientID IS NULL instead of an empty IN ()
        ' list; otherwise it lists each kept ClientID passed through Q.
        Return View("tblDiskUsageCustomRate", IIf(ids.Count = 0, "ClientID IS NULL", "ClientID IN (" & String.Join(",", ids.ToArray()) & ")"), "ClientID")
    End Function

    ''' <summary>The D&T manual items with the site's item of each (tblDTManualItem, read once).</summary>
    Public Function GetAllDTManualItem() As DTManualItemView
        ' Loading is keyed on the master table being empty; once it holds rows, later calls build
        ' the view from what is already in memory without fetching again.
        If Tbl("tblDTManualItemMaster").Rows.Count = 0 Then MergeRows(Sys.DB.GetDTManualItemData(SiteID))
        Return New DTManualItemView(SiteID)
    End Function

    ''' <summary>Sets the site's item, task-timer group and hourly-rate flag of the D&T item.</summary>
    Public Sub UpdateDTManualItem(ByVal DTItemID As Integer, ByVal Item As AvailableItem, ByVal Group As TaskTimerGroup, ByVal ApplyHourlyRate As Boolean)
        ' Updates the site's existing row for this DTItemID, or starts a new one that carries the
        ' item ID, the site and the creating user.
        Dim r As DataRow = FirstRow("tblDTManualItem", SiteFilter() & " AND DTItemID=" & DTItemID)
        If r Is Nothing Then
            r = NewRow("tblDTManualItem")
            r("DTItemID") = DTItemID
            r("SiteID") = SiteID
            r("Createdby") = Sys.Username
        End If
        ' A Nothing item raises a NullReferenceException before any field changes; a new row has
        ' not yet been added at that point.
        r("ItemID") = Item.ItemID
        r("GroupID") = If(Group Is Nothing, CObj(DBNull.Value), Group.GroupID)
        ' Stored as 1 or 0, the values DTManualItem.ApplyHourlyRate writes and reads back as True
        ' or False.
        r("CalcFactor") = IIf(ApplyHourlyRate, 1, 0)
        OTIISObject.Stamp(r)
        ' A row just started by NewRow is still Detached and is added once here; an existing row
        ' is already in its table, so only its fields change.
        If r.RowState = DataRowState.Detached Then AddRow(r)
    End Sub

    ''' <summary>Copies the site's D&T items to the target site in the database.</summary>
    Public Sub CopyDTManualItem(ByVal TargetSiteID As String)
        ' The target site comes first and this site second, with the current user recorded; the
        ' copy is made through the database call, not through rows held here.
        Sys.DB.CopyDTManualItems(TargetSiteID, SiteID, Sys.Username)
    End Sub
End Class

Partial Public Class Client

    Public Function GetAllPINCode() As DataView
        Return View("tblPINCode", Filter(), "ContactNo, SiteID")
    End Function

    Public Function GetNetBillingInfo(ByVal VLANNo As String, ByVal LocationCode As String) As NetBillingInfo
        ' A rate is matched on client, VLAN and location together; when none matches the result is
        ' Nothing.
        Dim r As DataRow = FirstRow("tblNetbillingInfo", Filter() & " AND VLANNo=" & Q(VLANNo) & " AND LocationCode=" & Q(LocationCode))
        If r Is Nothing Then Return Nothing
        Return New NetBillingInfo(r)
    End Function

    ''' <summary>The client's internet billing rates on the VLAN.</summary>
    Public Sub AddNetBillingInfo(ByVal VLAN As VLAN, ByVal ChargePerMB As Decimal, ByVal ChargePerMin As Decimal, ByVal Complementary As Integer, ByVal NoOfConnection As Integer, ByVal VPNConnection As Integer)
        Dim r As DataRow = NewRow("tblNetbillingInfo")
        r("VLANNo") = VLAN.VLAN
        r("LocationCode") = VLAN.LocationCode
        ' The site comes from the system's current site, not from the client or the VLAN.
        r("SiteID") = Sys.CurrentSite.SiteID
        r("ClientID") = ClientID
        r("ChargePerMB") = ChargePerMB
        r("ChargePerMin") = ChargePerMin
        r("Complementary") = Complementary
        r("NoOfConnection") = NoOfConnection
        r("VPNConnection") = VPNConnection
        ' The charge type is not a parameter; it is the current site's location default, stored as
        ' an integer.
        r("ChargeType") = CInt(Sys.CurrentSite.Location.DefaultChargeType)
        AddRow(r)
    End Sub

    ''' <summary>
    ''' With Create False the result may be Nothing; with Create True a missing row is first created
    ''' with zero rate and zero compliment, stamped and added, so the setters always have a row to
    ''' write to.
    ''' </summary>
    Private Function DiskUsageRow(ByVal Create As Boolean) As DataRow
        Dim r As DataRow = FirstRow("tblDiskUsageCustomRate", Filter())
        If r Is Nothing AndAlso Create Then
            r = NewRow("tblDiskUsageCustomRate")
            r("ClientID") = ClientID
            r("Rate") = 0D
            r("Compliment") = 0
            r("Createdby") = Sys.Username
            r("DateCreated") = OTIISServerTime
            OTIISObject.Stamp(r)
            AddRow(r)
        End If
        Return r
    End Function

    ''' <summary>The client's own disk-usage rate (tblDiskUsageCustomRate), else the site's.</summary>
    Public Property DiskUsageCustomRate() As Decimal
        Get
            ' Without a row of its own, the client gets the current site's default rate, which is
            ' itself 0 when the site has no default row or item.
            If DiskUsageRow(False) Is Nothing Then Return Sys.CurrentSite.DefaultDiskUsageRate
            Return DiskUsageRow(False)("Rate")
        End Get
        Set(ByVal Value As Decimal)
            DiskUsageRow(True)("Rate") = Value
            OTIISObject.Stamp(DiskUsageRow(True))
        End Set
    End Property

    Public Property DiskUsageCompliment() As Integer
        Get
            If DiskUsageRow(False) Is Nothing Then Return Sys.CurrentSite.DefaultDiskUsageCompliment
            ' As with the rate, a client without its own row falls back to the current site's
            ' default, here its complimentary units.
            Return DiskUsageRow(False)("Compliment")
        End Get
        Set(ByVal Value As Integer)
            ' The value is narrowed to Short, so anything above 32767 or below -32768 raises an
            ' OverflowException.
            DiskUsageRow(True)("Compliment") = CShort(Value)
            OTIISObject.Stamp(DiskUsageRow(True))
        End Set
    End Property

    Public Sub RemoveDiskUsageCustomDeal()
        Dim r As DataRow = DiskUsageRow(False)
        ' Nothing happens when the client has no custom row.
        If r IsNot Nothing Then r.Delete()
    End Sub
End Class

Partial Public Class Contact

    Public Function GetPINCode(ByVal SiteID As String) As PINCode
        ' A contact's PIN is looked up per site; when there is none the result is Nothing.
        Dim r As DataRow = FirstRow("tblPINCode", ContactFilter() & " AND SiteID=" & Q(SiteID))
        If r Is Nothing Then Return Nothing
        Return New PINCode(r)
    End Function

    Public Sub AddPINCode(ByVal PINCode As String, ByVal FAXCode As String, ByVal SiteID As String, ByVal SharedByOther As Boolean)
        Dim r As DataRow = NewRow("tblPINCode")
        ' The client comes from the contact's own row; no check is made for a PIN the contact
        ' already has at that site.
        r("ClientID") = _Row("ClientID")
        r("ContactNo") = ContactNo
        r("SiteID") = SiteID
        r("PINCode") = PINCode
        r("FAXCode") = FAXCode
        r("SharedByOther") = SharedByOther
        AddRow(r)
    End Sub
End Class

Partial Public Class ActiveVLAN

    Public ReadOnly Property ClientCode() As String
        Get
            ' An empty string stands for a VLAN whose ClientID matches no client.
            Dim c As Client = Client.Find([Get]("ClientID"))
            If c Is Nothing Then Return String.Empty
            Return c.ClientCode
        End Get
    End Property
End Class

Partial Public Class BookingItemMaster

    ''' <summary>The code of the item master the booking item is named after.</summary>
    Public ReadOnly Property ItemCode() As String
        Get
            ' The item master is matched by name, and the first row with that ItemName supplies
            ' the code; no match gives an empty string.
            Dim r As DataRow = FirstRow("tblItemMaster", "ItemName=" & Q(ItemName))
            If r Is Nothing Then Return String.Empty
            Return CStr(r("ItemCode"))
        End Get
    End Property
End Class

Partial Public Class OTIISSystem

    ''' <summary>The items bookings can be charged with (tblBookingItemMaster, read once with the hot-desk data).</summary>
    Public Function GetAllBookingItemMaster() As DataView
        If Tbl("tblBookingItemMaster").Rows.Count = 0 Then
            Dim ds As New DataSet
            ' Only tblBookingItemMaster is taken from the hot-desk data set and merged, so the
            ' other tables it returns are not merged into the system's data.
            ds.Merge(_DB.GetHottdeskV2Data().Tables("tblBookingItemMaster"))
            MergeRows(ds)
        End If
        Return View("tblBookingItemMaster", "", "BookingItemID")
    End Function

    Public Sub AddBookingItemMaster(ByVal Item As ItemMaster, ByVal Description As String)
        Dim r As DataRow = NewRow("tblBookingItemMaster")
        ' The BookingItemID key is assigned by NewKey before the row is added.
        NewKey(r, "BookingItemID")
        r("ItemName") = Item.ItemName
        r("Description") = Description
        ' New booking items start without a flat rate charge.
        r("FlatRateCharge") = False
        AddRow(r)
    End Sub
End Class

Partial Public Class OTIISDataView

    ''' <summary>A row of the pre-approval list of a country (view_OfficePreApproval).</summary>
    Public Class view_OfficePreApprovalRow
        Inherits DataRow

        Friend Sub New(ByVal Builder As DataRowBuilder)
            MyBase.New(Builder)
        End Sub
    End Class

    Friend Class view_OfficePreApprovalDataTable
        Inherits DataTable

        ''' <summary>
        ''' Only column names and types are copied from the source table, not keys, constraints or
        ''' expressions.
        ''' </summary>
        Friend Sub New(ByVal Source As DataTable)
            MyBase.New("view_OfficePreApproval")
            For Each c As DataColumn In Source.Columns
                Columns.Add(c.ColumnName, c.DataType)
            Next
        End Sub

        ''' <summary>
        ''' DataTable calls this for each new row, so every row added to this table, including by
        ''' Rows.Add with an item array, is a view_OfficePreApprovalRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal Builder As DataRowBuilder) As DataRow
            Return New view_OfficePreApprovalRow(Builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(view_OfficePreApprovalRow)
        End Function
    End Class
End Class

Partial Public Class OfficePreApproval

    ''' <summary>The pre-approval of a row of the country's list.</summary>
    Public Sub New(ByVal Row As OTIISDataView.view_OfficePreApprovalRow)
        ' Maps a copied list row back to the live tblOfficePreApproval row by AuthCode and
        ' CountryCode, so edits through this object reach the source table rather than the copy.
        MyBase.New(FirstRow("tblOfficePreApproval", "AuthCode=" & Q(Row("AuthCode")) & " AND CountryCode=" & Q(Row("CountryCode"))))
    End Sub

    Public Property Approver() As String
        Get
            Return GetStr("Approver")
        End Get
        Set(ByVal Value As String)
            [Set]("Approver", Value)
        End Set
    End Property

    ''' <summary>The months the discount runs (Term).</summary>
    Public Property DiscountTerm() As Integer
        Get
            ' The discount term is stored in the Term column.
            Return [Get]("Term")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Term", Value)
        End Set
    End Property

    Public Property Factor() As Integer
        Get
            Return [Get]("Factor")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Factor", Value)
        End Set
    End Property

    ''' <summary>Active (it may be used).</summary>
    Public Property Status() As Boolean
        Get
            Return [Get]("Status")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Status", Value)
        End Set
    End Property
End Class

Partial Public Class Country

    Private Function PreApprovalFilter() As String
        ' Called before any query so that the country's codes are merged from the database when
        ' none are held yet; a country with no codes is fetched again on every call.
        If FirstRow("tblOfficePreApproval", "CountryCode=" & Q(CountryCode)) Is Nothing Then MergeRows(Sys.DB.GetOfficePreApprovalCode(CountryCode))
        Return "CountryCode=" & Q(CountryCode)
    End Function

    ''' <summary>The country's pre-approval codes (only the active ones with ActiveOnly).</summary>
    Public Function GetAllOfficePreApproval(ByVal ActiveOnly As Boolean) As DataView
        ' With ActiveOnly False the extra filter part is empty, so inactive codes are listed as
        ' well.
        Dim src As DataView = View("tblOfficePreApproval", AndFilter(PreApprovalFilter(), If(ActiveOnly, "Status=True", "")), "AuthCode")
        ' The rows are copied, in AuthCode order, into the typed table so the returned view's rows
        ' are view_OfficePreApprovalRow; that copy does not follow later changes to
        ' tblOfficePreApproval.
        Dim t As New OTIISDataView.view_OfficePreApprovalDataTable(src.Table)
        For Each v As DataRowView In src
            t.Rows.Add(v.Row.ItemArray)
        Next
        ' The copies are marked unchanged so the new table does not hold them as pending
        ' additions.
        t.AcceptChanges()
        Return New DataView(t, "", "AuthCode", DataViewRowState.CurrentRows)
    End Function

    Public Function GetOfficePreApproval(ByVal AuthCode As String) As OfficePreApproval
        ' The AuthCode is trimmed before matching, so a code typed with surrounding spaces still
        ' matches; a Nothing AuthCode raises a NullReferenceException.
        Dim r As DataRow = FirstRow("tblOfficePreApproval", AndFilter(PreApprovalFilter(), "AuthCode=" & Q(AuthCode.Trim)))
        If r Is Nothing Then Return Nothing
        Return New OfficePreApproval(r)
    End Function

    Public Sub AddOfficePreApproval(ByVal AuthCode As String, ByVal DiscountRate As Decimal, ByVal Factor As Integer, ByVal DiscountTerm As Integer, ByVal Status As Boolean)
        ' Called for its load, so the country's existing codes are in memory before the new row
        ' joins them.
        PreApprovalFilter()
        Dim r As DataRow = NewRow("tblOfficePreApproval")
        r("AuthCode") = AuthCode
        r("CountryCode") = CountryCode
        r("DiscountRate") = DiscountRate
        r("Factor") = Factor
        r("Term") = DiscountTerm
        r("Status") = Status
        ' The approver starts as the user who adds the code and can be changed through
        ' OfficePreApproval.Approver.
        r("Approver") = Sys.Username
        r("DateCreated") = OTIISServerTime
        AddRow(r)
    End Sub
End Class

''' <summary>The wall ports of a site (tblWallPort).</summary>
Public Class WallPortView
    Inherits OTIISDataView

    Friend Sub New(ByVal Filter As String)
        ' Rows come from tblWallPort under the caller's filter, sorted by WallPortNo, which is the
        ' order Index follows.
        MyBase.New("tblWallPort", Filter, "WallPortNo")
    End Sub

    Public Function GetWallPort(ByVal Index As Integer) As WallPort
        Return New WallPort(RowAt(Index))
    End Function
End Class

Partial Public Class WallPort

    Public Sub Delete()
        ' Marks the wall port's row deleted.
        _Row.Delete()
    End Sub
End Class

''' <summary>The contacts of a site's clients that have an online (hot desk) account.</summary>
Public Class ContactView
    Inherits OTIISDataView

    Friend Sub New(ByVal Filter As String)
        ' Sorted by HottdeskID, which is the order GetContact's Index follows.
        MyBase.New("tblContact", Filter, "HottdeskID")
    End Sub

    Public Function GetContact(ByVal Index As Integer) As Contact
        Return New Contact(RowAt(Index))
    End Function
End Class

Partial Public Class Site

    ''' <summary>The contacts with an online account of the site's clients, filtered by Criteria (a row filter).</summary>
    Public Function GetAllHottdeskUsers(Optional ByVal Criteria As String = "") As ContactView
        Dim ids As New List(Of String)
        ' Collects every client whose DefaultSite is this site; a site with none gives a ClientID
        ' IS NULL filter instead of an empty IN () list.
        For Each r As DataRow In Rows("tblClient", "DefaultSite=" & Q(SiteID))
            ids.Add(Q(r("ClientID")))
        Next
        Dim Clients As String = If(ids.Count = 0, "ClientID IS NULL", "ClientID IN (" & String.Join(",", ids.ToArray()) & ")")
        ' Criteria is wrapped in parentheses before being joined, so a criterion such as A OR B is
        ' kept apart from the client and HottdeskID conditions; an empty Criteria passes an empty
        ' part.
        Return New ContactView(AndFilter(Clients, "HottdeskID IS NOT NULL AND HottdeskID <> ''", If(Criteria.Length = 0, "", "(" & Criteria & ")")))
    End Function
End Class
