''' <summary>The system's catalogue, code tables, task-timer tables and credential searches.</summary>
Partial Public Class OTIISSystem

    Public ReadOnly Property ActivityGroups() As List(Of ActivityGroup)
        Get
            ' Each read wraps a fresh list of objects around the current rows sorted by Code.
            ' Adding to or removing from the list itself changes nothing in the DataSet.
            Return Wrap(Rows("tblActivityGroup", "", "Code"), Function(r) New ActivityGroup(r))
        End Get
    End Property

    Public ReadOnly Property ActivityGroupCount() As Integer
        Get
            Return Rows("tblActivityGroup", "", "Code").Length
        End Get
    End Property

    ''' <summary>
    ''' The Count properties and the index getters repeat the same filter and sort, which keeps an
    ''' index taken from a Count in step with its getter. An index out of range throws.
    ''' </summary>
    Public Function GetActivityGroup(ByVal Index As Integer) As ActivityGroup
        Return New ActivityGroup(Rows("tblActivityGroup", "", "Code")(Index))
    End Function

    Public ReadOnly Property InvoiceGroupCount() As Integer
        Get
            Return Rows("tblInvoiceGroup", "", "InvoiceGroup").Length
        End Get
    End Property

    Public Function GetInvoiceGroup(ByVal Index As Integer) As InvoiceGroup
        Return New InvoiceGroup(Rows("tblInvoiceGroup", "", "InvoiceGroup")(Index))
    End Function

    ''' <summary>
    ''' Although Shared, it still reads the current system's DataSet through Rows, so it needs a
    ''' loaded system just like the instance members.
    ''' </summary>
    Public Shared ReadOnly Property ItemMasterCount() As Integer
        Get
            Return Rows("tblItemMaster", "", "ItemCode").Length
        End Get
    End Property

    Public Shared Function GetItemMaster(ByVal Index As Integer) As ItemMaster
        Return New ItemMaster(Rows("tblItemMaster", "", "ItemCode")(Index))
    End Function

    Public ReadOnly Property ChargeTypeCount() As Integer
        Get
            Return Rows("tblChargeType", "", "ChargeType").Length
        End Get
    End Property

    Public Function GetChargeType(ByVal Index As Integer) As ChargeType
        Return New ChargeType(Rows("tblChargeType", "", "ChargeType")(Index))
    End Function

    Public ReadOnly Property ChargeUnitCount() As Integer
        Get
            Return Rows("tblChargeUnit", "", "UnitCode").Length
        End Get
    End Property

    Public Function GetChargeUnit(ByVal Index As Integer) As ChargeUnit
        Return New ChargeUnit(Rows("tblChargeUnit", "", "UnitCode")(Index))
    End Function

    Public ReadOnly Property ClientTypes() As List(Of ClientType)
        Get
            Return Wrap(Rows("tblClientType", "", "ClientType"), Function(r) New ClientType(r))
        End Get
    End Property

    Public ReadOnly Property ClientTypeCount() As Integer
        Get
            Return Rows("tblClientType", "", "ClientType").Length
        End Get
    End Property

    Public Function GetClientType(ByVal Index As Integer) As ClientType
        Return New ClientType(Rows("tblClientType", "", "ClientType")(Index))
    End Function

    Public ReadOnly Property CreditCards() As ArrayList
        Get
            ' The typed list is copied into an ArrayList, sorted by CardTypeID like
            ' CreditCardTypeCount and GetCreditCard.
            Return New ArrayList(Wrap(Rows("tblCreditCard", "", "CardTypeID"), Function(r) New CreditCardType(r)))
        End Get
    End Property

    Public ReadOnly Property CreditCardTypeCount() As Integer
        Get
            Return Rows("tblCreditCard", "", "CardTypeID").Length
        End Get
    End Property

    Public Function GetCreditCard(ByVal Index As Integer) As CreditCardType
        Return New CreditCardType(Rows("tblCreditCard", "", "CardTypeID")(Index))
    End Function

    Public ReadOnly Property DepartmentCount() As Integer
        Get
            Return Rows("tblDepartment", "", "DepartmentCode").Length
        End Get
    End Property

    Public Function GetDepartment(ByVal Index As Integer) As Department
        Return New Department(Rows("tblDepartment", "", "DepartmentCode")(Index))
    End Function

    Public ReadOnly Property JournalTypeCount() As Integer
        Get
            Return Rows("tblJournalType", "", "JournalTypeID").Length
        End Get
    End Property

    Public Function GetJournalType(ByVal Index As Integer) As JournalType
        Return New JournalType(Rows("tblJournalType", "", "JournalTypeID")(Index))
    End Function

    Public ReadOnly Property PaymentMethods() As List(Of PaymentMethod)
        Get
            Return Wrap(Rows("tblPaymentMethod", "", "PaymentCode"), Function(r) New PaymentMethod(r))
        End Get
    End Property

    Public ReadOnly Property PaymentMethodCount() As Integer
        Get
            Return Rows("tblPaymentMethod", "", "PaymentCode").Length
        End Get
    End Property

    Public Function GetPaymentMethod(ByVal Index As Integer) As PaymentMethod
        Return New PaymentMethod(Rows("tblPaymentMethod", "", "PaymentCode")(Index))
    End Function

    Public ReadOnly Property PaymentTypeCount() As Integer
        Get
            Return Rows("tblPaymentType", "", "PaymentCode").Length
        End Get
    End Property

    Public Function GetPaymentType(ByVal Index As Integer) As PaymentType
        Return New PaymentType(Rows("tblPaymentType", "", "PaymentCode")(Index))
    End Function

    Public ReadOnly Property ResourceTypeCount() As Integer
        Get
            Return Rows("tblResourceType", "", "ResourceTypeID").Length
        End Get
    End Property

    Public Function GetResourceType(ByVal Index As Integer) As ResourceType
        Return New ResourceType(Rows("tblResourceType", "", "ResourceTypeID")(Index))
    End Function

    Public ReadOnly Property StandardCodeCount() As Integer
        Get
            Return Rows("tblStandardCode", "", "StandardCode").Length
        End Get
    End Property

    Public Function GetStandardCode(ByVal Index As Integer) As StandardCode
        Return New StandardCode(Rows("tblStandardCode", "", "StandardCode")(Index))
    End Function

    Public Shared Function GetItemMaster(ByVal ItemID As String) As ItemMaster
        ' This overload takes the ItemID as text. An Integer argument picks the GetItemMaster that
        ' indexes by position instead.
        Return ItemMaster.Find(ItemID)
    End Function

    Public Function GetItemMasterByCode(ByVal ItemCode As String) As ItemMaster
        ' The code is matched against the loaded rows only. No match gives Nothing, and with
        ' duplicates the first row returned wins.
        Dim r As DataRow = FirstRow("tblItemMaster", "ItemCode=" & Q(ItemCode))
        If r Is Nothing Then Return Nothing
        Return New ItemMaster(r)
    End Function

    Public Function GetActivityGroup(ByVal ActivityID As String) As ActivityGroup
        ' This looks up by ActivityID through ActivityGroup.Find, while GetActivityGroupByCode
        ' searches the Code column instead.
        Return ActivityGroup.Find(ActivityID)
    End Function

    Public Function GetActivityGroupByCode(ByVal Code As String) As ActivityGroup
        Dim r As DataRow = FirstRow("tblActivityGroup", "Code=" & Q(Code))
        If r Is Nothing Then Return Nothing
        Return New ActivityGroup(r)
    End Function

    Public Function GetPaymentType(ByVal PaymentCode As String) As PaymentType
        Dim r As DataRow = FirstRow("tblPaymentType", "PaymentCode=" & Q(PaymentCode))
        If r Is Nothing Then Return Nothing
        Return New PaymentType(r)
    End Function

    ''' <summary>The client's default payment type: the first one.</summary>
    Public Function GetPaymentType() As PaymentType
        ' The literal 0 is an Integer, so this calls the index overload, not the PaymentCode one.
        ' The result is the payment type that sorts first by PaymentCode, and an empty table makes
        ' it throw.
        Return GetPaymentType(0)
    End Function

    Public Function GetStandardCode(ByVal Code As String) As StandardCode
        Dim r As DataRow = FirstRow("tblStandardCode", "StandardCode=" & Q(Code))
        If r Is Nothing Then Return Nothing
        Return New StandardCode(r)
    End Function

    Public ReadOnly Property AffinityRateCount() As Integer
        Get
            ' The query is unsorted, but it counts the same rows as the sorted query that
            ' GetAffinityRate indexes.
            Return Rows("tblAffinityRate").Length
        End Get
    End Property

    ''' <summary>The rate in % of the affinity programme at the index.</summary>
    Public Function GetAffinityRate(ByVal Index As Integer) As Integer
        ' Index 0 is the smallest rate, since the rows are sorted by AffinityRate ascending.
        Return CInt(Rows("tblAffinityRate", "", "AffinityRate")(Index)("AffinityRate"))
    End Function

    ''' <summary>The cards accepted for the currency: all but those of non-PCI countries using it.</summary>
    Public Function GetAvailableCreditCards(ByVal CurrencyCode As String) As ArrayList
        Return CreditCards
    End Function

