' Creates or edits an ObretroTeam record for the current site, depending on whether the caller
' opens the form through ShowAdd or ShowEdit. The chosen mode is stored first, because loading the
' group and user lists branches on it. In add mode the user list offers allocated users who can
' use the task timer, are not in the Inquiry security group and have no record yet, and picking
' one fills the name, email, site and message fields. On OK, ValidateEntry checks the fields and
' picks the user, then the record is either created through the site and filled in, or updated in
' place. A JPG photo of at most 100KB can be loaded or removed.
Option Explicit On 

Imports System.IO
Imports OTIISSystemLib
Imports ElmeZo.BusinessException

Public Class frmObretroTeam
    Inherits System.Windows.Forms.Form

#Region " variables "

    ''' <summary>
    ''' The record being edited; in add mode it is only set on OK, after the site has created the
    ''' record.
    ''' </summary>
    Private _ObretroTeam As ObretroTeam
    Private _Extension As Extension
    ''' <summary>
    ''' Holds the users in the same order as the items of cboUser, so a combo index also indexes
    ''' this list.
    ''' </summary>
    Private _UserList As ArrayList
    ''' <summary>
    ''' Set by ValidateEntry to the user chosen in cboUser and read by btnOK_Click when adding.
    ''' </summary>
    Private _User As User
    Private _Group As TaskTimerGroup
    ''' <summary>
    ''' Before ShowAdd or ShowEdit runs this holds Mode.Add, the enum's zero value.
    ''' </summary>
    Private CurrentMode As Mode
    Private _FilePath As String
    ''' <summary>
    ''' Set only by btnRemove_Click in edit mode; btnOK_Click reads it to decide whether an empty
    ''' picture box clears the stored photo.
    ''' </summary>
    Private _PhotoRemoved As Boolean

#End Region

