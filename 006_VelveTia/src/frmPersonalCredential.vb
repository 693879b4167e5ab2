Imports OTIISSystemLib

''' <summary>
''' Creates the personal (online) credential of a contact under a free user name, as frmUser does
''' for a user.
''' </summary>
Public Class frmPersonalCredential

    ''' <summary>
    ''' Set only by ShowAdd and used by btnOK_Click, so ShowAdd must run before OK can be pressed.
    ''' </summary>
    Private _Contact As Contact

    Friend Sub ShowAdd(ByVal theContact As Contact)
        _Contact = theContact
        txtContact.Text = theContact.FullName
        txtEmail.Text = theContact.Email
        ' The proposed name is built from the contact's first and last names and lowercased. The
        ' user may still change it before OK.
        txtUsername.Text = GetDefaultUsername(theContact.Firstname, theContact.Lastname).ToLower
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub txtUsername_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUsername.KeyPress
        ValidateLowerCaseKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtUsername.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Username"
            txtUsername.Focus()
        ElseIf Not OTIISSystem.ValidateUsername(txtUsername.Text.Trim) Then
            lblMsg.Text = "Username " & txtUsername.Text.Trim & " is already used, please choose another one"
            txtUsername.SelectAll()
            txtUsername.Focus()
        Else
            ' The trimmed name is passed, so surrounding spaces never become part of the user
            ' name.
            _Contact.CreatePersonalCredential(txtUsername.Text.Trim, True)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' DialogResult is set to Cancel explicitly, so the caller can tell this apart from a
        ' successful OK.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