#Region "Catalogue"

    Public Function GetAllActivityGroup() As DataView
        ' The views stay live on the DataSet table, so rows added or edited through the library
        ' show up without rebuilding the view.
        Return View("tblActivityGroup", "", "Code")
    End Function

    Public Function GetAllInvoiceGroup() As DataView
        Return View("tblInvoiceGroup", "", "InvoiceGroup")
    End Function

    Public Function GetAllItemMaster(ByVal Criteria As String) As DataView
        ' Blank criteria give an empty filter and so every item. Otherwise the text is matched
        ' anywhere in the code, name or description, with quotes and wildcard characters escaped.
        Return View("tblItemMaster", LikeFilter(Criteria, "ItemCode", "ItemName", "Description"), "ItemCode")
    End Function

    Public Sub AddActivityGroup(ByVal Code As String, ByVal Description As String, ByVal InvoiceGroup As InvoiceGroup)
        Dim r As DataRow = NewRow("tblActivityGroup")
        ' ActivityID is text, so the next number is taken from its value converted to Int32. With
        ' IDs "9" and "10", the numeric maximum is 10 and the new ID is "11", whereas a text
        ' maximum would give "9". An empty table gives "1", and an ID that is not a number makes
        ' the conversion fail.
        r("ActivityID") = NextID("tblActivityGroup", "Convert(ActivityID, 'System.Int32')").ToString
        r("Code") = Code
        r("Description") = Description
        ' The invoice group must not be Nothing; only its ID is stored.
        r("InvoiceID") = InvoiceGroup.InvoiceID
        AddRow(r)
    End Sub

    Public Sub AddInvoiceGroup(ByVal InvoiceCode As String, ByVal Description As String)
        Dim r As DataRow = NewRow("tblInvoiceGroup")
        ' This uses the same numbering as AddActivityGroup, applied to InvoiceID.
        r("InvoiceID") = NextID("tblInvoiceGroup", "Convert(InvoiceID, 'System.Int32')").ToString
        r("InvoiceGroup") = InvoiceCode
        r("Description") = Description
        AddRow(r)
    End Sub

    ''' <summary>A new catalogue item, added to the DataSet by AddItemMaster.</summary>
    Public Function GetNewItemMasterObject() As ItemMaster
        Dim r As DataRow = NewRow("tblItemMaster")
        ' Only IDs beginning with IM are counted. SUBSTRING in a DataColumn expression is 1-based,
        ' so starting at 3 skips the prefix. With IM000041 as the highest, the new ID is IM000042;
        ' with none, it is IM000001.
        r("ItemID") = "IM" & NextID("tblItemMaster", "Convert(Substring(ItemID, 3, 10), 'System.Int32')", "ItemID LIKE 'IM%'").ToString("000000")
        r("ItemType") = CInt(OTIISItemType.Miscellaneous)
        r("Discount") = False
        r("TaskTimer") = False
        r("LoyaltyCredit") = False
        ' The row is not yet in tblItemMaster and is saved only after AddItemMaster.
        Return New ItemMaster(r)
    End Function

    Public Sub AddItemMaster(ByVal Item As ItemMaster)
        ' Adding an item that is already in the table does nothing, so the call can be repeated.
        If Item._Row.RowState = DataRowState.Detached Then AddRow(Item._Row)
    End Sub

    ''' <summary>The items available on sites, with their site and offset.</summary>
    Public Function GetAllAvailableItems() As AvailableItemView
        Return New AvailableItemView()
    End Function

    ''' <summary>Adds the available items of the other sites (GetAllAvailableItems) to those of the loaded site.</summary>
    Public Sub LoadAvailableItems()
        ' This needs a current site, whose SiteID is passed to the database call; the result goes
        ' into the DataSet through LoadTables.
        LoadTables(_DB.GetAllAvailableItems(_CurrentSite.SiteID), True)
    End Sub

    ''' <summary>Which sites offer the item: one row per site, ticked where it is available.</summary>
    Public Function GetAllItemAllocations(ByVal Item As ItemMaster) As AvailableItemAllocationView
        Return New AvailableItemAllocationView(Item)
    End Function

    ''' <summary>
    ''' Reads the item prices and the site's available items, and returns the site's price list
    ''' (tblAvailableItemList: item, activity, current and task-timer price, mark-up).
    ''' </summary>
    Public Function GetItemPriceListView(ByVal Site As Site) As DataView
        ' Both reads run on every call, before the list is built, so the site's available items
        ' and prices are those just loaded from the database.
        LoadTables(_DB.GetOTIISItemPriceDataSet(Date.MinValue.ToString("yyMMdd")), True)
        LoadTables(_DB.GetOTIISAvailableItemDataSet(Site.SiteID, Date.MinValue.ToString("yyMMdd")), True)
        ' The list is a standalone table outside the DataSet. Edits to the returned view are not
        ' saved by SaveChanges, and each call builds a new table.
        Dim t As New DataTable("tblAvailableItemList")
        For Each c As String In New String() {"ItemID", "ItemCode", "ItemName", "ActivityCode", "Note"}
            t.Columns.Add(c, GetType(String))
        Next
        t.Columns.Add("CurrentPrice", GetType(Decimal))
        t.Columns.Add("TaskTimerPrice", GetType(Decimal))
        t.Columns.Add("MarkUp", GetType(Decimal))
        t.Columns.Add("TaskTimerItem", GetType(Boolean))
        For i As Integer = 0 To Site.AvailableItemCount - 1
            Dim a As AvailableItem = Site.GetAvailableItem(i)
            ' Values are passed in column order, so the item's Description fills the Note column.
            ' A NULL MarkUp is carried over as DBNull.
            t.Rows.Add(a.ItemID, a.ItemCode, a.ItemName, a.ActivityCode, a.Description, a.CurrentPrice(), a.TaskTimerPrice, a._Row("MarkUp"), a.IsTaskTimerItem)
        Next
        Return t.DefaultView
    End Function