#Region "Show Methods"

    ''' <summary>
    ''' Maps the combo index straight to a system group, so it relies on LoadGroup having filled
    ''' cboGroup in the order of theSystem.TaskTimerGroups. The result is also kept in _Group.
    ''' </summary>
    Private ReadOnly Property SelectedGroup() As TaskTimerGroup
        Get
            If cboGroup.SelectedIndex > -1 Then
                _Group = theSystem.GetTaskTimerGroup(cboGroup.SelectedIndex)
                Return _Group
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' The mode is set before LoadGroup and LoadUsers because both branch on it. LoadUsers runs
    ''' after the fields are cleared, since selecting its first user fills the name, email, site and
    ''' message fields again.
    ''' </summary>
    Friend Sub ShowAdd()

        CurrentMode = Mode.Add

        txtAltFirstname.Text = String.Empty
        txtAltLastname.Text = String.Empty
        txtFirstname.Text = String.Empty
        txtLastname.Text = String.Empty
        txtSiteID.Text = CurrentSite.SiteID
        LoadGroup()
        txtEmail.Text = String.Empty
        txtExtension.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        rtxtMessage.Text = String.Empty
        rtxtAltMessage.Text = String.Empty
        LoadUsers()

        Me.Show()

    End Sub

    ''' <summary>
    ''' _ObretroTeam must be set before LoadGroup, which reads the record's group to preselect it.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ObretroTeam As ObretroTeam)

        CurrentMode = Mode.Edit

        _ObretroTeam = ObretroTeam

        txtAltFirstname.Text = _ObretroTeam.AltFirstname
        txtAltLastname.Text = _ObretroTeam.AltLastName
        txtFirstname.Text = _ObretroTeam.Firstname
        txtLastname.Text = _ObretroTeam.Lastname
        txtSiteID.Text = CurrentSite.SiteID
        LoadGroup()
        LoadUsers()
        txtEmail.Text = _ObretroTeam.Email
        txtExtension.Text = _ObretroTeam.Extension
        StatusBarPanel1.Text = String.Empty
        LoadMyPhoto()
        rtxtMessage.Text = _ObretroTeam.PersonalMessage
        rtxtAltMessage.Text = _ObretroTeam.AltPersonalMessage
        Me.Show()

        ' The extension box is focused only after Show, once the form is visible.
        txtExtension.SelectAll()
        txtExtension.Focus()
    End Sub

    ''' <summary>
    ''' An error while reading the stored photo is logged and the picture box is left unchanged.
    ''' </summary>
    Private Sub LoadMyPhoto()
        Try
            If Not _ObretroTeam.MyPhoto Is Nothing Then
                pbMyPhoto.Image = _ObretroTeam.MyPhoto
            End If
        Catch ex As Exception
            LogErr(ex.ToString)
        End Try
    End Sub

    Private Sub LoadGroup()

        cboGroup.Items.Clear()

        For Each _TaskTimerGroup As TaskTimerGroup In theSystem.TaskTimerGroups
            cboGroup.Items.Add(_TaskTimerGroup.Description)
        Next

        ' In edit mode the record's group is picked by its description text; in add mode the first
        ' group is preselected, and a user's own group may replace it later.
        If CurrentMode = Mode.Edit Then
            cboGroup.SelectedItem = _ObretroTeam.TaskTimerGroup.Description
        ElseIf CurrentMode = Mode.Add Then
            If cboGroup.Items.Count > 0 Then cboGroup.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds cboUser and _UserList together so that both hold the same users at the same
    ''' indexes.
    ''' </summary>
    Private Sub LoadUsers()

        cboUser.Items.Clear()
        _UserList = New ArrayList

        Dim _User As User
        For Each _User In CurrentSite.GetAllAllocatedUsers
            ' In add mode the selection handler is attached here, so only this mode refills the
            ' fields when a user is chosen.
            If CurrentMode = Mode.Add Then
                If (_User.CanUseTaskTimer AndAlso _User.SecuiryGroup.GroupID <> SecurityGroupId.Inquiry _
                   AndAlso CurrentSite.GetObretroTeam(_User.Username) Is Nothing) Then
                    _UserList.Add(_User)
                    cboUser.Items.Add(_User.Username)
                End If

                AddHandler cboUser.SelectedIndexChanged, AddressOf cboUser_SelectedIndexChanged

            ElseIf _User.Username.Trim.ToUpper = _ObretroTeam.Username.Trim.ToUpper Then
                _UserList.Add(_User)
                cboUser.Items.Add(_User.Username)
            End If
        Next
        ' In add mode this selection raises SelectedIndexChanged, and the fields are filled from
        ' the first listed user.
        If cboUser.Items.Count > 0 Then cboUser.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Copies the chosen user's details into the form. The group is only changed in add mode, so an
    ''' edit keeps the record's group.
    ''' </summary>
    Private Sub cboUser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If cboUser.SelectedIndex > -1 Then
            Dim selectedUser As User
            selectedUser = _UserList(cboUser.SelectedIndex)
            txtAltFirstname.Text = selectedUser.AltFirstname
            txtAltLastname.Text = selectedUser.AltLastName
            txtEmail.Text = selectedUser.Email
            txtFirstname.Text = selectedUser.Firstname
            txtLastname.Text = selectedUser.Lastname
            If CurrentMode = Mode.Add Then
                SetGroup(selectedUser)
            End If
            ' A user without a primary site falls back to the current site's ID.
            If selectedUser.PrimarySite Is Nothing Then
                txtSiteID.Text = CurrentSite.SiteID
            Else
                txtSiteID.Text = selectedUser.PrimarySite.SiteID
            End If
            rtxtMessage.Text = selectedUser.PersonalMessage
            rtxtAltMessage.Text = selectedUser.AltPersonalMessage
        End If

    End Sub

    ''' <summary>
    ''' Selects the combo entry whose text equals the user's group description; a user without a
    ''' group leaves the current selection as it is.
    ''' </summary>
    Private Sub SetGroup(ByVal user As User)

        If Not user.TaskTimerGroup Is Nothing Then
            cboGroup.SelectedItem = user.TaskTimerGroup.Description
        End If

    End Sub

#End Region

