Imports OTIISSystemLib

''' <summary>
''' Shown at start-up when the user's password has expired. OK sets the new password, which
''' File > Save sends to the server; Cancel reports DialogResult.Cancel and the main window closes.
''' </summary>
Public Class frmRenewPassword

    Friend Sub ShowRenewPassword()
        txtPassword.Text = String.Empty
        txtPassword2.Text = String.Empty
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtPassword.Text.Trim.Length = 0 Then
            lblMsg.Text = "Password cannot be blank"
        ElseIf txtPassword.Text.Trim <> txtPassword2.Text.Trim Then
            lblMsg.Text = "The two passwords are not the same"
        ElseIf CurrentUser.IsPasswordMatch(txtPassword.Text.Trim) Then
            lblMsg.Text = "The new password must be different from the expired one"
        ElseIf OTIISSystem.ValidatePassword(txtPassword.Text.Trim) = False Then
            lblMsg.Text = "Password does not conform to rules, please choose another password."
        Else
            CurrentUser.SetMyPassword(txtPassword.Text.Trim)
            LogEvents("Expired password renewed")
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return
        End If
        txtPassword.SelectAll()
        txtPassword.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
