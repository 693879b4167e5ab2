''' <summary>
''' Modal lock screen that can only be dismissed by entering the current user's password.
''' ShowLockForm clears the box, logs the lock and blocks in ShowDialog; btnOK closes on a match,
''' and the FormClosing handler cancels any close, including the window's close box, while the typed
''' password does not match.
''' </summary>
Public Class frmLockSystem

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Friend Sub ShowLockForm()
        txtPassword.Text = String.Empty
        lblUsername.Text = CurrentUser.Username
        LogEvents("System has been locked")
        txtPassword.Focus()
        Me.ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Input is trimmed first, so surrounding spaces in the box are ignored.
        If (CurrentUser.IsPasswordMatch(txtPassword.Text.Trim)) Then
            ' Close raises FormClosing, which rechecks the same text and lets the close proceed.
            Me.Close()
            Me.Dispose()
        Else
            OTIISMessageBox.Show("Invalid Password", "Invalid Password", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            txtPassword.SelectAll()
            txtPassword.Focus()
        End If
    End Sub

    Private Sub frmLockSystem_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not CurrentUser.IsPasswordMatch(txtPassword.Text.Trim) Then
            OTIISMessageBox.Show("Invalid Password", "Invalid Password", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            txtPassword.SelectAll()
            txtPassword.Focus()
            e.Cancel = True
        End If
    End Sub
End Class