#End Region

#Region "Task timer and site texts"

    Public Sub AddTaskTimerGroup(ByVal Title As String, ByVal Description As String)
        Dim r As DataRow = NewRow("tblTaskTimerGroup")
        r("Title") = Title
        r("Description") = Description
        AddRow(r)
    End Sub

    Public Function GetAllTaskTimerGroups() As DataView
        Return View("tblTaskTimerGroup", "", "GroupID")
    End Function

    Public Sub AddSecurityGroup(ByVal GroupName As String)
        Dim r As DataRow = NewRow("tblSecurityGroup")
        r("GroupName") = GroupName
        ' The group name doubles as its description, and the report access level starts at 0.
        r("Description") = GroupName
        r("ReportAccessLevel") = 0
        AddRow(r)
    End Sub

    Public Sub AddStandardCode(ByVal Code As String)
        Dim r As DataRow = NewRow("tblStandardCode")
        r("StandardCode") = Code
        AddRow(r)
    End Sub

    Public Function GetAllStandardCodes(Optional ByVal Criteria As String = "") As DataView
        Return View("tblStandardCode", LikeFilter(Criteria, "StandardCode"), "StandardCode")
    End Function

    ''' <summary>Reads the standard descriptions once: they are not part of the user's DataSet.</summary>
    Friend Sub LoadStandardDescriptions()
        ' The test is on current rows, so a table that is missing or still empty is read again.
        ' When the database has no descriptions, the read repeats on every call.
        If Rows("tblStandardDescription").Length = 0 Then LoadTables(_DB.GetStandardDescriptionData())
    End Sub

    Public Function GetAllStandardDescription() As DataView
        LoadStandardDescriptions()
        Return View("tblStandardDescription", "", "StandardCode, DescriptionNo")
    End Function

    Public Function GetAllStandardDescription(ByVal Code As String, ByVal LanguageID As Integer, ByVal CountryCode As String) As DataView
        LoadStandardDescriptions()
        ' All three conditions must match. LanguageID is written into the filter as a number,
        ' while the text values go through Q.
        Return View("tblStandardDescription", "StandardCode=" & Q(Code) & " AND LanguageID=" & LanguageID & " AND CountryCode=" & Q(CountryCode), "DescriptionNo")
    End Function

    ''' <summary>The task-timer items (catalogue items charged by the task timer).</summary>
    Public Function GetAllTaskTimerItemView(ByVal Criteria As String) As DataView
        ' AndFilter drops the empty search condition, so blank criteria list every item that has
        ' TaskTimer set.
        Return View("tblItemMaster", AndFilter("TaskTimer=True", LikeFilter(Criteria, "ItemCode", "ItemName")), "ItemCode")
    End Function

    Public Function GetAllTaskTimerItemView(ByVal Criteria As String, ByVal Group As ActivityGroup) As DataView
        ' A Group of Nothing leaves out the activity condition rather than matching nothing.
        Return View("tblItemMaster", AndFilter("TaskTimer=True", IIf(Group Is Nothing, "", "ActivityID=" & Q(Group.ActivityID)), LikeFilter(Criteria, "ItemCode", "ItemName")), "ItemCode")
    End Function

    Public Function GetAllTaskTimerOffSetView(ByVal Item As ItemMaster, ByVal Site As Site) As DataView
        ' Offsets are kept per country, so the site only supplies its country's code here.
        Return View("tblTaskTimerOffSet", "ItemID=" & Q(Item.ItemID) & " AND CountryCode=" & Q(Site.Country.CountryCode), "GroupID")
    End Function

    Public Function GetAllSiteContents(ByVal LanguageID As Integer, ByVal Country As Country, ByVal Criteria As String) As DataView
        ' Unlike the standard descriptions, these texts are read again on every call.
        LoadTables(_DB.GetAllSiteContents()) ' the stored texts, which the log-in does not read
        Dim ids As New List(Of String) ' the country's sites; with no country (- View All -) every site
        If Country IsNot Nothing Then Country.Sites.ForEach(Sub(x) ids.Add(Q(x.SiteID)))
        ' There are three cases. No country gives no site condition. A country without sites gives
        ' 1=0, which matches nothing. Otherwise the quoted IDs form an IN list, as in SiteID IN
        ' ('SYD01','SYD02').
        Dim SiteFilter As String = IIf(Country Is Nothing, "", IIf(ids.Count = 0, "1=0", "SiteID IN (" & String.Join(",", ids.ToArray()) & ")"))
        ' The language is compared with the LanguageCode column.
        Return View("tblSiteContent", AndFilter("LanguageCode=" & LanguageID, SiteFilter, LikeFilter(Criteria, "SiteID", "SiteName")), "SiteID")
    End Function

    ''' <summary>The site's name in the language, published on the web (tblSiteContent).</summary>
    Public Sub UpdateSiteName(ByVal SiteID As String, ByVal LanguageID As Integer, ByVal SiteName As String)
        ' The row is found by site and language in the loaded texts. When it is absent, a new row
        ' is made and added, so the in-memory list shows the new name either way.
        Dim r As DataRow = FirstRow("tblSiteContent", "SiteID=" & Q(SiteID) & " AND LanguageCode=" & LanguageID)
        If r Is Nothing Then
            r = NewRow("tblSiteContent")
            r("SiteID") = SiteID
            r("LanguageCode") = LanguageID
        End If
        r("SiteName") = SiteName
        If r.RowState = DataRowState.Detached Then AddRow(r)
        ' Site texts are written at once (stp_UpsertSiteContent); SaveChanges has no adapter for them.
        _DB.UpdateSiteContent(SiteID, LanguageID, SiteName)
        ' AcceptChanges runs only after the database write has returned, marking the row as
        ' unchanged so it is not left pending in the DataSet. If the write throws, the row keeps
        ' its edited state.
        r.AcceptChanges()
    End Sub

#End Region

#Region "Credentials"

    ''' <summary>The client contacts with a portal credential whose name matches, read from the database.</summary>
    Public Function SearchClientCredential(ByVal Criteria As String) As ClientCredentialView
        ' The search runs in the database with the criteria. The view's RowFilter is not set here,
        ' so the site, client-type and text filter apply only once RefreshRowFilter is called.
        Dim v As New ClientCredentialView(_DB.SearchClientCredential(Criteria).Tables(0))
        v.Criteria = Criteria
        Return v
    End Function

    Public Function SearchObretroCredential(ByVal Criteria As String) As ObretroCredentialView
        Dim v As New ObretroCredentialView()
        v.Criteria = Criteria
        ' Unlike the client search, this view filters the loaded tblObretroCredential, so its
        ' filter is applied at once.
        v.RefreshRowFilter()
        Return v
    End Function

