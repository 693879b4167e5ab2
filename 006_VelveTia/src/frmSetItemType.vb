Imports OTIISSystemLib

''' <summary>
''' Lets an administrator change the type of an item master.
''' </summary>
Public Class frmSetItemType

    Private _ItemMaster As ItemMaster
    ''' <summary>
    ''' The enum's values in the order GetValues returns them; the combo items are added in this
    ''' same order, so a combo index is an index into this array.
    ''' </summary>
    Private _Types As Array = [Enum].GetValues(GetType(OTIISItemType))

    Friend Sub ShowEdit(ByVal theItemMaster As ItemMaster)
        _ItemMaster = theItemMaster
        txtItem.Text = theItemMaster.ItemCode & " - " & theItemMaster.ItemName
        lblMsg.Text = String.Empty
        cboItemType.Items.Clear()
        For Each theType As OTIISItemType In _Types
            cboItemType.Items.Add(theType.ToString)
            ' Preselects the item's current type. If it matches no value, nothing is selected and
            ' OK asks for a choice.
            If theType = theItemMaster.ItemType Then cboItemType.SelectedIndex = cboItemType.Items.Count - 1
        Next
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If cboItemType.SelectedIndex < 0 Then
            lblMsg.Text = "Please select Item Type"
        Else
            ' Maps the combo index back to the enum value through the same array that filled the
            ' combo.
            _ItemMaster.ItemType = CType(_Types.GetValue(cboItemType.SelectedIndex), OTIISItemType)
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