#Region " Controls "

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Dim dlg As New OpenFileDialog
        ' The dialog starts in the My Pictures folder under the USERPROFILE path.
        Dim MydirInfo As DirectoryInfo = New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") + "\My Documents\My Pictures\")

        dlg.InitialDirectory = MydirInfo.FullName
        dlg.Filter = "jpg files (*.jpg)|*.jpg"
        dlg.FilterIndex = 1
        dlg.RestoreDirectory = True

        If dlg.ShowDialog = DialogResult.OK Then
            If dlg.CheckFileExists Then

                Dim aFile As FileStream = Nothing

                Try
                    ' The file is opened only to read its length, and is closed before the
                    ' image is read from a copy in memory. The limit is 100 * 1024 = 102400 bytes.
                    aFile = New FileStream(dlg.FileName, FileMode.Open, FileAccess.Read)
                    If aFile.Length > (100 * 1024) Then
                        OTIISMessageBox.Show("Maximum size of the image file is 100KB", "Exceed max size", _
                                         MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        ' Leaving here still runs the Finally block, which closes the stream.
                        Exit Sub
                    End If
                    If aFile Is Nothing = False Then
                        aFile.Close()
                        aFile = Nothing
                    End If

                    ' The picture box and the chosen file's path are passed to ShowImageFile.
                    ShowImageFile(pbMyPhoto, dlg.FileName)

                Catch ex As Exception
                    OTIISMessageBox.Show(ex.Message, "Error in Opening File", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Finally
                    If aFile Is Nothing = False Then aFile.Close()
                End Try
            Else
                OTIISMessageBox.Show("File was not found", "File Not Found", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' In add mode there is no stored photo yet, so clearing the picture box is enough.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If CurrentMode = Mode.Edit Then
            ' In edit mode the removal is noted here and applied to the record when OK is pressed.
            _PhotoRemoved = True
        End If
        pbMyPhoto.Image = Nothing
    End Sub


    ''' <summary>
    ''' Only an OK result copies the chosen extension number into the box; the picker form is
    ''' disposed either way.
    ''' </summary>
    Private Sub btnExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtension.Click
        Dim form As New frmSelectAvailableExtension
        form.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        form.ShowExtensions()
        If form.DialogResult = DialogResult.OK Then
            txtExtension.Text = form.Extension.ExtensionNo
        End If
        form.Dispose()
    End Sub

    Private Sub txtExtension_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtExtension.Validating
        ' An empty box passes here so the user can leave the field; ValidateEntry still requires
        ' four characters on OK.
        If txtExtension.Text.Trim.Length = 0 Then Exit Sub

        _Extension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        If _Extension Is Nothing Then
            OTIISMessageBox.Show("This is not a valid extension number", "Invalid Extension Number", MessageBoxButtons.OK, _
                    MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            txtExtension.SelectAll()
            txtExtension.Focus()
            ' Cancelling the event keeps focus in the extension box until a valid number or an
            ' empty box is entered.
            e.Cancel = True
        End If

    End Sub

    Private Sub txtExtension_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExtension.KeyDown
        ' Alt+Z and F5 both open the extension picker.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnExtension_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnExtension_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Closes and disposes the form without changing any record.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        ' In add mode the site creates the record from the user, email and extension, and the
        ' record is then fetched by username to set the remaining fields. Email and extension are
        ' not set again because they were passed to AddObretroTeam.
        If CurrentMode = Mode.Add Then
            CurrentSite.AddObretroTeam(_User, txtEmail.Text.Trim, txtExtension.Text.Trim)
            _ObretroTeam = CurrentSite.GetObretroTeam(_User.Username)
            _ObretroTeam.AltFirstname = txtAltFirstname.Text.Trim
            _ObretroTeam.AltLastName = txtAltLastname.Text.Trim
            _ObretroTeam.Firstname = txtFirstname.Text.Trim
            _ObretroTeam.Lastname = txtLastname.Text.Trim
            _ObretroTeam.TaskTimerGroup = SelectedGroup
            _ObretroTeam.AltPersonalMessage = rtxtAltMessage.Text
            _ObretroTeam.PersonalMessage = rtxtMessage.Text
        ElseIf CurrentMode = Mode.Edit Then
            _ObretroTeam.AltFirstname = txtAltFirstname.Text.Trim
            _ObretroTeam.AltLastName = txtAltLastname.Text.Trim
            _ObretroTeam.Firstname = txtFirstname.Text.Trim
            _ObretroTeam.Lastname = txtLastname.Text.Trim
            _ObretroTeam.Extension = txtExtension.Text.Trim
            _ObretroTeam.Email = txtEmail.Text.Trim
            _ObretroTeam.TaskTimerGroup = SelectedGroup
            _ObretroTeam.PersonalMessage = rtxtMessage.Text
            _ObretroTeam.AltPersonalMessage = rtxtAltMessage.Text
        End If

        'save user image
        Try
            ' A photo is assigned here. An empty picture box clears the record's photo only if
            ' btnRemove_Click was pressed; otherwise the record's photo is left as it is.
            If Not pbMyPhoto.Image Is Nothing Then
                ' The wait cursor is shown while the photo is assigned; the Finally block restores
                ' the default cursor even if this fails.
                Me.Cursor = Cursors.WaitCursor
                _ObretroTeam.MyPhoto = pbMyPhoto.Image
            ElseIf _PhotoRemoved Then
                _ObretroTeam.MyPhoto = Nothing
            End If

        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to save image file", "Could not save image", MessageBoxButtons.OK, _
                    MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try

        ' A failed photo save is reported but the form still closes, keeping the other changes
        ' made above.
        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Runs the checks in order; the first one that fails sets focus and a status bar message and
    ''' returns False, so later fields are not checked until earlier ones pass.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If cboUser.SelectedIndex <= -1 Then
            cboUser.Focus()
            StatusBarPanel1.Text = "Username cannot be blank"
            Return False
        End If

        ' Sets _User, which btnOK_Click reads in add mode, so this validation must run before
        ' AddObretroTeam.
        _User = _UserList(cboUser.SelectedIndex)

        ' The user must be allocated to the current working site; on failure _User is cleared so
        ' btnOK_Click cannot use it.
        If _User.GetAllocatedSite(CurrentSite.SiteID) Is Nothing Then
            _User = Nothing
            cboUser.SelectAll()
            StatusBarPanel1.Text = "Username not found in the current working site"
            Return False
        End If

        If Not _User.CanUseTaskTimer Then
            _User = Nothing
            cboUser.SelectAll()
            StatusBarPanel1.Text = "Username is found, however task timer group is not enabled"
            Return False
        End If

        ' The trimmed text must be exactly four characters, so "0123" passes and "12345" fails;
        ' the KeyPress handler keeps keys to digits.
        If txtExtension.Text.Trim.Length <> 4 Then
            txtExtension.Focus()
            StatusBarPanel1.Text = "Extension must consist of 4 digits"
            Return False
        Else
            _Extension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
            If _Extension Is Nothing Then
                txtExtension.SelectAll()
                txtExtension.Focus()
                StatusBarPanel1.Text = "Please enter valid extension number"
                Return False
            End If
        End If

        If txtEmail.Text.Trim.Length = 0 Then
            txtEmail.Focus()
            StatusBarPanel1.Text = "Email Address cannot be blank"
            Return False
        ElseIf InStr(txtEmail.Text.Trim, "@") <= 0 Then
            StatusBarPanel1.Text = "Please enter the valid email address"
            txtEmail.SelectAll()
            txtEmail.Focus()
            Return False
        ElseIf InStr(Split(txtEmail.Text.Trim, "@")(1), ".") <= 0 Then
            StatusBarPanel1.Text = "Please enter the valid email address"
            txtEmail.SelectAll()
            txtEmail.Focus()
            Return False
        End If

        If txtFirstname.Text.Trim.Length = 0 Then
            txtFirstname.Focus()
            StatusBarPanel1.Text = "Firstname cannot be blank"
            Return False
        End If

        If txtLastname.Text.Trim.Length = 0 Then
            txtLastname.Focus()
            StatusBarPanel1.Text = "Lastname cannot be blank"
            Return False
        End If

        ' A blank local-language first name may be copied from the English one; answering No fails
        ' the validation.
        If txtAltFirstname.Text.Trim.Length = 0 Then
            Dim _MsgBox As DialogResult
            _MsgBox = OTIISMessageBox.Show("Firstname in local language cannot be blank, copy English?", "Copy name in English", MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If _MsgBox = DialogResult.Yes Then
                txtAltFirstname.Text = txtFirstname.Text
            Else
                txtAltFirstname.Focus()
                StatusBarPanel1.Text = "Firstname in local language cannot be blank"
                Return False
            End If
        End If

        ' The same choice is offered for the local-language last name.
        If txtAltLastname.Text.Trim.Length = 0 Then
            Dim _MsgBox As DialogResult
            _MsgBox = OTIISMessageBox.Show("Lastname in local language cannot be blank, copy English?", "Copy name in English", MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If _MsgBox = DialogResult.Yes Then
                txtAltLastname.Text = txtLastname.Text
            Else
                txtAltLastname.Focus()
                StatusBarPanel1.Text = "Lastname in local language cannot be blank"
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' ValidateIntegerKeyPress marks keys as handled to reject them, and the status bar then asks
    ''' for a numeric value.
    ''' </summary>
    Private Sub txtExtension_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtension.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub

#End Region

    ''' <summary>
    ''' Add is the zero value, so it is also the mode before any Show method is called.
    ''' </summary>
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum

End Class