#End Region

End Class

''' <summary>The items available on the sites (tblAvailableItem), filtered by item and country.</summary>
Partial Public Class AvailableItemView
    Inherits OTIISDataView

    Friend Sub New()
        ' There is no filter at first: every available-item row of every site is shown, ordered by
        ' SiteID and then ItemID.
        MyBase.New("tblAvailableItem", "", "SiteID, ItemID")
    End Sub

    Public Sub SetRowItemFilter(ByVal Item As ItemMaster, ByVal Country As Country)
        ' An item or country of Nothing drops that condition. With both Nothing, the filter is
        ' empty and all rows show.
        RowFilter = AndFilter(If(Item Is Nothing, "", "ItemID=" & Q(Item.ItemID)), If(Country Is Nothing, "", "CountryCode=" & Q(Country.CountryCode)))
    End Sub

    Public Function GetAvailableItem(ByVal Index As Integer) As AvailableItem
        Return New AvailableItem(RowAt(Index))
    End Function

    ''' <summary>Keeps the edited offset of the item (saved with the other changes).</summary>
    Public Sub Update(ByVal Item As AvailableItem)
        ' The offset was already written into the row through the AvailableItem. This only records
        ' who changed it and when; the change is saved later with the rest of the DataSet.
        OTIISObject.Stamp(Item._Row)
    End Sub
