Imports OTIISSystemLib

''' <summary>
''' Corrects the price of one item bought in an online virtual-office application.
''' </summary>
Public Class frmOnlineVirtualSale

    ''' <summary>
    ''' The purchase passed to ShowEdit; OK writes the new price straight into this object, and
    ''' Cancel leaves it unchanged.
    ''' </summary>
    Private _Purchase As OnlinePurchase

    Friend Sub ShowEdit(ByVal thePurchase As OnlinePurchase)
        _Purchase = thePurchase
        txtItem.Text = thePurchase.AvailableItem.ItemCode & " - " & thePurchase.AvailableItem.ItemName
        txtListPrice.Text = FormatDecimal(thePurchase.ListPrice)
        ' The editable price is shown raw, while the read-only list price is formatted.
        txtPrice.Text = CStr(thePurchase.Price)
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Non-numeric or negative text is refused with a message and zero is accepted; OrElse
        ' keeps CDec from running on non-numeric text.
        If Not IsNumeric(txtPrice.Text) OrElse CDec(txtPrice.Text) < 0 Then
            lblMsg.Text = "Please enter the price"
            txtPrice.Focus()
        Else
            ' The trimmed text goes through the site's decimal formatting before it is stored.
            _Purchase.Price = CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
