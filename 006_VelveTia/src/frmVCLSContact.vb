' Shows a contact's client, name, phone, email and login details and lets the user edit the VCLS
' part of that contact: the active flag, a note and a photo. ShowContact must run first; it keeps
' the contact in _Contact, fills the controls and shows the form. The photo is picked by
' btnVCLSLoad as a JPG of at most 100KB and held in pbMyPhoto. Edits reach the contact in
' UpdateVCLSData, which this file calls only from the OK button, so Cancel closes without changing
' the contact.
Imports System.IO
Public Class frmVCLSContact
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set by ShowContact; UpdateVCLSData reads it without a null check, so ShowContact must come
    ''' before OK is pressed.
    ''' </summary>
    Dim _Contact As OTIISSystemLib.Contact
    Dim _FilePath As String

    ''' <summary>
    ''' Fills the fields from Contact and keeps it for UpdateVCLSData, and shows the form.
    ''' </summary>
    Friend Sub ShowContact(ByVal Contact As OTIISSystemLib.Contact)
        _Contact = Contact

        'show 
        txtClientCode.Text = _Contact.Client.ClientCode
        txtCompanyName.Text = _Contact.Client.CompanyName
        txtFirstname.Text = _Contact.Firstname
        txtLastname.Text = _Contact.Lastname
        txtPhone.Text = _Contact.ContactPhone
        txtMobile.Text = _Contact.ContactMobile
        txtEmail.Text = _Contact.Email
        txtTitle.Text = _Contact.Title
        If Not (_Contact.MyCredential Is Nothing) Then
            txtUsername.Text = _Contact.MyCredential.username
        Else
            txtUsername.Text = String.Empty
        End If

        ' With no VCLS record the checkbox and note are cleared, while the link label and photo
        ' keep their current values.
        If _Contact.MyVCLSContact Is Nothing Then
            chkVCLSActive.Checked = False
            rtxtMessage.Text = String.Empty
        Else
            '----------------------------(6.6)
            linklblVCLS.Text = CurrentSite.Country.VCLSSiteURL

            chkVCLSActive.Checked = _Contact.MyVCLSContact.Active

            rtxtMessage.Text = _Contact.MyVCLSContact.Note
            pbMyPhoto.Image = _Contact.MyVCLSContact.VCLSContactImage
            txtSecurityCardNo.Text = String.Empty
            StatusBarPanel1.Text = String.Empty
        End If
        Me.Show()
    End Sub

    Private Sub btnVCLSLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVCLSLoad.Click
        Dim FileDialog As New OpenFileDialog
        ' The start folder is built from the USERPROFILE environment variable plus a fixed
        ' relative path.
        Dim DirInfo As New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") & "\My Documents\My Pictures\")
        FileDialog.InitialDirectory = DirInfo.FullName
        FileDialog.Filter = "jpg files (*.jpg)|*.jpg"
        FileDialog.FilterIndex = 1
        FileDialog.RestoreDirectory = True

        If FileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If FileDialog.CheckFileExists = True Then
                Dim outfile As FileStream = Nothing
                Try
                    outfile = New FileStream(FileDialog.FileName, FileMode.Open, FileAccess.Read)
                    ' 102400 bytes is 100 × 1024, so a file of exactly 100KB passes and one of
                    ' 102401 bytes is refused; Exit Sub still runs the Finally block, which closes
                    ' the stream.
                    If outfile.Length > 102400 Then
                        OTIISMessageBox.Show("Maximum size of the image file is 100KB", "Exceed max size", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    Else
                        ' The size-check stream is closed and set to Nothing before the image is
                        ' shown, so Finally does not close it a second time.
                        If Not (outfile Is Nothing) Then
                            outfile.Close()
                            outfile = Nothing
                        End If
                        ShowImageFile(pbMyPhoto, FileDialog.FileName)
                    End If
                Catch ex As Exception
                    OTIISMessageBox.Show(ex.Message, "Error in Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Finally
                    If Not (outfile Is Nothing) Then
                        outfile.Close()
                    End If
                End Try
            Else
                OTIISMessageBox.Show("File was not found", "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub


    Private Sub btnVCLSRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVCLSRemove.Click
        ' The cleared picture is stored to the contact as Nothing when OK is pressed.
        pbMyPhoto.Image = Nothing
    End Sub

    Private Sub linklblVCLS_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblVCLS.LinkClicked
        '----------------------------(6.6)
        Process.Start(CurrentSite.Country.VCLSSiteURL)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The form stays open when UpdateVCLSData returns False, so the user can retry or cancel.
        If Me.UpdateVCLSData = True Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Function UpdateVCLSData() As Boolean
        ' Without a VCLS record there is nothing to save, so OK simply closes the form.
        If _Contact.MyVCLSContact Is Nothing Then Return True
        Try

            Me.Cursor = Cursors.WaitCursor

            ' Any exception while writing these values back is logged and reported, and the
            ' function returns False.
            _Contact.MyVCLSContact.VCLSContactImage = pbMyPhoto.Image
            _Contact.MyVCLSContact.Active = chkVCLSActive.Checked
            _Contact.MyVCLSContact.Note = rtxtMessage.Text

            Return True

        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to save image file", "Could not save image", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Function
End Class
