Imports OTIISSystemLib

''' <summary>
''' Overrides the new price that the global mark-up proposes for one recurring item.
''' </summary>
Public Class frmNewPrice

    ''' <summary>
    ''' Shows one item's current and proposed price, lets the user type a replacement, and on OK
    ''' writes it back into the item held in _Item; ShowNewPrice must run first so that _Item is
    ''' set.
    ''' </summary>
    Private _Item As RecurringMarkUpItem

    Friend Sub ShowNewPrice(ByVal theItem As RecurringMarkUpItem)
        _Item = theItem
        txtItem.Text = theItem.ItemCode & " - " & theItem.ItemName
        txtCurrentPrice.Text = FormatDecimal(theItem.CurrentPrice)
        txtNewPrice.Text = CStr(theItem.NewPrice)
        lblMsg.Text = String.Empty
        ' Show is modeless, so ShowNewPrice returns before the user answers.
        Show()
    End Sub

    Private Sub txtNewPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewPrice.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Zero is accepted; blank, non-numeric or negative text keeps the form open with a
        ' message.
        If Not IsNumeric(txtNewPrice.Text) OrElse CDec(txtNewPrice.Text) < 0 Then
            lblMsg.Text = "Please enter the new price"
            txtNewPrice.Focus()
        Else
            _Item.NewPrice = CurrentSite.FormatDecimalValue(txtNewPrice.Text.Trim)
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