End Class

''' <summary>One row per site of the country with whether it offers the item; ApplyChanges puts the ticks into tblAvailableItem.</summary>
Partial Public Class AvailableItemAllocationView
    Inherits OTIISDataView

    Private _Item As ItemMaster
    ''' <summary>
    ''' This holds the last country set and is Nothing until the Country property is assigned.
    ''' </summary>
    Private _Country As Country

    Friend Sub New(ByVal Item As ItemMaster)
        ' The rows live in a table of their own, outside the DataSet, and stay empty until Country
        ' is set.
        MyBase.New(NewTable(), "", "SiteID")
        _Item = Item
    End Sub

    Private Shared Function NewTable() As DataTable
        Dim t As New DataTable("AvailableItemAllocation")
        t.Columns.Add("SiteID", GetType(String))
        t.Columns.Add("SiteName", GetType(String))
        t.Columns.Add("Allocated", GetType(Boolean))
        t.Columns.Add("OffSet", GetType(Decimal))
        Return t
    End Function

    ''' <summary>Setting the country lists its sites.</summary>
    Public Property Country() As Country
        Get
            Return _Country
        End Get
        Set(ByVal Value As Country)
            _Country = Value
            ' The list is rebuilt from scratch for each country, discarding any ticks not yet
            ' applied.
            Table.Clear()
            For Each s As Site In Value.Sites
                Dim a As AvailableItem = s.GetAvailableItem(_Item.ItemID)
                ' A site that already offers the item is ticked with its stored offset. A site
                ' that does not gets an unticked row with an offset of 1.
                Table.Rows.Add(s.SiteID, s.SiteName, a IsNot Nothing, If(a Is Nothing, 1D, a.OffSet))
            Next
            ' Accepting the rows marks them as unchanged, so only ticks made afterwards count as
            ' edits to the table.
            Table.AcceptChanges()
        End Set
    End Property

    Public Function GetAvailableItem(ByVal Index As Integer) As AvailableItem
        ' The item is read from the site itself, so the result reflects what is stored, not the
        ' tick. It is Nothing for a site that does not offer the item, even if that site's row is
        ' ticked.
        Return OTIISSystem.GetSite(CStr(RowAt(Index)("SiteID"))).GetAvailableItem(_Item.ItemID)
    End Function

    Public Sub SelectAll()
        ' The ticks change only the local table; nothing reaches tblAvailableItem until
        ' ApplyChanges runs.
        For Each r As DataRow In Table.Rows
            r("Allocated") = True
        Next
    End Sub

    Public Sub UnselectAll()
        For Each r As DataRow In Table.Rows
            r("Allocated") = False
        Next
    End Sub

    Public Sub ApplyChanges()
        ' Every row is applied, changed or not. A ticked site gets the item set up with the row's
        ' offset, and an unticked one has it removed.
        For Each r As DataRow In Table.Rows
            Dim s As Site = OTIISSystem.GetSite(CStr(r("SiteID")))
            If CBool(r("Allocated")) Then
                s.SetUpAvailableItem(_Item, CDec(r("OffSet")))
            Else
                s.RemoveAvailableItem(_Item.ItemID)
            End If
        Next
        ' Afterwards the rows count as unchanged again.
        Table.AcceptChanges()
    End Sub
End Class

''' <summary>Client contacts with portal credentials, filtered by site, client type and text.</summary>
Partial Public Class ClientCredentialView
    Inherits OTIISDataView

    ''' <summary>
    ''' These public fields feed RefreshRowFilter; changing them has no effect on the rows shown
    ''' until it is called.
    ''' </summary>
    Public Criteria As String = String.Empty
    Public SelectedSite As Site
    Public SelectedClientType As ClientType

    Friend Sub New(ByVal Table As DataTable)
        MyBase.New(Table, "", "Username")
    End Sub

    Public Sub RefreshRowFilter()
        Dim ids As New List(Of String)
        ' This finds the loaded clients that match the chosen site and client type. IIf evaluates
        ' both branches, hence the null-conditional on SiteID. With neither set, the filter is
        ' empty and every client qualifies.
        For Each c As DataRow In Rows("tblClient", AndFilter(IIf(SelectedSite Is Nothing, "", "DefaultSite=" & Q(SelectedSite?.SiteID)), If(SelectedClientType Is Nothing, "", "ClientType=" & CInt(SelectedClientType?.ID))))
            ids.Add(Q(c("ClientID")))
        Next
        ' No matching client gives 1=0, so the view shows nothing. Otherwise rows are limited to
        ' those clients' IDs and to usernames containing the criteria.
        RowFilter = AndFilter(IIf(ids.Count = 0, "1=0", "ClientID IN (" & String.Join(",", ids.ToArray()) & ")"), LikeFilter(Criteria, "Username"))
    End Sub

    Public Function GetContact(ByVal Index As Integer) As Contact
        Dim r As DataRow = RowAt(Index)
        ' The contact is found in the loaded tblContact by client and contact number, and the
        ' result is Nothing when it is not loaded.
        Dim c As DataRow = FirstRow("tblContact", "ClientID=" & Q(r("ClientID")) & " AND ContactNo=" & Q(r("ContactNo")))
        If c Is Nothing Then Return Nothing
        Return New Contact(c)
    End Function
