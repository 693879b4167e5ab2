' Runs a dialog where the user picks an available item, an optional task timer group and an
' hourly-rate flag, then either adds a manual item under a master record or changes an existing
' manual item. ShowAdd and ShowEdit fill the fields, load the group list and only then attach the
' group and checkbox handlers before showing the form. Every change of item code, group or hourly
' flag goes back through UpdateItemDetails, which recomputes the displayed price and hourly price.
' On OK, ValidateEntry gates the save, the change goes to CurrentSite or to the held item, and
' DTManualItem_Updated is raised before the form closes and disposes itself.
Imports OTIISSystemLib
Public Class frmDTManualItem

    Private _DTItem As DTManualItem
    Private _DTItemMaster As DTManualItemMaster
    ''' <summary>
    ''' Multiplier for the hourly price when the hourly box is ticked; a current price of 10 shows
    ''' an hourly price of 60.
    ''' </summary>
    Private Const CalcFactor As Integer = 6
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

    ''' <summary>
    ''' Decides whether LoadTaskTimerGroup preselects the edited item's group and whether OK adds
    ''' through CurrentSite or changes _DTItem in place; _DTItemMaster is set only in Add mode and
    ''' _DTItem only in Edit mode.
    ''' </summary>
    Private CurrentMode As Mode

    Friend Event DTManualItem_Updated()

    Private ReadOnly Property SelectedTSGroup() As TaskTimerGroup
        Get
            Dim TimerGRoup As TaskTimerGroup = Nothing
            ' Index 0 is the "- N/A -" entry that LoadTaskTimerGroup adds first, so subtracting
            ' one gives the group's list position (combo index 3 is group 2); N/A or no selection
            ' (-1) gives Nothing.
            If cboTaskTimerGroup.SelectedIndex > 0 Then
                TimerGRoup = theSystem.GetTaskTimerGroup(cboTaskTimerGroup.SelectedIndex - 1)
            End If
            Return TimerGRoup
        End Get
    End Property

    Friend Overloads Sub ShowAdd(ByVal DTItemMaster As DTManualItemMaster)
        CurrentMode = Mode.Add
        _DTItemMaster = DTItemMaster
        chkHourRate.Checked = False
        txtHourRate.Text = String.Empty
        txtItem.Text = ""
        txtItemName.Text = ""
        txtPrice.Text = ""
        txtDTItemID.Text = DTItemMaster.DTItemID
        txtDescription.Text = DTItemMaster.Description
        StatusBarPanel1.Text = ""
        'Add Timer Groups
        LoadTaskTimerGroup()
        txtItem.Focus()
        ' In Add mode the code box was just cleared, so the lookup runs with an empty code, and
        ' when it finds nothing the prices show as zero.
        UpdateItemDetails(CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper))
        ' Handlers are attached after the initial group selection and checkbox state are set, so
        ' those setup changes do not trigger extra lookups.
        AddHandler cboTaskTimerGroup.SelectedIndexChanged, AddressOf cboTaskTimerGroup_SelectedIndexChanged
        AddHandler chkHourRate.CheckedChanged, AddressOf chkHourRate_CheckedChanged
        Show()
    End Sub

    Friend Overloads Sub ShowEdit(ByVal DTManualItem As DTManualItem)
        CurrentMode = Mode.Edit
        _DTItem = DTManualItem
        ' These stored values are overwritten by UpdateItemDetails below whenever the item code is
        ' found.
        txtHourRate.Text = _DTItem.CurrentPrice
        chkHourRate.Checked = DTManualItem.ApplyHourlyRate
        txtItem.Text = DTManualItem.ItemCode
        txtItemName.Text = DTManualItem.ItemName
        txtDTItemID.Text = DTManualItem.DTItemID
        txtPrice.Text = DTManualItem.CurrentPrice
        txtDescription.Text = DTManualItem.Description
        StatusBarPanel1.Text = ""
        'Add Timer Groups
        LoadTaskTimerGroup()
        txtItem.Focus()
        UpdateItemDetails(CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper))
        AddHandler cboTaskTimerGroup.SelectedIndexChanged, AddressOf cboTaskTimerGroup_SelectedIndexChanged
        AddHandler chkHourRate.CheckedChanged, AddressOf chkHourRate_CheckedChanged
        Show()
    End Sub

    Private Sub LoadTaskTimerGroup()
        cboTaskTimerGroup.Items.Add("- N/A -")
        For Each Item As TaskTimerGroup In theSystem.TaskTimerGroups
            cboTaskTimerGroup.Items.Add(Item.Description)
        Next
        If CurrentMode = Mode.Edit Then
            If _DTItem.IsTaskTimerItem Then
                ' Selection is matched by description text, so the edited item's group description
                ' must equal one of the combo entries.
                cboTaskTimerGroup.SelectedItem = _DTItem.TaskTimerGroup.Description
            Else
                cboTaskTimerGroup.SelectedIndex = 0
            End If
        Else
            cboTaskTimerGroup.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboTaskTimerGroup_SelectedIndexChanged(ByVal sender As Object, _
                                                       ByVal e As System.EventArgs)
        UpdateItemDetails(CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper))
    End Sub

    Private Sub chkHourRate_CheckedChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        UpdateItemDetails(CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper))
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim FindItem As New frmSearchItem()
        Dim SearchTerm As String = txtItem.Text.Trim
        FindItem.ShowAllAvailableItems(SearchTerm)
        ' Only an OK result from the search form copies its selected item into the fields;
        ' otherwise they keep their values.
        If FindItem.DialogResult = Windows.Forms.DialogResult.OK Then
            UpdateItemDetails(FindItem.SelectedItem)
        End If
        txtItem.Focus()
        FindItem.Dispose()
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 both open the same search as the button, using the current text as the
        ' search term.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchItem_Click(sender, e)
        End If
    End Sub

    Private Sub txtItem_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.GotFocus
        If txtItem.Text.Trim.Length > 0 Then txtItem.SelectAll()
    End Sub

    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        ' An empty code may leave the box; ValidateEntry rejects it on OK. An unknown code keeps
        ' focus here with a status message.
        If txtItem.Text.Trim.Length = 0 Then
            e.Cancel = False
            Exit Sub
        End If
        Dim CheckItem As AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If CheckItem Is Nothing Then
            StatusBarPanel1.Text = "Item not available or not registered in the System"
            txtItem.SelectAll()
            e.Cancel = True
        Else
            UpdateItemDetails(CheckItem)
        End If
    End Sub

    Private Sub UpdateItemDetails(ByVal Item As AvailableItem)
        If Item Is Nothing Then
            txtItemName.Text = String.Empty
            ' The zeros are converted implicitly to the text "0".
            txtPrice.Text = 0
            txtHourRate.Text = 0
        Else
            txtItem.Text = Item.ItemCode
            txtItemName.Text = Item.Description
            txtPrice.Text = GetCurrentPrice(Item)
            txtHourRate.Text = GetHourlyPrice(Item)
        End If
    End Sub
    Private Function GetCurrentPrice(ByVal Item As AvailableItem) As Decimal
        Dim Price As Decimal

        'Set Price According to Item Type
        If SelectedTSGroup Is Nothing Then
            Price = Item.CurrentPrice
        Else
            Price = Item.GetTaskTimerPrice(SelectedTSGroup)
        End If
        Return Price
    End Function

    Private Function GetHourlyPrice(ByVal Item As AvailableItem) As Decimal
        Dim Price As Decimal

        If chkHourRate.Checked Then
            'Calculate Hourly Rate.
            Price = GetCurrentPrice(Item) * CalcFactor
        Else
            Price = GetCurrentPrice(Item)
        End If
        Return Price
    End Function
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            Dim Item As AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
            If CurrentMode = Mode.Add Then
                ' Add hands the master's ID, converted to Integer, and the chosen values to
                ' CurrentSite; Edit below writes them straight onto the held item.
                CurrentSite.UpdateDTManualItem(CType(_DTItemMaster.DTItemID, Integer), Item, SelectedTSGroup, chkHourRate.Checked)
            Else
                _DTItem.SetItem = Item
                _DTItem.TaskTimerGroup = SelectedTSGroup
                _DTItem.ApplyHourlyRate = chkHourRate.Checked
            End If
            'Event Handling
            RaiseEvent DTManualItem_Updated()

            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        ' Checks the untrimmed length, so a code of spaces passes here and is caught by the failed
        ' lookup below as "Item Not Found".
        If txtItem.Text.Length = 0 Then
            StatusBarPanel1.Text = "Item code cannot be empty"
            txtItem.Focus()
            Return False
        End If
        Dim SelectedItem As AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        ' Runs before the not-found check: a task timer item with "- N/A -" selected fails with
        ' the group message; the AndAlso keeps a failed lookup from being read.
        If SelectedTSGroup Is Nothing And (SelectedItem IsNot Nothing AndAlso SelectedItem.IsTaskTimerItem) Then
            StatusBarPanel1.Text = "Item is Task Timer Item, please select TS group"
            txtItem.Focus()
            Return False
        End If
        If SelectedItem Is Nothing Then
            StatusBarPanel1.Text = "Invaild Item Code. Item Not Found"
            txtItem.Focus()
            Return False
        Else
            Return True
        End If
    End Function
End Class
