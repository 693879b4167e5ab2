''' <summary>
''' A modal picker dialog lists one kind of record in a grid and hands the chosen record back to the
''' caller as a domain object. Each Show method records the kind in CurrentMode, swaps in the
''' matching grid table style, loads theView (optionally filtered) and blocks in ShowDialog. A
''' Select click, double-click or Enter key runs btnSelect_Click, which reads the key column of the
''' highlighted row, resolves it to an object according to CurrentMode, stores it in the matching
''' field and closes with DialogResult.OK. After ShowDialog returns, the caller reads the matching
''' read-only property.
''' </summary>
Public Class frmSearch

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Decides which key column btnSelect_Click reads and which lookup turns it into an object; the
    ''' Show methods shown here set only StandardCode, Site, SubClient, TaskTimerGroup, AllTaskTimer
    ''' and Client.
    ''' </summary>
    Private Enum Mode
        Client
        Item
        Activity
        ItemMaster
        SubClient
        AvailableTaskTimer
        AllTaskTimer
        TaskTimerGroup
        Site
        StandardCode
        VLAN
        SmartOffice
    End Enum

    ''' <summary>
    ''' Filled by whichever Show or Load method ran last and read by btnSelect_Click, so its rows
    ''' must line up with the grid's row indexes.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Result fields keep their values across calls and after a cancel, so a caller should check
    ''' DialogResult before trusting a property.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client
    Private _SubClient As OTIISSystemLib.SubClient
    Private _Item As OTIISSystemLib.AvailableItem
    Private _ActivityGroup As OTIISSystemLib.ActivityGroup
    Private _ItemMaster As OTIISSystemLib.ItemMaster
    Private _TaskTimerGroup As OTIISSystemLib.TaskTimerGroup
    Private _Site As OTIISSystemLib.Site
    Private _StandardCode As OTIISSystemLib.StandardCode
    Private _VLAN As OTIISSystemLib.VLAN
    Private CurrentMode As Mode

    ''' <summary>
    ''' Set only after btnSelect_Click has found the row; these getters do no lookup of their own.
    ''' </summary>
    Friend ReadOnly Property Client() As OTIISSystemLib.Client
        Get
            Return _Client
        End Get
    End Property
    Friend ReadOnly Property SubClient() As OTIISSystemLib.SubClient
        Get
            Return _SubClient
        End Get
    End Property
    Friend ReadOnly Property SelectedItem() As OTIISSystemLib.AvailableItem
        Get
            Return _Item
        End Get
    End Property
    Friend ReadOnly Property ActivityGroup() As OTIISSystemLib.ActivityGroup
        Get
            Return _ActivityGroup
        End Get
    End Property

    Friend ReadOnly Property ItemMaster() As OTIISSystemLib.ItemMaster
        Get
            Return _ItemMaster
        End Get
    End Property

    Friend ReadOnly Property TaskTimerGroup() As OTIISSystemLib.TaskTimerGroup
        Get
            Return _TaskTimerGroup
        End Get
    End Property

    Friend ReadOnly Property SelectedSite() As OTIISSystemLib.Site
        Get
            Return _Site
        End Get
    End Property

    Friend ReadOnly Property StandardCode() As OTIISSystemLib.StandardCode
        Get
            Return _StandardCode
        End Get
    End Property
    Friend ReadOnly Property VLAN() As OTIISSystemLib.VLAN
        Get
            Return _VLAN
        End Get
    End Property

    Friend Sub ShowAllStandardCodes()
        CurrentMode = Mode.StandardCode
        txtSearchItem.Text = "Search Item: Standard Code"
        txtToday.Text = Today.ToShortDateString
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle9)
        theView = Globals.theSystem.GetAllStandardCodes
        DataGrid1.DataSource = theView
        StatusBarPanel1.Text = "Select Standard Code"
        Me.Text = "O.T.I.I.S -Standard Code-"
        ' ShowDialog blocks until the form closes, so the selected object is ready in its property
        ' as soon as this method returns.
        Call ShowDialog()

    End Sub
    ''' <summary>
    ''' The string is passed to the system layer to narrow the list, and no RowFilter is set here,
    ''' unlike the Site and SubClient overloads.
    ''' </summary>
    Friend Sub ShowAllStandardCodes(ByVal StandardCode As String)
        CurrentMode = Mode.StandardCode
        txtSearchItem.Text = "Search Item: Standard Code"
        txtToday.Text = Today.ToShortDateString
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle9)
        theView = Globals.theSystem.GetAllStandardCodes(StandardCode)
        DataGrid1.DataSource = theView
        StatusBarPanel1.Text = "Select Standard Code"
        Me.Text = "O.T.I.I.S -Standard Code-"
        Call ShowDialog()

    End Sub
    Friend Sub ShowAllSite()
        CurrentMode = Mode.Site
        _Client = Client
        txtSearchItem.Text = "Search Item: Obretro Site"
        txtToday.Text = Today.ToShortDateString
        theView = Globals.theSystem.GetAllSites
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle8)
        DataGrid1.DataSource = theView
        Me.Text = "O.T.I.I.S -Obretro Site-"
        StatusBarPanel1.Text = "Select Obretro Site"
        Call ShowDialog()
    End Sub
    ''' <summary>
    ''' Criteria must not be Nothing because its Length is read; an empty string skips the filter
    ''' and shows every site.
    ''' </summary>
    Friend Sub ShowAllSite(ByVal Criteria As String)
        CurrentMode = Mode.Site
        _Client = Client
        txtSearchItem.Text = "Search Item: Obretro Site"
        txtToday.Text = Today.ToShortDateString
        theView = Globals.theSystem.GetAllSites
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle8)
        DataGrid1.DataSource = theView
        If Criteria.Length > 0 Then
            ' Quotes are doubled for the DataView expression and a trailing % makes it a prefix
            ' match, so "O'B" becomes "SiteName Like 'O''B%'".
            theView.RowFilter = "SiteName Like '" & Replace(Criteria, "'", "''") & "%'"
        End If
        Me.Text = "O.T.I.I.S -Obretro Site-"
        StatusBarPanel1.Text = "Select Obretro Site"
        Call ShowDialog()
    End Sub

    Friend Sub ShowAllSubClient(ByVal Client As OTIISSystemLib.Client)
        CurrentMode = Mode.SubClient
        ' Kept because btnSelect_Click resolves the chosen row through _Client.GetSubClient.
        _Client = Client
        txtSearchItem.Text = "Search Item: Sub Client"
        txtToday.Text = Today.ToShortDateString
        theView = Client.GetAllSubClients
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle5)
        DataGrid1.DataSource = theView
        ' Overwrites the date placed in txtToday a few lines earlier, so this box shows the owning
        ' client code.
        txtToday.Text = "Client: " & Client.ClientCode
        Me.Text = "O.T.I.I.S -Sub Client-"
        StatusBarPanel1.Text = "Select Sub Client"
        Call ShowDialog()
    End Sub
    Friend Sub ShowAllSubClient(ByVal Client As OTIISSystemLib.Client, ByVal Criteria As String)
        CurrentMode = Mode.SubClient
        _Client = Client
        txtSearchItem.Text = "Search Item: Sub Client"
        txtToday.Text = Today.ToShortDateString
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle5)
        theView = Client.GetAllSubClients
        ' An empty Criteria leaves the view unfiltered, as returned by GetAllSubClients.
        If Criteria.Length > 0 Then
            ' Limits rows to this client's ID and to sub client codes starting with the criteria;
            ' quotes are doubled before the text is passed to EscapeLikeValue.
            theView.RowFilter = "ClientID='" & Client.ClientID & "' AND SubClientCode Like '" & EscapeLikeValue(Replace(Criteria, "'", "''")) & "%'"
        End If
        DataGrid1.DataSource = theView
        txtToday.Text = "Client: " & Client.ClientCode
        Me.Text = "O.T.I.I.S -Sub Client-"
        StatusBarPanel1.Text = "Select Sub Client"
        Call ShowDialog()
    End Sub
    Friend Sub ShowTaskTimerGroup(ByVal Criteria As String)
        CurrentMode = Mode.TaskTimerGroup
        txtSearchItem.Text = "Search Item: TaskTimer Group"
        txtToday.Text = Today.ToShortDateString
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle7)
        theView = Globals.theSystem.GetAllTaskTimerGroups()
        ' Applied even when Criteria is empty, which leaves a pattern of just the % wildcard.
        theView.RowFilter = "Description Like '" & Replace(Criteria, "'", "''") & "%'"
        DataGrid1.DataSource = theView
        StatusBarPanel1.Text = "Select Task Timer Group"
        Me.Text = "O.T.I.I.S -TASK TIMER GROUP-"
        Call ShowDialog()
    End Sub
    Public Sub ShowAllTaskTimerItems(ByVal Criteria As String)
        CurrentMode = Mode.AllTaskTimer
        txtSearchItem.Text = "Search Item: TaskTimer Item"
        txtToday.Text = Today.ToShortDateString
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle4)
        ' Criteria goes straight to the system layer and no local filter is added.
        theView = Globals.theSystem.GetAllTaskTimerItemView(Criteria)
        DataGrid1.DataSource = theView
        Me.Text = "O.T.I.I.S -TASK TIMER ITEM-"
        StatusBarPanel1.Text = "Select Task Timer Item"
        Call ShowDialog()
    End Sub
    ''' <summary>
    ''' The selection later follows Mode.Client, which has no branch in btnSelect_Click, so the
    ''' dialog just closes with OK.
    ''' </summary>
    Friend Sub ShowAllTravellingClients()
        CurrentMode = Mode.Client
        txtSearchItem.Text = "Search Item: Travelling Client"
        ' Shows the server's date rather than the local machine's Today used by the other Show
        ' methods.
        txtToday.Text = OTIISSystemLib.Globals.OTIISServerTime.ToShortDateString
        DataGrid1.TableStyles.Clear()
        DataGrid1.TableStyles.Add(DataGridTableStyle1)
        Call LoadTravellingClientList()
        StatusBarPanel1.Text = "Select Travelling Client"
        Me.Text = "O.T.I.I.S -TRAVELLING CLIENTS-"
        Call ShowDialog()
    End Sub
    ''' <summary>
    ''' Each Load helper replaces theView and rebinds the grid together, keeping the two in step for
    ''' btnSelect_Click.
    ''' </summary>
    Private Sub LoadTravellingClientList()
        theview = Globals.CurrentSite.GetAllTravellingClients
        DataGrid1.DataSource = theview
    End Sub
    ''' <summary>
    ''' Builds the view from the site's in-memory available items rather than from a query; see
    ''' GenerateTable.
    ''' </summary>
    Private Sub LoadItemList()
        Call GenerateViewTable()
        DataGrid1.DataSource = theView
    End Sub
    Private Sub LoadActivityGroupList()
        theview = Globals.theSystem.GetAllActivityGroup
        DataGrid1.DataSource = theView
    End Sub
    Private Sub LoadVLANs()
        theview = Globals.CurrentSite.GetAllVLANs
        DataGrid1.DataSource = theView
    End Sub
    Private Sub DataGrid1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row; otherwise the whole row is
        ' highlighted so the selection is visible as a row, not a cell.
        If Me.DataGrid1.CurrentRowIndex > -1 Then
            DataGrid1.Select(DataGrid1.CurrentRowIndex)
        End If
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, DataGrid1.DoubleClick
        ' Two guards come first: an empty view, such as a filter that matches nothing, and a grid
        ' with no current row, each reported in the status bar without closing.
        If theView.Count <= 0 Then
            StatusBarPanel1.Text = "No matching record found"
            Exit Sub
        Else
            If DataGrid1.CurrentRowIndex = -1 Then
                StatusBarPanel1.Text = "No item is selected"
                Exit Sub
            End If
        End If

        ' Each branch reads a key column from the row of theView at the grid's current index and
        ' looks up the object; a failed lookup shows an error and returns, leaving the dialog
        ' open.
        If CurrentMode = Mode.Item Or CurrentMode = Mode.AvailableTaskTimer Then
            _Item = Globals.CurrentSite.GetAvailableItem(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("ItemID")))
            If _Item Is Nothing Then
                OTIISMessageBox.Show("Error: Item Not Found. Please contact your local support team", "Item Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.Activity Then
            _ActivityGroup = Globals.theSystem.GetActivityGroup(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("ActivityID")))
            If _ActivityGroup Is Nothing Then
                OTIISMessageBox.Show("Error: Activity Group Not Found. Please contact your local support team", "Activity Group Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.ItemMaster Then
            _ItemMaster = OTIISSystemLib.OTIISSystem.GetItemMaster(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("ItemID")))
            If _ItemMaster Is Nothing Then
                OTIISMessageBox.Show("Error: ItemMaster Not Found. Please contact your local support team", "Item Master Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.SubClient Then
            ' Depends on _Client having been set by ShowAllSubClient before the dialog opened.
            _SubClient = _Client.GetSubClient(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("SubClientCode")))
            If _SubClient Is Nothing Then
                OTIISMessageBox.Show("Error: Sub Client Not Found. Please contact your local support team", "Sub Client Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.AllTaskTimer Then
            ' AllTaskTimer mode resolves to an ItemMaster, not an AvailableItem, so the result is
            ' read through the ItemMaster property.
            _ItemMaster = OTIISSystemLib.OTIISSystem.GetItemMaster(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("ItemID")))
            If _ItemMaster Is Nothing Then
                OTIISMessageBox.Show("Error: ItemMaster Not Found. Please contact your local support team", "Sub Client Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.TaskTimerGroup Then
            _TaskTimerGroup = Globals.theSystem.GetTaskTimerGroup(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("GroupID")))
            If _TaskTimerGroup Is Nothing Then
                OTIISMessageBox.Show("Error: TaskTimer Group Not Found. Please contact your local support team", "Sub Client Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.Site Then
            _Site = OTIISSystemLib.OTIISSystem.GetSite(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("SiteID")))
            If _Site Is Nothing Then
                OTIISMessageBox.Show("Error: Site Not Found. Please contact your local support team", "Site Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.StandardCode Then
            _StandardCode = Globals.theSystem.GetStandardCode(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("StandardCode")))
            If _StandardCode Is Nothing Then
                OTIISMessageBox.Show("Error: Standard Code Not Found. Please contact your local support team", "Code Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.VLAN Then
            ' Builds the VLAN straight from the underlying typed row with no lookup, so the view
            ' must wrap tblVLAN rows, as the view loaded by LoadVLANs does.
            _VLAN = New OTIISSystemLib.VLAN(CType(theView.Item(DataGrid1.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblVLANRow))
            If _VLAN Is Nothing Then
                OTIISMessageBox.Show("Error: VLAN Not Found. Please contact your local support team", "VLAN Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf CurrentMode = Mode.SmartOffice Then
            ' SmartOffice uses the same ItemID lookup as Item mode and stores its result in the
            ' same field, read through SelectedItem.
            _Item = Globals.CurrentSite.GetAvailableItem(CStr(theView.Item(DataGrid1.CurrentRowIndex).Item("ItemID")))
            If _Item Is Nothing Then
                OTIISMessageBox.Show("Error: Smart Office is not available at this site. Please contact your local support team", "Site Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If
        ' Reached only after a successful lookup (or when no branch matched), so OK tells the
        ' caller the property for CurrentMode is filled.
        Me.DialogResult = DialogResult.OK
        Call Me.Close()
    End Sub

    Private Sub DataGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        Call btnSelect_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Enter from either the grid or the form goes through the same select path as the button.
    ''' </summary>
    Private Sub DataGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGrid1.KeyDown, MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call btnSelect_Click(sender, e)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Cancel does not clear earlier results; the caller must rely on the returned
        ' DialogResult.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub GenerateViewTable()
        theView = New DataView(GenerateTable)
    End Sub
    ''' <summary>
    ''' Walks the current site's available items by index from 0 to AvailableItemCount - 1 and
    ''' copies each into one row; with no items the loop does not run and the empty table is
    ''' returned.
    ''' </summary>
    Private Function GenerateTable() As DataTable
        Dim Table As DataTable = GenerateSchema()
        Dim ItemRow As DataRow
        Dim Count As Integer
        Dim Item As OTIISSystemLib.AvailableItem
        For Count = 0 To Globals.CurrentSite.AvailableItemCount - 1
            Item = Globals.CurrentSite.GetAvailableItem(Count)
            ItemRow = Table.NewRow
            ItemRow("ItemName") = Item.ItemName
            ItemRow("ItemCode") = Item.ItemCode
            ItemRow("ItemID") = Item.ItemID
            ItemRow("ItemType") = Item.ItemType
            ' The ActivityID column is filled from ActivityCode.
            ItemRow("ActivityID") = Item.ActivityCode
            ItemRow("ChargeType") = Item.ChargeType
            ItemRow("TaskTimer") = Item.IsTaskTimerItem
            Table.Rows.Add(ItemRow)
        Next
        Return Table
    End Function

    ''' <summary>
    ''' Columns created without a type default to String; ItemType and ChargeType are Int64 and
    ''' TaskTimer is Boolean, so sorting and filtering on those columns compare as numbers and
    ''' booleans.
    ''' </summary>
    Private Function GenerateSchema() As DataTable
        Dim Table As New DataTable("tblAvailableItemView")
        Dim Col As DataColumn
        Col = New DataColumn("ItemName")
        Table.Columns.Add(Col)
        Col = New DataColumn("ItemCode")
        Table.Columns.Add(Col)
        Col = New DataColumn("ItemID")
        Table.Columns.Add(Col)
        Col = New DataColumn("ItemType", System.Type.GetType("System.Int64"))
        Table.Columns.Add(Col)
        Col = New DataColumn("ActivityID")
        Table.Columns.Add(Col)
        Col = New DataColumn("ChargeType", System.Type.GetType("System.Int64"))
        Table.Columns.Add(Col)
        Col = New DataColumn("TaskTimer", System.Type.GetType("System.Boolean"))
        Table.Columns.Add(Col)
        Return Table
    End Function
End Class
