Imports OTIISSystemLib

''' <summary>
''' Sets a site's online set-up fee for virtual office or coworking.
''' </summary>
Public Class frmVirtualSetUpFee

    ''' <summary>
    ''' Loads the site's current price for the given fee type into the form, accepts a non-negative
    ''' decimal, and on OK hands it to the site's SetSetUpFee before closing; ShowVirtualOfficeSetUp
    ''' must be called first, because it stores the site and fee type that OK uses.
    ''' </summary>
    Private _Site As Site
    Private _Type As OTIISSetUpFeeType

    Friend Sub ShowVirtualOfficeSetUp(ByVal theSite As Site, ByVal SetUpFeeType As OTIISSetUpFeeType)
        _Site = theSite
        _Type = SetUpFeeType
        txtSite.Text = theSite.SiteName
        txtType.Text = SetUpFeeType.ToString
        Dim theItem As AvailableItem = theSite.GetSetUpFeeItem(SetUpFeeType)
        ' With no fee item for this type, the price box keeps whatever text it already had.
        If theItem IsNot Nothing Then txtPrice.Text = CStr(theItem.CurrentPrice)
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Zero is accepted; blank, non-numeric or negative text keeps the form open with the
        ' message shown.
        If Not IsNumeric(txtPrice.Text) OrElse CDec(txtPrice.Text) < 0 Then
            lblMsg.Text = "Please enter the set up fee"
            txtPrice.Focus()
        Else
            _Site.SetSetUpFee(_Type, CDec(txtPrice.Text))
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
