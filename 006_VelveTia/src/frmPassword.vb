Imports OTIISSystemLib

''' <summary>
''' Changes the logged-in user's own password; File > Save sends it to the server.
''' </summary>
Public Class frmPassword

    Friend Sub ShowPassword()
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The old password is checked first, and a mismatch returns at once, so none of the
        ' new-password checks run until it matches. All three boxes are trimmed, so spaces around
        ' any entry are ignored.
        If Not CurrentUser.IsPasswordMatch(txtOldPassword.Text.Trim) Then
            lblMsg.Text = "Invalid Password"
            txtOldPassword.SelectAll()
            txtOldPassword.Focus()
            Return
        End If
        ' Checks run in order (blank, then the two entries differ, then the password rules), and
        ' only the first failure's message is shown.
        If txtPassword.Text.Trim.Length = 0 Then
            lblMsg.Text = "Password cannot be blank"
        ElseIf txtPassword.Text.Trim <> txtPassword2.Text.Trim Then
            lblMsg.Text = "The two passwords are not the same"
        ElseIf OTIISSystem.ValidatePassword(txtPassword.Text.Trim) = False Then
            lblMsg.Text = "Password does not conform to rules, please choose another password."
        Else
            ' The trimmed text is what gets stored, so spaces typed around the new password are
            ' not part of it.
            CurrentUser.SetMyPassword(txtPassword.Text.Trim)
            LogEvents("Password changed")
            OTIISMessageBox.Show("Your password has been changed. Save your data to send it to the server.", "Change Password", _
                                 MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ' OK tells the caller the change was made; Cancel closes without setting DialogResult.
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return
        End If
        ' Reached only after a new-password check fails, so the user can retype at once.
        txtPassword.SelectAll()
        txtPassword.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
