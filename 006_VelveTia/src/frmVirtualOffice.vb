Imports OTIISSystemLib

''' <summary>
''' Adds or edits a virtual-office product in the item master, the same way frmItemMaster does
''' for other items.
''' </summary>
Public Class frmVirtualOffice

    ''' <summary>
    ''' Nothing in add mode. OK creates it on save.
    ''' </summary>
    Private _ItemMaster As ItemMaster

    Friend Sub ShowAdd()
        ' In add mode _ItemMaster is still Nothing, so LoadList preselects the first entry of each
        ' list.
        LoadList()
        lblMsg.Text = String.Empty
        Show()
        txtItemCode.Focus()
    End Sub

    Friend Sub ShowEdit(ByVal theItemMaster As ItemMaster)
        _ItemMaster = theItemMaster
        txtItemCode.Text = theItemMaster.ItemCode
        txtItemCode.ReadOnly = True
        txtItemName.Text = theItemMaster.ItemName
        txtDescription.Text = theItemMaster.Description
        chkDiscount.Checked = theItemMaster.AllowDiscount
        ' _ItemMaster is set before LoadList, so the item's current activity group and charge type
        ' get selected.
        LoadList()
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub LoadList()
        ' Each combo index equals the system index. OK depends on this when it passes
        ' SelectedIndex to GetActivityGroup and GetChargeType.
        For x As Integer = 0 To theSystem.ActivityGroupCount - 1
            cboActivityGroup.Items.Add(theSystem.GetActivityGroup(x).ActivityCode)
            ' Activity groups are matched by ActivityID. Charge types on the next loop are matched
            ' by their ChargeType value.
            If _ItemMaster IsNot Nothing AndAlso _ItemMaster.ActivityGroup.ActivityID = theSystem.GetActivityGroup(x).ActivityID Then cboActivityGroup.SelectedIndex = x
        Next
        For x As Integer = 0 To theSystem.ChargeTypeCount - 1
            cboChargeType.Items.Add(theSystem.GetChargeType(x).Description)
            If _ItemMaster IsNot Nothing AndAlso _ItemMaster.ChargeType.ChargeType = theSystem.GetChargeType(x).ChargeType Then cboChargeType.SelectedIndex = x
        Next
        ' If nothing matched, the first entry is selected. An empty list stays at -1.
        If cboActivityGroup.SelectedIndex < 0 AndAlso cboActivityGroup.Items.Count > 0 Then cboActivityGroup.SelectedIndex = 0
        If cboChargeType.SelectedIndex < 0 AndAlso cboChargeType.Items.Count > 0 Then cboChargeType.SelectedIndex = 0
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtItemCode.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Item Code"
            txtItemCode.Focus()
        ElseIf txtItemName.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Item Name"
            txtItemName.Focus()
        ElseIf _ItemMaster Is Nothing AndAlso theSystem.GetItemMasterByCode(txtItemCode.Text) IsNot Nothing Then
            lblMsg.Text = txtItemCode.Text & " is already existing in the system"
            txtItemCode.Focus()
        Else
            Dim isNew As Boolean = _ItemMaster Is Nothing
            If isNew Then
                ' The VirtualOffice type is set only on a newly created object. An edited item
                ' keeps its type.
                _ItemMaster = theSystem.GetNewItemMasterObject()
                _ItemMaster.ItemType = OTIISItemType.VirtualOffice
            End If
            _ItemMaster.ItemCode = txtItemCode.Text.Trim.ToUpper
            _ItemMaster.ItemName = txtItemName.Text.Trim
            _ItemMaster.Description = txtDescription.Text
            _ItemMaster.ActivityGroup = theSystem.GetActivityGroup(cboActivityGroup.SelectedIndex)
            _ItemMaster.ChargeType = theSystem.GetChargeType(cboChargeType.SelectedIndex)
            _ItemMaster.AllowDiscount = chkDiscount.Checked
            ' A new item is added to the system only after every field is filled. An edited item
            ' changes in place.
            If isNew Then theSystem.AddItemMaster(_ItemMaster)
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
