''' <summary>
''' A dialog for adding or editing an ItemMaster record, with fields for code, name, description,
''' activity group, charge type, discount and task timer. ShowAdd or ShowEdit sets the mode, fills
''' the fields and the two combo boxes from theSystem's lists, then shows the form. On OK the
''' entries are validated and copied into the held ItemMaster: in Add mode a new object comes from
''' theSystem and is registered with it, and in Edit mode the passed object is changed in place.
''' Each combo index is used directly as an index into theSystem's activity group or charge type
''' list.
''' </summary>
Public Class frmItemMaster

    Private Enum Mode
        Add
        Edit
    End Enum

    Private CurrentMode As Mode

    ''' <summary>
    ''' Stays Nothing in Add mode until OK succeeds, so callers should read the ItemMaster property
    ''' only after a DialogResult of OK.
    ''' </summary>
    Private _ItemMaster As OTIISSystemLib.ItemMaster
    Friend ReadOnly Property ItemMaster() As OTIISSystemLib.ItemMaster
        Get
            Return _ItemMaster
        End Get
    End Property

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        ' The form never sets an ID; this text is only a placeholder.
        txtItemID.Text = "<Calculated>"
        txtItemCode.Text = ""
        txtItemName.Text = ""
        txtDescription.Text = ""

        LoadList()

        StatusBarPanel1.Text = "Enter ItemMaster Details"
        Me.Show()
        txtItemCode.Focus()

    End Sub

    Friend Sub ShowEdit(ByVal ItemMaster As OTIISSystemLib.ItemMaster)
        _ItemMaster = ItemMaster

        txtItemID.Text = _ItemMaster.ItemID
        ' The mode must be set before LoadList, because the loaders read it to decide whether to
        ' preselect this item's values.
        CurrentMode = Mode.Edit

        ' Load Textboxes

        txtItemCode.Text = ItemMaster.ItemCode
        ' The code is locked in Edit mode because ValidateEntry checks code uniqueness only in Add
        ' mode.
        txtItemCode.ReadOnly = True
        txtItemName.Text = ItemMaster.ItemName
        txtDescription.Text = ItemMaster.Description
        chkDiscount.Checked = ItemMaster.AllowDiscount

        LoadList()

        ' This is set after LoadList, so the charge type handler has already run. Checking the box
        ' here fires chkTaskTimer_CheckedChanged, which resets the charge type to index 0.
        chkTaskTimer.Checked = ItemMaster.IsTaskTimerItem
        ' Only Miscellaneous items may change their charge type.
        If _ItemMaster.ItemType <> OTIISSystemLib.OTIISItemType.Miscellaneous Then
            cboChargeType.Enabled = False
        End If

        StatusBarPanel1.Text = "Enter ItemMaster Details"
        Me.Show()
        txtItemName.Focus()
    End Sub

    Private Sub LoadList()
        LoadActivityGroup()
        LoadChargeType()
        ' This runs after LoadChargeType, whose selection handler may have enabled the box, so the
        ' lock for non-Miscellaneous items has the last word.
        If CurrentMode = Mode.Edit Then
            If (ItemMaster.ItemType <> OTIISSystemLib.OTIISItemType.Miscellaneous) Then
                chkTaskTimer.Enabled = False
            End If
        End If
    End Sub

    Private Sub LoadActivityGroup()
        cboActivityGroup.Items.Clear()

        ' indexToSelect stays 0 when no group's ActivityID matches the item's.
        Dim x, indexToSelect As Integer
        For x = 0 To theSystem.ActivityGroupCount - 1
            cboActivityGroup.Items.Add(theSystem.GetActivityGroup(x).ActivityCode)
            If CurrentMode = Mode.Edit Then
                ' Select current ActivityGroup
                If _ItemMaster.ActivityGroup.ActivityID = theSystem.GetActivityGroup(x).ActivityID Then
                    indexToSelect = x
                End If
            End If
        Next

        If CurrentMode = Mode.Edit Then
            cboActivityGroup.SelectedIndex = indexToSelect
        Else
            ' In Add mode the first entry is selected, so theSystem needs at least one activity
            ' group.
            cboActivityGroup.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadChargeType()
        cboChargeType.Items.Clear()
        Dim indexToSelect As Integer
        Dim x As Integer
        For x = 0 To theSystem.ChargeTypeCount - 1
            cboChargeType.Items.Add(theSystem.GetChargeType(x).Description)
            If CurrentMode = Mode.Edit Then
                ' Select current ChargeType
                If _ItemMaster.ChargeType.ChargeType = theSystem.GetChargeType(x).ChargeType Then
                    indexToSelect = x
                End If
            End If
        Next

        If CurrentMode = Mode.Edit Then
            cboChargeType.SelectedIndex = indexToSelect
        Else
            cboChargeType.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Validate Entry

        If ValidateEntry() Then
            ' Save Changes
            If CurrentMode = Mode.Add Then
                'Create new ItemMaster Object
                _ItemMaster = theSystem.GetNewItemMasterObject()
            End If

            ' The code is stored trimmed and upper-cased, and the name is stored trimmed.
            _ItemMaster.ItemCode = txtItemCode.Text.Trim.ToUpper
            _ItemMaster.ItemName = txtItemName.Text.Trim
            _ItemMaster.Description = txtDescription.Text
            ' This works only because combo index n was filled from theSystem's entry n.
            _ItemMaster.ActivityGroup = theSystem.GetActivityGroup(cboActivityGroup.SelectedIndex)
            _ItemMaster.ChargeType = theSystem.GetChargeType(cboChargeType.SelectedIndex)
            _ItemMaster.AllowDiscount = chkDiscount.Checked
            _ItemMaster.IsTaskTimerItem = chkTaskTimer.Checked

            If CurrentMode = Mode.Add Then
                theSystem.AddItemMaster(_ItemMaster)
            End If
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Check is ChargeType is recurring, IsTaskTimerItem cannot be checked
        If theSystem.GetChargeType(cboChargeType.SelectedIndex).ChargeType = OTIISSystemLib.OTIISChargeType.Recurring And chkTaskTimer.Checked Then
            StatusBarPanel1.Text = "Recurring Charge Item cannot be set as Task Timer Item"
            Return False
        ElseIf theSystem.GetItemMasterByCode(txtItemCode.Text) IsNot Nothing And CurrentMode = Mode.Add Then
            StatusBarPanel1.Text = txtItemCode.Text & " is already existing in the system"
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub chkTaskTimer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTaskTimer.CheckedChanged
        ' Force "Individual" ChargeType when Task Timer is Checked
        If chkTaskTimer.Checked Then cboChargeType.SelectedIndex = 0
    End Sub

    Private Sub cboChargeType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboChargeType.SelectedIndexChanged
        ' Any type other than Individual clears and disables the task timer box, so the two
        ' choices stay consistent both ways with chkTaskTimer_CheckedChanged.
        If theSystem.GetChargeType(cboChargeType.SelectedIndex).ChargeType = OTIISSystemLib.OTIISChargeType.Individual Then
            chkTaskTimer.Enabled = True
        Else
            chkTaskTimer.Checked = False
            chkTaskTimer.Enabled = False
        End If
    End Sub

End Class
