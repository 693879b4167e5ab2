Imports OTIISSystemLib

''' <summary>
''' Edits the name on a wireless service account.
''' </summary>
Public Class frmWirelessUser

    ''' <summary>
    ''' Edits a wireless user's name fields in a modal dialog: ShowEdit copies the user's values
    ''' into the boxes and blocks in ShowDialog, and OK writes the trimmed names straight onto the
    ''' same object before returning DialogResult.OK.
    ''' </summary>
    Private _User As WirelessUser

    Friend Sub ShowEdit(ByVal theUser As WirelessUser)
        _User = theUser
        txtUsername.Text = theUser.Username
        txtClient.Text = theUser.ClientCode
        txtService.Text = theUser.ServiceTypeDesc
        txtFirstname.Text = theUser.Firstname
        txtLastname.Text = theUser.Lastname
        txtAltFirstname.Text = theUser.AltFirstname
        txtAltLastname.Text = theUser.AltLastname
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The form rejects the entry only when both main names are blank; either one alone is
        ' enough, and the alternative names may be left empty.
        If txtFirstname.Text.Trim.Length = 0 AndAlso txtLastname.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter the name"
            txtFirstname.Focus()
        Else
            _User.Firstname = txtFirstname.Text.Trim
            _User.Lastname = txtLastname.Text.Trim
            _User.AltFirstname = txtAltFirstname.Text.Trim
            _User.AltLastname = txtAltLastname.Text.Trim
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel leaves the user object untouched.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
