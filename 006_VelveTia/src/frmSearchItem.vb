' Shows a modal picker over the current site's available items. Each ShowAll entry point fixes a
' mode and an optional activity group, builds a DataTable snapshot of matching items, binds a
' DataView over it to the grid and opens the dialog. UpdateFilter rebuilds the view's RowFilter
' from three parts: the mode's start-up filter, the typed item-code prefix and the group chosen in
' the combo. It reruns on the search button, the Enter key or a combo change. Picking a row looks
' the item up by its ItemID and closes with OK, after which callers read SelectedItem or
' SelectedItemMaster.
Imports OTIISSystemLib.OTIISSystem
Imports OTIISSystemLib

Public Class frmSearchItem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilt by each ShowAll call; the grid is bound to it, so its sort and filter decide which
    ''' item a grid row index points to.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Set only by a successful selection; it stays Nothing when the dialog is closed without one,
    ''' and nothing resets it if the same instance is shown again.
    ''' </summary>
    Private _AvailableItem As AvailableItem


    ''' <summary>
    ''' Optional group that narrows the start-up filter; set by overloads that take one and not
    ''' cleared by the others, so it carries over on a reused instance.
    ''' </summary>
    Private _ActivityGroup As ActivityGroup
    Private _StartUpFilter As String = ""


    ''' <summary>
    ''' Chooses both the table builder and the extra clauses in GetStartUpFilter and UpdateFilter;
    ''' modes without their own case in GetStartUpFilter fall to its TaskTimer=0 default.
    ''' </summary>
    Private Enum Mode
        All = 0
        Consumable = 1
        Recurring = 2
        TaskTimer = 3
        PhoneItem = 4
        SmartOfficeItem = 5
        VirtualOffice = 6
        RecurringWithoutDiffType = 7
        Outgoing = 15
    End Enum
    Private _CurrentMode As Mode
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
    Friend ReadOnly Property SelectedItem() As AvailableItem
        Get
            Return _AvailableItem
        End Get
    End Property

    Friend ReadOnly Property SelectedItemMaster() As ItemMaster
        Get
            ' Resolves the master record through the system by the chosen item's ItemID, so a
            ' selection must have been made first.
            Return theSystem.GetItemMaster(_AvailableItem.ItemID)
        End Get
    End Property


    ''' <summary>
    ''' Every ShowAll entry point follows one order: set the mode, build theView, set the search
    ''' text, bind the grid, load the combo, filter, then block in ShowDialog until Select or Close.
    ''' </summary>
    Friend Sub ShowAllSmartOfficeItems()
        _CurrentMode = Mode.SmartOfficeItem
        GenerateSmartOfficeItemView()
        txtSearch.Text = String.Empty
        dgAvailableItem.DataSource = theView
        ' Loading the combo moves its index from -1 to 0, which raises SelectedIndexChanged and
        ' runs UpdateFilter, so theView must already exist at this point.
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllPhoneItems()
        _CurrentMode = Mode.PhoneItem
        GeneratePhoneItemView()
        txtSearch.Text = String.Empty
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllOutgoingItems()
        _CurrentMode = Mode.Outgoing
        ' Only outgoing items whose charge type is recurring enter this table.
        GenerateOutgoingItemView()
        txtSearch.Text = String.Empty
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllVirtualItems()
        _CurrentMode = Mode.VirtualOffice
        GenerateVirtualtemView()
        txtSearch.Text = ""
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllVirtualItems(ByVal Criteria As String)
        _CurrentMode = Mode.VirtualOffice
        GenerateVirtualtemView()
        ' Criteria is placed in the search box so that the first filter pass applies it as an
        ' ItemCode prefix.
        txtSearch.Text = Criteria
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub



    Friend Sub ShowAllConsumableItems(ByVal Criteria As String)
        _CurrentMode = Mode.Consumable
        GenerateViewTable()
        txtSearch.Text = Criteria
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub


    Friend Sub ShowAllConsumableItems(ByVal ActivityGroup As ActivityGroup)
        _CurrentMode = Mode.Consumable

        ' Kept so GetStartUpFilter limits rows to this group's ActivityCode, independently of the
        ' group picked in the combo.
        _ActivityGroup = ActivityGroup

        GenerateViewTable()
        txtSearch.Text = ""
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()

        UpdateFilter()
        Me.ShowDialog()

    End Sub
    Friend Sub ShowAllConsumableItems(ByVal ActivityGroup As ActivityGroup, ByVal Criteria As String)
        _CurrentMode = Mode.Consumable

        _ActivityGroup = ActivityGroup

        GenerateViewTable()
        txtSearch.Text = Criteria
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()

        UpdateFilter()
        Me.ShowDialog()

    End Sub

    Friend Sub ShowAllRecurringItemsWithoutDiffType(ByVal Criteria As String)
        _CurrentMode = Mode.RecurringWithoutDiffType
        ' Uses the full site table; the recurring-only and excluded-item-type limits come from
        ' UpdateFilter's RecurringWithoutDiffType clause.
        GenerateViewTable()
        txtSearch.Text = Criteria
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllRecurringItems(ByVal Criteria As String)
        _CurrentMode = Mode.Recurring
        GenerateViewTable()
        txtSearch.Text = Criteria
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllRecurringItems(ByVal ActivityGroup As ActivityGroup, ByVal Criteria As String)
        _CurrentMode = Mode.Recurring

        _ActivityGroup = ActivityGroup

        GenerateViewTable()
        txtSearch.Text = Criteria
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()

    End Sub

    Friend Sub ShowAllAvailableItems(ByVal ActivityGroup As ActivityGroup, ByVal Criteria As String)
        _CurrentMode = Mode.All

        _ActivityGroup = ActivityGroup

        GenerateViewTable()
        txtSearch.Text = Criteria
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub
    Friend Sub ShowAllAvailableItems(ByVal Criteria As String)
        _CurrentMode = Mode.All
        GenerateViewTable()
        txtSearch.Text = Criteria
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllTaskTimerItems()
        _CurrentMode = Mode.TaskTimer
        GenerateViewTable()
        txtSearch.Text = String.Empty
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllTaskTimerItems(ByVal Criteria As String)
        _CurrentMode = Mode.TaskTimer
        GenerateViewTable()
        txtSearch.Text = Criteria
        ' UpdateFilter below assigns RowFilter again, so the view ends up with the filter built
        ' there from the TaskTimer mode.
        theView.RowFilter = "TaskTimer=1"
        dgAvailableItem.DataSource = theView
        LoadActivityGroup()
        UpdateFilter()
        Me.ShowDialog()
    End Sub

    Private Sub dgAvailableItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgAvailableItem.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row; otherwise the whole row is
        ' highlighted to match the current cell.
        If dgAvailableItem.CurrentRowIndex > -1 Then
            dgAvailableItem.Select(dgAvailableItem.CurrentRowIndex)
        End If

    End Sub


    ''' <summary>
    ''' Index 0 is the View All entry, and each later index i maps to ActivityGroups item i-1, a
    ''' mapping UpdateFilter relies on.
    ''' </summary>
    Private Sub LoadActivityGroup()
        cboActivityGroup.Items.Clear()

        cboActivityGroup.Items.Add("- View All -")

        For Each anActivityGroup As ActivityGroup In Globals.theSystem.ActivityGroups
            cboActivityGroup.Items.Add(anActivityGroup.ActivityCode)

        Next


        cboActivityGroup.SelectedIndex = 0
    End Sub
    Private Sub cboActivityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged
        UpdateFilter()
    End Sub

    Private Sub GenerateVirtualtemView()
        theView = New DataView(GenerateVirtualTable())
    End Sub


    ''' <summary>
    ''' Copies only VirtualOffice items from the site's list into a fresh table with the shared
    ''' schema.
    ''' </summary>
    Private Function GenerateVirtualTable() As DataTable
        Dim table As DataTable
        table = GenerateSchema()

        Dim intCount As Integer
        Dim aRow As DataRow

        For intCount = 0 To (Globals.CurrentSite.AvailableItemCount - 1)
            Dim anAvailableItem As AvailableItem = Globals.CurrentSite.GetAvailableItem(intCount)
            If anAvailableItem.ItemType = OTIISItemType.VirtualOffice Then
                aRow = table.NewRow
                aRow("ItemName") = anAvailableItem.Description
                aRow("ItemCode") = anAvailableItem.ItemCode
                aRow("ItemID") = anAvailableItem.ItemID
                aRow("ItemType") = anAvailableItem.ItemType
                aRow("ActivityID") = anAvailableItem.ActivityCode
                aRow("ChargeType") = anAvailableItem.ChargeType
                aRow("TaskTimer") = anAvailableItem.IsTaskTimerItem

                table.Rows.Add(aRow)
            End If
        Next

        Return table
    End Function
    Private Sub GenerateViewTable()


        ' Holds every available item of the site, so any narrowing for the mode happens only
        ' through RowFilter. Sorting by ItemCode here is the only sort; views from the other
        ' builders show rows in site order.
        theView = New DataView(GenerateTable())


        theView.Sort = "ItemCode"


    End Sub

    Private Function GenerateTable() As DataTable
        Dim table As DataTable
        table = GenerateSchema()

        Dim intCount As Integer
        Dim aRow As DataRow

        For intCount = 0 To (Globals.CurrentSite.AvailableItemCount - 1)
            Dim anAvailableItem As AvailableItem = Globals.CurrentSite.GetAvailableItem(intCount)
            aRow = table.NewRow
            aRow("ItemName") = anAvailableItem.Description
            aRow("ItemCode") = anAvailableItem.ItemCode
            aRow("ItemID") = anAvailableItem.ItemID
            aRow("ItemType") = anAvailableItem.ItemType
            aRow("ActivityID") = anAvailableItem.ActivityCode
            aRow("ChargeType") = anAvailableItem.ChargeType
            aRow("TaskTimer") = anAvailableItem.IsTaskTimerItem
            table.Rows.Add(aRow)
        Next

        Return table
    End Function


    ''' <summary>
    ''' ItemType and ChargeType are Int64 so filters compare them as numbers, while ItemName,
    ''' ItemCode, ItemID and ActivityID default to string columns. That is why ActivityID is matched
    ''' against quoted literals.
    ''' </summary>
    Private Function GenerateSchema() As DataTable
        Dim table As New System.Data.DataTable("tblAvailableItemView")
        Dim col As DataColumn

        col = New DataColumn("ItemName")
        table.Columns.Add(col)

        col = New DataColumn("ItemCode")
        table.Columns.Add(col)

        col = New DataColumn("ItemID")
        table.Columns.Add(col)

        col = New DataColumn("ItemType", Type.GetType("System.Int64"))
        table.Columns.Add(col)

        col = New DataColumn("ActivityID")
        table.Columns.Add(col)

        col = New DataColumn("ChargeType", Type.GetType("System.Int64"))
        table.Columns.Add(col)

        col = New DataColumn("TaskTimer", Type.GetType("System.Boolean"))
        table.Columns.Add(col)


        Return table

    End Function

    ''' <summary>
    ''' Builds from the system's item masters rather than the site's available items, taking the
    ''' activity code and charge type from their nested objects.
    ''' </summary>
    Private Sub GenerateTaskTimerViewTable()
        theView = New DataView(GenerateTaskTimerTable())
        theView.Sort = "ItemCode"
    End Sub

    Private Function GenerateTaskTimerTable() As DataTable
        Dim table As DataTable
        table = GenerateSchema()

        Dim intCount As Integer
        Dim aRow As DataRow

        For intCount = 0 To (Globals.theSystem.ItemMasterCount - 1)
            Dim anItemMaster As ItemMaster = Globals.theSystem.GetItemMaster(intCount)
            aRow = table.NewRow
            aRow("ItemName") = anItemMaster.ItemName
            aRow("ItemCode") = anItemMaster.ItemCode
            aRow("ItemID") = anItemMaster.ItemID
            aRow("ItemType") = anItemMaster.ItemType
            ' Reads through ActivityGroup and ChargeType objects, so each item master needs both
            ' set.
            aRow("ActivityID") = anItemMaster.ActivityGroup.ActivityCode
            aRow("ChargeType") = anItemMaster.ChargeType.ChargeType
            aRow("TaskTimer") = anItemMaster.IsTaskTimerItem
            table.Rows.Add(aRow)
        Next

        Return table

    End Function

    Private Sub GenerateOutgoingItemView()
        theView = New DataView(GenerateOutgoingItemTable())

    End Sub

    Private Function GenerateOutgoingItemTable() As DataTable
        Dim table As DataTable
        table = GenerateSchema()


        Dim intCount As Integer
        Dim aRow As DataRow
        Dim anAvailableItem As AvailableItem
        For intCount = 0 To (Globals.CurrentSite.AvailableItemCount - 1)
            anAvailableItem = Globals.CurrentSite.GetAvailableItem(intCount)
            If anAvailableItem.ItemType = OTIISItemType.OutGoing And anAvailableItem.ChargeType = OTIISChargeType.Recurring Then
                aRow = table.NewRow
                aRow("ItemName") = anAvailableItem.Description
                aRow("ItemCode") = anAvailableItem.ItemCode
                aRow("ItemID") = anAvailableItem.ItemID
                aRow("ItemType") = anAvailableItem.ItemType
                aRow("ActivityID") = anAvailableItem.ActivityCode
                aRow("ChargeType") = anAvailableItem.ChargeType
                aRow("TaskTimer") = anAvailableItem.IsTaskTimerItem
                table.Rows.Add(aRow)
            End If
        Next

        Return table

    End Function
    Private Sub GeneratePhoneItemView()
        theView = New DataView(GeneratePhoneItemTable())

    End Sub

    ''' <summary>
    ''' Copies only Phone items; UpdateFilter adds the same ItemType condition again for this mode.
    ''' </summary>
    Private Function GeneratePhoneItemTable() As DataTable
        Dim table As DataTable
        table = GenerateSchema()


        Dim intCount As Integer
        Dim aRow As DataRow
        Dim anAvailableItem As AvailableItem
        For intCount = 0 To (Globals.CurrentSite.AvailableItemCount - 1)
            anAvailableItem = Globals.CurrentSite.GetAvailableItem(intCount)
            If anAvailableItem.ItemType = OTIISItemType.Phone Then
                aRow = table.NewRow
                aRow("ItemName") = anAvailableItem.Description
                aRow("ItemCode") = anAvailableItem.ItemCode
                aRow("ItemID") = anAvailableItem.ItemID
                aRow("ItemType") = anAvailableItem.ItemType
                aRow("ActivityID") = anAvailableItem.ActivityCode
                aRow("ChargeType") = anAvailableItem.ChargeType
                aRow("TaskTimer") = anAvailableItem.IsTaskTimerItem
                table.Rows.Add(aRow)
            End If
        Next

        Return table

    End Function

    Private Sub GenerateSmartOfficeItemView()
        theView = New DataView(GenerateSmartOfficeItemTable())

    End Sub

    Private Function GenerateSmartOfficeItemTable() As DataTable
        Dim table As DataTable
        table = GenerateSchema()


        Dim intCount As Integer
        Dim aRow As DataRow
        Dim anAvailableItem As AvailableItem
        For intCount = 0 To (Globals.CurrentSite.AvailableItemCount - 1)
            anAvailableItem = Globals.CurrentSite.GetAvailableItem(intCount)
            ' Either of the two smart office item types qualifies.
            If anAvailableItem.ItemType = OTIISItemType.SmartOfficeSubscriptionItems Or anAvailableItem.ItemType = OTIISItemType.SmartOfficeOtherItems Then
                aRow = table.NewRow
                aRow("ItemName") = anAvailableItem.Description
                aRow("ItemCode") = anAvailableItem.ItemCode
                aRow("ItemID") = anAvailableItem.ItemID
                aRow("ItemType") = anAvailableItem.ItemType
                aRow("ActivityID") = anAvailableItem.ActivityCode
                aRow("ChargeType") = anAvailableItem.ChargeType
                aRow("TaskTimer") = anAvailableItem.IsTaskTimerItem
                table.Rows.Add(aRow)
            End If
        Next

        Return table

    End Function
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        UpdateFilter()
    End Sub
    ''' <summary>
    ''' Builds the whole filter from scratch on each call, so earlier typed text or combo choices
    ''' never accumulate.
    ''' </summary>
    Private Sub UpdateFilter()

        ' A start-up filter that is blank after trimming, as Mode.All gives without a group, means
        ' the search prefix stands alone.
        If GetStartUpFilter().Trim.Length = 0 Then
            Select Case txtSearch.Text.Trim.Length
                Case 0
                    theView.RowFilter = ""
                Case Is > 0
                    ' Single quotes are doubled to fit inside the string literal, and the trailing
                    ' % makes it a prefix match: typing AB gives ItemCode Like 'AB%'.
                    theView.RowFilter = " ItemCode Like '" & EscapeLikeValue(txtSearch.Text.Trim.Replace("'", "''")) & "%'"

            End Select
        Else
            Select Case txtSearch.Text.Trim.Length
                Case 0
                    theView.RowFilter = GetStartUpFilter()
                Case Is > 0
                    ' Consumable mode without a group and search text AB gives " TaskTimer = 0 AND
                    ' ChargeType=" plus the OneOff charge type value, followed by " AND ItemCode
                    ' Like 'AB%'".
                    theView.RowFilter = GetStartUpFilter() & " AND" & " ItemCode Like '" & EscapeLikeValue(txtSearch.Text.Trim.Replace("'", "''")) & "%'"

            End Select
        End If


        ' These mode clauses begin with AND, so they depend on the filter so far being non-empty.
        ' Phone, smart office and RecurringWithoutDiffType modes get a non-blank start-up filter
        ' from the Case Else branch, with or without a group.
        If _CurrentMode = Mode.PhoneItem Then
            theView.RowFilter = theView.RowFilter & " AND ItemType =" & OTIISItemType.Phone
        ElseIf _CurrentMode = Mode.SmartOfficeItem Then
            theView.RowFilter = theView.RowFilter & " AND (ItemType =" & OTIISItemType.SmartOfficeOtherItems & " Or ItemType=" & OTIISItemType.SmartOfficeSubscriptionItems & ")"
        ElseIf _CurrentMode = Mode.RecurringWithoutDiffType Then
            ' Keeps recurring charge types while leaving out one-off, phone, virtual office and
            ' both smart office item types.
            theView.RowFilter = theView.RowFilter & " AND ChargeType=" & OTIISChargeType.Recurring & " AND (Not ItemType in (" & OTIISItemType.OneOff & ", " & OTIISItemType.Phone & ", " & OTIISItemType.VirtualOffice & ", " & OTIISItemType.SmartOfficeOtherItems & ", " & OTIISItemType.SmartOfficeSubscriptionItems & "))"
        End If

        ' The combo group is added on top of any fixed _ActivityGroup clause. For example,
        ' SelectedIndex 3 adds the ActivityCode of ActivityGroups item 2. The inner branch avoids
        ' a leading AND when nothing else filters the view.
        If cboActivityGroup.SelectedIndex > 0 Then
            If theView.RowFilter.Trim.Length > 0 Then
                theView.RowFilter = theView.RowFilter & " AND ActivityID = '" & CType(Globals.theSystem.ActivityGroups.Item(cboActivityGroup.SelectedIndex - 1), ActivityGroup).ActivityCode & "'"
            Else
                theView.RowFilter = theView.RowFilter & " ActivityID = '" & CType(Globals.theSystem.ActivityGroups.Item(cboActivityGroup.SelectedIndex - 1), ActivityGroup).ActivityCode & "'"
            End If
        End If
        ' Count reflects the view after the new filter, so it shows how many rows the grid now
        ' lists.
        StatusBarPanel1.Text = "No of Available Items:" & theView.Count

    End Sub

    ''' <summary>
    ''' Returns the base clause for the current mode, prefixed by the fixed activity group when one
    ''' was given. Mode.All without a group returns a single space, which UpdateFilter treats as
    ''' empty.
    ''' </summary>
    Private Function GetStartUpFilter() As String
        If Not _ActivityGroup Is Nothing Then
            Select Case _CurrentMode
                Case Mode.Consumable
                    Return " ActivityID='" & _ActivityGroup.ActivityCode & "' AND TaskTimer = 0 AND ChargeType=" & OTIISChargeType.OneOff & " "
                Case Mode.Recurring
                    Return " ActivityID='" & _ActivityGroup.ActivityCode & "' AND TaskTimer = 0 AND ChargeType=" & OTIISChargeType.Recurring & " "
                Case Mode.TaskTimer
                    Return " ActivityID='" & _ActivityGroup.ActivityCode & "' AND TaskTimer=1 "
                Case Mode.All
                    Return " ActivityID='" & _ActivityGroup.ActivityCode & "'"
                Case Else
                    Return " ActivityID='" & _ActivityGroup.ActivityCode & "' AND TaskTimer=0 "
            End Select
        Else
            Select Case _CurrentMode
                Case Mode.Consumable
                    Return " TaskTimer = 0 AND ChargeType=" & OTIISChargeType.OneOff & " "
                Case Mode.Recurring
                    Return " TaskTimer = 0 AND ChargeType=" & OTIISChargeType.Recurring & " "
                Case Mode.TaskTimer
                    Return " TaskTimer=1 "
                Case Mode.All
                    Return " "
                Case Else
                    Return " TaskTimer=0 "
            End Select
        End If
    End Function


    ''' <summary>
    ''' Handles both the Select button and a double-click on the grid.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgAvailableItem.DoubleClick
        If theView.Count <= 0 Then
            StatusBarPanel1.Text = "No matching record found"
            Exit Sub
        End If

        ' A grid with rows can still have no current row; -1 marks that case.
        If dgAvailableItem.CurrentRowIndex <= -1 Then
            StatusBarPanel1.Text = "No item is selected"
            Exit Sub
        End If

        ' The grid row index is applied to theView directly because the grid is bound to it and
        ' shows its sorted, filtered order. The ItemID text then picks the site item by ID rather
        ' than by position.
        _AvailableItem = Globals.CurrentSite.GetAvailableItem(CStr(theView.Item(dgAvailableItem.CurrentRowIndex).Item("ItemID")))
        ' When the lookup finds nothing, the dialog stays open and no result is set.
        If _AvailableItem Is Nothing Then
            OTIISMessageBox.Show("Item Not Found. Please contact your local support team", "Item Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' Setting OK lets the caller of ShowDialog tell a selection apart from a cancel.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown

        ' Enter runs the same filter as the search button.
        If e.KeyCode = Keys.Enter Then
            UpdateFilter()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Cancel leaves _AvailableItem as it was, so callers should check the dialog result before
        ' reading it.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
