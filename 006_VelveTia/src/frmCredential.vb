Imports System.IO

Public Class frmCredential
    ''' <summary>
    ''' Only one of these three subjects is filled in per Show call, and CurrentMode records which
    ''' one the handlers below should read.
    ''' </summary>
    Private _Contact As OTIISSystemLib.Contact
    Private _User As OTIISSystemLib.User
    Private _Prospect As OTIISSystemLib.ProspectUser
    Private CurrentMode As Mode
    Private _FilePath As String

    ''' <summary>
    ''' Mode is fixed by the Show method that opened the form, and btnSync_Click and btnOK_Click
    ''' branch on it.
    ''' </summary>
    Private Enum Mode As Integer
        Contact = 0
        ObretroUser = 1
        Prospect = 2
    End Enum

    ''' <summary>
    ''' Fills the form from a contact's credential and client, loads the VCLS page, then shows the
    ''' form. The sync button appears only when the contact has a credential.
    ''' </summary>
    Friend Sub ShowContact(ByVal Contact As OTIISSystemLib.Contact)
        _Contact = Contact
        CurrentMode = Mode.Contact

        btnSync.Visible = (_Contact.MyCredential IsNot Nothing)
        If _Contact.MyCredential IsNot Nothing Then
            txtUsername.Text = _Contact.MyCredential.username
            txtPassword.Text = _Contact.MyCredential.Password
        End If
        txtClientCode.Text = _Contact.Client.ClientCode
        txtCompanyName.Text = _Contact.Client.CompanyName

        LoadVCLSPage()

        ShowForm()
    End Sub

    ''' <summary>
    ''' Users have no client, so the client fields show "N/A" and the VCLS controls are turned off.
    ''' </summary>
    Friend Sub ShowUser(ByVal User As OTIISSystemLib.User)
        _User = User
        CurrentMode = Mode.ObretroUser

        btnSync.Visible = (_User.MyCredential IsNot Nothing)
        If _User.MyCredential IsNot Nothing Then
            txtUsername.Text = _User.MyCredential.username
            txtPassword.Text = _User.MyCredential.Password
        End If
        txtClientCode.Text = "N/A"
        txtCompanyName.Text = "N/A"

        DisableVCLS()

        ShowForm()
    End Sub

    ''' <summary>
    ''' Prospects carry their username and password directly rather than through a credential, and
    ''' never offer sync.
    ''' </summary>
    Friend Sub ShowProspect(ByVal Prospect As OTIISSystemLib.ProspectUser)
        _Prospect = Prospect
        CurrentMode = Mode.Prospect

        btnSync.Visible = False
        txtUsername.Text = _Prospect.Username
        txtPassword.Text = _Prospect.Password
        txtClientCode.Text = "N/A"
        txtCompanyName.Text = "N/A"

        DisableVCLS()

        ShowForm()
    End Sub

    ''' <summary>
    ''' Only administrators get the password mask character replaced; other users keep the mask set
    ''' on the designer. Focus goes to Cancel so a stray Enter does not confirm the form.
    ''' </summary>
    Private Sub ShowForm()
        If CurrentUser.IsAdmin Then
            txtPassword.PasswordChar = CChar(String.Empty)
        End If

        StatusBarPanel1.Text = String.Empty
        btnCancel.Focus()
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' Turns off every VCLS control and clears its text, but still shows the site URL so the link
    ''' label is never blank.
    ''' </summary>
    Private Sub DisableVCLS()
        linklblVCLS.Text = CurrentSite.Country.VCLSSiteURL
        linklblVCLS.Enabled = False
        chkVCLSActive.Checked = False
        chkVCLSActive.Enabled = False
        rtxtMessage.Text = String.Empty
        rtxtMessage.Enabled = False
        pbMyPhoto.Enabled = False
        txtSecurityCardNo.Text = String.Empty
        txtSecurityCardNo.Enabled = False
        btnVCLSLoad.Enabled = False
        btnVCLSRemove.Enabled = False
        btnView.Enabled = False
    End Sub

    ''' <summary>
    ''' Relies on _Contact being set, so it is only called from ShowContact. A contact without a
    ''' VCLS record falls back to the disabled page.
    ''' </summary>
    Private Sub LoadVCLSPage()
        If _Contact.MyVCLSContact Is Nothing Then
            DisableVCLS()
            chkVCLSActive.Checked = False
            rtxtMessage.Text = String.Empty
            Exit Sub
        End If

        linklblVCLS.Text = CurrentSite.Country.VCLSSiteURL
        chkVCLSActive.Checked = _Contact.MyVCLSContact.Active
        rtxtMessage.Text = _Contact.MyVCLSContact.Note
        pbMyPhoto.Image = _Contact.MyVCLSContact.VCLSContactImage
        ' The card number is never loaded from the contact, so the box always opens empty.
        txtSecurityCardNo.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Lets the user pick a JPEG for the photo box. The file is opened only to check its size
    ''' before it is handed to ShowImageFile.
    ''' </summary>
    Private Sub btnVCLSLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVCLSLoad.Click
        Dim dlgOpen As New OpenFileDialog
        Dim myDirectory As DirectoryInfo

        myDirectory = New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & "\My Documents\My Pictures\")
        dlgOpen.InitialDirectory = myDirectory.FullName
        dlgOpen.Filter = "jpg files (*.jpg)|*.jpg"
        dlgOpen.FilterIndex = 1
        dlgOpen.RestoreDirectory = True

        If dlgOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If dlgOpen.CheckFileExists Then
                Dim fs As FileStream = Nothing

                Try
                    fs = New FileStream(dlgOpen.FileName, FileMode.Open, FileAccess.Read)
                    ' The limit is 100 * 1024 = 102400 bytes, so a 102400-byte file is accepted
                    ' and a 102401-byte file is rejected. Exit Sub still runs the Finally block,
                    ' which closes the stream.
                    If fs.Length > 100 * 1024 Then
                        OTIISMessageBox.Show("Maximum size of the image file is 100KB", "Exceed max size", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If


                    ' The stream is closed before ShowImageFile reads the file, so the file is not
                    ' held open while the image loads.
                    If Not fs Is Nothing Then
                        fs.Close()
                        fs = Nothing
                    End If

                    ShowImageFile(pbMyPhoto, dlgOpen.FileName)
                Catch ex As Exception
                    OTIISMessageBox.Show(ex.Message, "Error in Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Finally
                    If Not fs Is Nothing Then
                        fs.Close()
                    End If
                End Try
            Else
                OTIISMessageBox.Show("File was not found", "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears only the picture box; the contact's stored image changes only when OK runs
    ''' UpdateVCLSData.
    ''' </summary>
    Private Sub btnVCLSRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVCLSRemove.Click
        pbMyPhoto.Image = Nothing
    End Sub

    ''' <summary>
    ''' Copies the photo, active flag and note from the controls back into the contact's VCLS
    ''' record. Any exception is logged and reported as a warning instead of being raised, and the
    ''' Finally block restores the cursor in both cases.
    ''' </summary>
    Private Sub UpdateVCLSData()
        Try
            Cursor = Cursors.WaitCursor
            _Contact.MyVCLSContact.VCLSContactImage = pbMyPhoto.Image
            _Contact.MyVCLSContact.Active = chkVCLSActive.Checked
            _Contact.MyVCLSContact.Note = rtxtMessage.Text
        Catch ex As Exception
            LogErr(ex.ToString())
            OTIISMessageBox.Show("Failed to save image file", "Could not save image", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub linklblVCLS_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblVCLS.LinkClicked
        System.Diagnostics.Process.Start(CurrentSite.Country.VCLSSiteURL)
    End Sub

    ''' <summary>
    ''' Nothing is written back on this path, so any edits made on the form are discarded.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' In Prospect mode neither branch runs, but the button is hidden then. The confirmation
    ''' message is shown whenever the handler runs.
    ''' </summary>
    Private Sub btnSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSync.Click
        If CurrentMode = Mode.Contact Then
            If _Contact.MyCredential IsNot Nothing Then
                _Contact.SyncOfficePortal()
            End If
        ElseIf CurrentMode = Mode.ObretroUser Then
            If _User.MyCredential IsNot Nothing Then
                _User.SyncOfficePortal()
            End If
        End If
        OTIISMessageBox.Show("The sync request has been sent to the server.", "Sync Office Portal", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' VCLS edits are saved only for a contact that has both a credential and a VCLS record; in
        ' every other case OK simply closes the form, like Cancel.
        If CurrentMode = Mode.Contact AndAlso _Contact.MyCredential IsNot Nothing AndAlso _Contact.MyVCLSContact IsNot Nothing Then
            UpdateVCLSData()
        End If
        Close()
        MyBase.Dispose()
    End Sub

End Class
