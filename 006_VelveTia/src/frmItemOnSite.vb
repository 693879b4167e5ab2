Imports OTIISSystemLib

''' <summary>
''' Edits the site's price offset of an available item. OK reports DialogResult.OK.
''' </summary>
Public Class frmItemOnSite

    Private _Item As AvailableItem

    ''' <summary>
    ''' Shown modally, so this call returns only after the form closes. The caller can then read
    ''' DialogResult to learn whether the offset was changed.
    ''' </summary>
    Friend Sub ShowEdit(ByVal theItem As AvailableItem)
        _Item = theItem
        txtItem.Text = theItem.ItemCode & " - " & theItem.ItemName
        txtBasePrice.Text = FormatDecimal(theItem.ItemPrice)
        txtOffset.Text = CStr(theItem.Offset)
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub txtOffset_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOffset.KeyPress
        ValidateDecimalKeyPress(sender, e, True)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Any numeric value passes, including zero and negatives. Empty or non-numeric text is
        ' rejected.
        If Not IsNumeric(txtOffset.Text) Then
            lblMsg.Text = "Please enter the offset"
            txtOffset.Focus()
        Else
            _Item.Offset = CDec(txtOffset.Text)
            ' OK is reported only after the offset has been written to the item.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
