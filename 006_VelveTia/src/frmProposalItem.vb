Imports OTIISSystemLib

''' <summary>
''' Links a proposal item type to an item master. SetItem raises ProposalItemUpdated, on which
''' the list reloads.
''' </summary>
Public Class frmProposalItem

    Private _ProposalItem As ProposalItem
    ''' <summary>
    ''' ShowEdit fills the boxes but leaves this field as Nothing. OK therefore refuses until a
    ''' search, or a lookup in txtItem_Validating, sets the item.
    ''' </summary>
    Private _Item As ItemMaster

    Friend Sub ShowEdit(ByVal theProposalItem As ProposalItem)
        _ProposalItem = theProposalItem
        txtDescription.Text = theProposalItem.Description
        txtItem.Text = theProposalItem.ItemCode
        txtItemName.Text = theProposalItem.ItemName
        lblMsg.Text = String.Empty
        ' Modeless, so ShowEdit returns at once and the form applies the change itself when OK is
        ' pressed.
        Show()
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim aForm As New frmSearchItemMaster
        ' The search starts from the code currently typed. Only an OK result replaces _Item and
        ' the two boxes.
        aForm.ShowAllItemMaster(txtItem.Text.Trim)
        If aForm.DialogResult = DialogResult.OK Then
            _Item = aForm.SelectedItem
            txtItem.Text = _Item.ItemCode
            txtItemName.Text = _Item.ItemName
        End If
        ' Disposed whichever way the search ended.
        aForm.Dispose()
    End Sub

    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        ' A lookup runs only for non-blank text that differs from the current item's code. Codes
        ' are uppercased first, so typing "abc" while the item is "ABC" skips it. Blank text
        ' leaves _Item unchanged, and an unknown code clears both _Item and the name.
        If txtItem.Text.Trim.Length > 0 AndAlso (_Item Is Nothing OrElse _Item.ItemCode <> txtItem.Text.Trim.ToUpper) Then
            _Item = theSystem.GetItemMasterByCode(txtItem.Text.Trim.ToUpper)
            If _Item Is Nothing Then txtItemName.Text = String.Empty Else txtItemName.Text = _Item.ItemName
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If _Item Is Nothing Then
            lblMsg.Text = "Please select an item"
            txtItem.Focus()
        Else
            ' The form closes only after the item has been set.
            _ProposalItem.SetItem(_Item)
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