End Class

''' <summary>Users with a personal credential (tblObretroCredential), filtered by site and text.</summary>
Partial Public Class ObretroCredentialView
    Inherits OTIISDataView

    Public Criteria As String = String.Empty
    Public SelectedSite As Site

    Friend Sub New()
        MyBase.New("tblObretroCredential", "", "OTIISUsername")
    End Sub

    Public Sub RefreshRowFilter()
        ' The text is matched against both the system username and the credential's username.
        Dim f As String = LikeFilter(Criteria, "OTIISUsername", "Username")
        If SelectedSite IsNot Nothing Then
            Dim names As New List(Of String)
            For Each u As DataRow In Rows("tblUserOnSite", "SiteID=" & Q(SelectedSite.SiteID))
                names.Add(Q(u("Username")))
            Next
            ' With a site chosen, only users listed on it in tblUserOnSite remain, and a site
            ' without users shows nothing.
            f = AndFilter(f, IIf(names.Count = 0, "1=0", "OTIISUsername IN (" & String.Join(",", names.ToArray()) & ")"))
        End If
        RowFilter = f
    End Sub

    Public Function GetUser(ByVal Index As Integer) As User
        ' The user is resolved through the system by the row's OTIISUsername.
        Return Sys.GetUser(CStr(RowAt(Index)("OTIISUsername")))
    End Function
End Class
