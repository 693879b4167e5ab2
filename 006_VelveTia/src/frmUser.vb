' Creates a new user or edits an existing one in a Windows form, switching between Add and Edit
' mode. ShowAdd or ShowEdit must run first: each sets CurrentMode and fills the combo boxes from
' theSystem, and the Load helpers read CurrentMode and, in Edit mode, _User to choose what is
' selected. On OK, ValidateEntry checks the fields in a fixed order. btnOK_Click then copies them
' onto _User, mapping each combo's SelectedIndex back to the system collection or to _SiteList it
' was filled from. Only a new user is passed to theSystem.AddUser, while the credential button
' changes _User at once without waiting for OK.
Option Strict Off
Option Explicit On
Imports OTIISSystemLib
Imports ElmeZo
Public Class frmUser

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The user being edited. ShowEdit sets it, ShowAdd does not, and in Add mode btnOK_Click
    ''' creates it from theSystem.GetNewUserObject.
    ''' </summary>
    Private _User As User
    ''' <summary>
    ''' Set by ShowAdd or ShowEdit before any Load helper runs, because those helpers, LoadStatus
    ''' and btnOK_Click all branch on it.
    ''' </summary>
    Private CurrentMode As Mode
    Private _HottdeskPackage As HottdeskPackage
    ''' <summary>
    ''' Holds the sites in the same sorted order as cboPrimarySite's items, so a selected index maps
    ''' straight back to its Site object on OK.
    ''' </summary>
    Private _SiteList As ArrayList
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Resets the form for a new user, loads the combos with their first entries selected, and
    ''' shows it with focus on the username.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtUsername.BorderStyle = BorderStyle.Fixed3D
        Me.txtFirstname.Text = ""
        Me.txtLastname.Text = ""
        Me.txtPassword.Text = ""
        Me.txtPassword2.Text = ""
        Me.txtAltFirstname.Text = ""
        Me.txtAltLastname.Text = ""
        txtUsername.Text = ""
        Me.txtTitle.Text = ""
        Me.txtAltTitle.Text = ""
        Me.txtEmail.Text = ""
        LoadLanguage()
        LoadSecurityGroup()
        chkTaskTimer.Checked = False
        cboTaskTimerGroup.Enabled = False
        txtTarget.Enabled = False
        ' The default "0" lets the always-required target check in ValidateEntry pass when the
        ' task timer is left off.
        txtTarget.Text = 0
        StatusBarPanel1.Text = "Enter User Details"
        LoadStatus()
        LoadPrimarySite()
        ' Only a power admin sees the admin checkbox, so other users leave IsAdmin as whatever
        ' chkAdmin.Checked already holds.
        chkAdmin.Visible = CurrentUser.IsPowerAdmin
        ' The credential tab is dropped in Add mode because its handlers work on _User, which does
        ' not exist until OK creates it.
        TabControl1.TabPages.Remove(tbpHottdeskV2)
        TabControl1.SelectedTab = tbpDetail
        MyBase.Show()
        txtUsername.Focus()
    End Sub

    ''' <summary>
    ''' Fills the form from an existing user. OK later writes straight back into this same object,
    ''' so nothing is staged elsewhere.
    ''' </summary>
    Friend Sub ShowEdit(ByVal User As User)
        CurrentMode = Mode.Edit
        _User = User
        Me.txtFirstname.Text = _User.Firstname
        Me.txtLastname.Text = _User.Lastname
        ' Both password boxes get the stored password so the match check passes if they are left
        ' alone. OK still calls SetMyPassword with the trimmed value.
        Me.txtPassword.Text = _User.MyPassword
        Me.txtPassword2.Text = _User.MyPassword
        Me.txtTitle.Text = _User.Title
        Me.txtAltTitle.Text = _User.AltTitle
        Me.txtAltFirstname.Text = _User.AltFirstname
        Me.txtAltLastname.Text = _User.AltLastName
        Me.txtUsername.Text = _User.Username
        Me.txtEmail.Text = _User.Email
        Me.lblEmail.Text = _User.Email
        ' Username is locked because btnOK_Click only writes Username in Add mode.
        Me.txtUsername.ReadOnly = True
        Me.txtUsername.TabStop = False
        LoadLanguage()
        LoadSecurityGroup()
        ' Runs before chkTaskTimer.Checked is set. If the next line turns the box on,
        ' CheckedChanged calls LoadTaskTimerGroup again, which clears the items first so they are
        ' not doubled.
        LoadTaskTimerGroup()
        StatusBar1.Text = "Enter User Details"
        Me.chkTaskTimer.Checked = _User.CanUseTaskTimer
        Me.cboTaskTimerGroup.Enabled = _User.CanUseTaskTimer
        Me.txtTarget.Enabled = _User.CanUseTaskTimer
        Me.txtTarget.Text = _User.DailyTarget
        StatusBarPanel1.Text = ""
        LoadStatus()
        chkAdmin.Checked = _User.IsAdmin
        chkAdmin.Visible = CurrentUser.IsPowerAdmin
        LoadCredentialPage()
        LoadPrimarySite()
        MyBase.Show()
        Me.txtPassword.SelectAll()
    End Sub
    ''' <summary>
    ''' With no credential, the username box stays editable and the button creates one. With a
    ''' credential, the box becomes read-only and the button is relabelled to update it.
    ''' </summary>
    Private Sub LoadCredentialPage()
        If _User.MyCredential Is Nothing Then
            Me.txtHottdeskUsername.BorderStyle = BorderStyle.Fixed3D
            Me.txtHottdeskUsername.SelectAll()
            Me.txtHottdeskUsername.Text = ""
            Me.btnNewCredential.Enabled = True
        Else
            Me.txtHottdeskUsername.Text = _User.MyCredential.username
            Me.txtHottdeskUsername.BackColor = Color.White
            Me.txtHottdeskUsername.ReadOnly = True
            Me.txtHottdeskUsername.BorderStyle = BorderStyle.FixedSingle
            Me.btnNewCredential.Text = "Update Personal Credential"
        End If
        LoadCredentialStatus()
    End Sub
    ''' <summary>
    ''' Index 0 stands for active, and also for no credential. Index 1 stands for inactive, and
    ''' EnablePersonalCredential reads the index back with the same meaning.
    ''' </summary>
    Private Sub LoadCredentialStatus()
        If _User.MyCredential Is Nothing Then
            Me.cboCredentialStatus.SelectedIndex = 0
            Exit Sub
        End If

        If _User.MyCredential.Active Then
            Me.cboCredentialStatus.SelectedIndex = 0
        Else
            Me.cboCredentialStatus.SelectedIndex = 1
        End If
    End Sub
    ''' <summary>
    ''' The item index doubles as the status value: 0 is InActive and 1 is Active. Edit mode uses
    ''' UserStatus directly as the index, and OK stores the index back into it.
    ''' </summary>
    Private Sub LoadStatus()
        Me.cboStatus.Items.Clear()
        Me.cboStatus.Items.Add("InActive")
        Me.cboStatus.Items.Add("Active")
        If CurrentMode = Mode.Add Then
            Me.cboStatus.SelectedIndex = 1
        ElseIf CurrentMode = Mode.Edit Then
            Me.cboStatus.SelectedIndex = _User.UserStatus
        End If
    End Sub

    ''' <summary>
    ''' Keeps the read-only email label in step once the email box loses focus.
    ''' </summary>
    Private Sub txtEmail_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEmail.Validating
        lblEmail.Text = txtEmail.Text
    End Sub

    ''' <summary>
    ''' i counts the position in theSystem.Languages, which equals the combo index that OK passes
    ''' back to Languages.Item. For example, if the user's language is third, i is 2 and index 2 is
    ''' selected. With no match, SelectedIndex stays 0, so the first language is chosen.
    ''' </summary>
    Private Sub LoadLanguage()
        Dim Language As Language
        Dim i As Integer
        Dim SelectedIndex As Integer

        cboLanguage.Items.Clear()

        For Each Language In theSystem.Languages
            cboLanguage.Items.Add(Language.LanguageName)
            If CurrentMode = Mode.Edit AndAlso _User.DefaultLanguage.LanguageID = Language.LanguageID Then
                SelectedIndex = i
            End If
            i += 1
        Next

        If CurrentMode = Mode.Edit Then
            cboLanguage.SelectedIndex = SelectedIndex
        ElseIf cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as LoadLanguage, but the loop index is the group's position, so OK's
    ''' GetSecurityGroup(SelectedIndex) returns the group shown.
    ''' </summary>
    Private Sub LoadSecurityGroup()
        Dim i As Integer
        Dim SelectedIndex As Integer

        cboGroup.Items.Clear()
        Dim SecurityGroup As SecurityGroup
        For i = 0 To theSystem.SecuirytGroupCount - 1
            SecurityGroup = theSystem.GetSecurityGroup(i)
            cboGroup.Items.Add(SecurityGroup.GroupName)
            If CurrentMode = Mode.Edit AndAlso _User.SecuiryGroup.GroupID = SecurityGroup.GroupID Then
                SelectedIndex = i
            End If
        Next

        If CurrentMode = Mode.Edit Then
            cboGroup.SelectedIndex = SelectedIndex
        ElseIf cboGroup.Items.Count > 0 Then
            cboGroup.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills the task timer combo in the For Each order of theSystem.TaskTimerGroups. In Edit mode
    ''' it selects the user's group by its title text, and otherwise it selects the first group.
    ''' </summary>
    Private Sub LoadTaskTimerGroup()
        Dim TaskTimerGroup As TaskTimerGroup

        ' With no groups defined, the checkbox is locked and the user object's timer, if there is
        ' a user object yet, is switched off at once, not when OK is pressed.
        If theSystem.TaskTimerGroups.Count = 0 Then
            chkTaskTimer.Enabled = False
            If _User IsNot Nothing Then _User.DisableTaskTimer()
            Exit Sub
        End If

        ' Clearing is needed because this runs on every check of chkTaskTimer, as well as from
        ' ShowEdit.
        cboTaskTimerGroup.Items.Clear()
        For Each TaskTimerGroup In theSystem.TaskTimerGroups
            cboTaskTimerGroup.Items.Add(TaskTimerGroup.Title)
        Next

        If CurrentMode = Mode.Edit Then
            If _User.TaskTimerGroup IsNot Nothing Then
                cboTaskTimerGroup.SelectedItem = _User.TaskTimerGroup.Title
            Else
                If cboTaskTimerGroup.Items.Count > 0 Then
                    cboTaskTimerGroup.SelectedIndex = 0
                Else
                    DisableTaskTimerGroupList()
                End If
            End If
        Else
            If cboTaskTimerGroup.Items.Count > 0 Then
                cboTaskTimerGroup.SelectedIndex = 0
            Else
                DisableTaskTimerGroupList()
            End If
        End If
    End Sub

    Private Sub DisableTaskTimerGroupList()
        cboTaskTimerGroup.Enabled = False
        chkTaskTimer.Checked = False
        chkTaskTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Ticking the box reloads the groups before enabling the combo and the target. Unticking only
    ''' disables them and leaves their values, which OK then ignores in favour of DisableTaskTimer.
    ''' </summary>
    Private Sub chkTaskTimer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTaskTimer.CheckedChanged
        If chkTaskTimer.Checked Then LoadTaskTimerGroup()
        Me.cboTaskTimerGroup.Enabled = chkTaskTimer.Checked
        Me.txtTarget.Enabled = chkTaskTimer.Checked
    End Sub

    ''' <summary>
    ''' Offers only the sites allocated to the user. In Add mode the list is empty, so the combo is
    ''' disabled and OK leaves PrimarySite unset. If the user has no primary site, or it is not
    ''' among the allocated ones, the first sorted site is selected and will be saved on OK.
    ''' </summary>
    Private Sub LoadPrimarySite()
        Dim i As Integer
        Dim SiteSelectedIndex As Integer = -1

        _SiteList = New ArrayList
        If CurrentMode = Mode.Edit Then
            Dim Site As Site
            For i = 0 To _User.AllocatedSiteCount - 1
                Site = _User.GetAllocatedSite(i)
                _SiteList.Add(Site)
            Next
        End If
        ' ArrayList.Sort orders the sites by their own comparison. Sorting before filling the
        ' combo keeps the indexes of _SiteList and cboPrimarySite aligned.
        _SiteList.Sort()

        i = 0
        For Each Site As Site In _SiteList
            cboPrimarySite.Items.Add(Site.SiteName)
            If CurrentMode = Mode.Edit AndAlso _User.PrimarySite IsNot Nothing AndAlso _User.PrimarySite.SiteID = Site.SiteID Then
                SiteSelectedIndex = i
            End If
            i += 1
        Next

        If SiteSelectedIndex > -1 Then
            Me.cboPrimarySite.SelectedIndex = SiteSelectedIndex
        ElseIf cboPrimarySite.Items.Count > 0 Then
            Me.cboPrimarySite.SelectedIndex = 0
        Else
            Me.cboPrimarySite.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Copies nothing from the form. Changes already made to _User by the credential button, or by
    ''' LoadTaskTimerGroup turning the timer off, remain.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs only after ValidateEntry passes. It builds or updates _User from every field, then
    ''' closes and disposes the form.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = True Then

            If CurrentMode = Mode.Add Then
                _User = theSystem.GetNewUserObject
                ' The username is written only on a new object, lowercased and trimmed.
                _User.Username = Me.txtUsername.Text.ToLower.Trim
            End If
            _User.SetMyPassword(Me.txtPassword.Text.Trim)
            _User.Firstname = Me.txtFirstname.Text.Trim
            _User.Lastname = Me.txtLastname.Text.Trim
            _User.AltFirstname = Me.txtAltFirstname.Text.Trim
            _User.AltLastName = Me.txtAltLastname.Text.Trim
            ' Depends on the combos having been filled in the same order as these system
            ' collections.
            _User.DefaultLanguage = theSystem.Languages.Item(Me.cboLanguage.SelectedIndex)
            _User.SecuiryGroup = theSystem.GetSecurityGroup(Me.cboGroup.SelectedIndex())
            _User.Title = Me.txtTitle.Text
            _User.AltTitle = Me.txtAltTitle.Text

            ' Val reads the leading number: "12abc" gives 12. With the timer off the target is not
            ' checked for being numeric, so "abc" gives 0.
            _User.DailyTarget = Val(Me.txtTarget.Text)
            _User.IsAdmin = Me.chkAdmin.Checked
            _User.Email = Me.txtEmail.Text
            If Me.cboPrimarySite.SelectedIndex > -1 Then
                _User.PrimarySite = _SiteList(Me.cboPrimarySite.SelectedIndex)
            End If
            If Me.cboStatus.SelectedIndex > -1 Then
                _User.UserStatus = Me.cboStatus.SelectedIndex
            End If

            ' The group index maps through GetTaskTimerGroup to a GroupID. The target is written
            ' again after SetUpTaskTimerGroup, so the typed value is the last one stored.
            If chkTaskTimer.Checked = True Then
                If Me.cboTaskTimerGroup.SelectedIndex > -1 Then
                    _User.SetUpTaskTimerGroup(theSystem.GetTaskTimerGroup(Me.cboTaskTimerGroup.SelectedIndex).GroupID)
                    _User.DailyTarget = Val(Me.txtTarget.Text.Trim)
                Else
                    _User.DisableTaskTimer()
                End If
            Else
                _User.DisableTaskTimer()
            End If

            ' An edited user is already held by theSystem and was changed in place, so only a new
            ' one is added.
            If CurrentMode = Mode.Add Then
                theSystem.AddUser(_User)
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order, and the first failure puts its message in the status bar, focuses the
    ''' field and returns False. The email checks run only after all the others pass.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.txtPassword.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Password cannnot be blank"
            Me.txtPassword.Focus()
            Return False
        ElseIf Me.txtPassword2.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Password cannnot be blank"
            Me.txtPassword2.Focus()
            Return False
        ElseIf Me.txtPassword.Text.Trim.ToUpper <> Me.txtPassword2.Text.Trim.ToUpper Then
            StatusBarPanel1.Text = "2 password does not match, please enter password again"
            Me.txtPassword.SelectAll()
            Me.txtPassword.Focus()
            Return False
        ElseIf Me.txtUsername.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Username cannnot be blank"
            Me.txtUsername.SelectAll()
            Me.txtUsername.Focus()
            Return False
        ElseIf OTIISSystem.ValidatePassword(Me.txtPassword.Text) = False Then
            StatusBarPanel1.Text = "Password does not conform to rules, please choose another password."
            Me.txtPassword.SelectAll()
            Me.txtPassword.Focus()
            Return False
        ElseIf (Not theSystem.GetUser(Me.txtUsername.Text.Trim) Is Nothing) And CurrentMode = Mode.Add Then
            StatusBarPanel1.Text = "This username is already existing in the system"
            Me.txtUsername.SelectAll()
            Me.txtUsername.Focus()
            Return False
        ElseIf Me.txtFirstname.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "First cannnot be blank"
            Me.txtFirstname.SelectAll()
            Me.txtFirstname.Focus()
            Return False
        ElseIf Me.txtLastname.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Last name cannnot be blank"
            Me.txtLastname.SelectAll()
            Me.txtLastname.Focus()
            Return False
        ElseIf Me.txtTarget.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Target value must be numeric value"
            Me.txtTarget.SelectAll()
            Me.txtTarget.Focus()
            Return False
        Else
            If chkTaskTimer.Checked = True Then
                If Me.txtTarget.Text.Trim.Length = 0 Then
                    StatusBarPanel1.Text = "Please enter Target value"
                    Me.txtTarget.SelectAll()
                    Me.txtTarget.Focus()
                    Return False
                ElseIf Not IsNumeric(Me.txtTarget.Text.Trim) Or Val(Me.txtTarget.Text.Trim) < 0 Then
                    StatusBarPanel1.Text = "Target value must be numeric value"
                    Me.txtTarget.SelectAll()
                    Me.txtTarget.Focus()
                    Return False
                End If
            End If

            If InStr(Me.txtEmail.Text.Trim, "@") <= 0 Then
                StatusBarPanel1.Text = "Please enter the valid email address"
                Me.txtEmail.SelectAll()
                Me.txtEmail.Focus()
                Return False
            Else
                Dim my() As String
                my = Split(Me.txtEmail.Text.Trim, "@")
                If InStr(my(1), ".") <= 0 Then
                    StatusBarPanel1.Text = "Please enter the valid email address"
                    Me.txtEmail.SelectAll()
                    Me.txtEmail.Focus()
                    Return False
                End If

                If InStr(my(1), "@") > 0 Then
                    StatusBarPanel1.Text = "Please enter the valid email address"
                    Me.txtEmail.SelectAll()
                    Me.txtEmail.Focus()
                    Return False
                End If
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' ValidateDecimalKeyPress marks a rejected key through e.Handled, and that flag is what
    ''' triggers the status message.
    ''' </summary>
    Private Sub txtTarget_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTarget.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' The blank check uses trimmed text, while ValidateUsername receives the text as typed.
    ''' </summary>
    Private Function ValidateHottdeskEntry() As Boolean
        If Me.txtHottdeskUsername.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter credential username"
            Me.txtHottdeskUsername.Focus()
            Return False
        ElseIf Not OTIISSystem.ValidateUsername(Me.txtHottdeskUsername.Text) Then
            StatusBarPanel1.Text = "This username is already in use"
            Me.txtHottdeskUsername.Focus()
            Me.txtHottdeskUsername.SelectAll()
            Return False
        Else : Return True
        End If
    End Function

    Private Sub btnNewCredential_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCredential.Click
        EnablePersonalCredential()
    End Sub

    ''' <summary>
    ''' The confirmation defaults to No. Finally restores the cursor even when Exit Sub leaves early
    ''' on a No answer.
    ''' </summary>
    Private Sub DisablePersonalCredential()
        Try
            Me.Cursor = Cursors.WaitCursor
            If OTIISMessageBox.Show("Are you sure you wish to disable this hottdesk V2 account?", "Update/Activate Hottdesk V2 Account", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                Exit Sub
            End If
            _User.MyCredential.Active = False
        Catch ex As EmailNotRegisteredException
            OTIISMessageBox.Show(ex.Message, "Eamil for this user is not registered", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            txtHottdeskUsername.SelectAll()
            txtHottdeskUsername.Focus()
        Catch ex As HottdeskUserAlreadyExistException
            OTIISMessageBox.Show(ex.Message, "Hottdesk V2 Account Creation Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            txtHottdeskUsername.SelectAll()
            txtHottdeskUsername.Focus()
        Catch ex As Exception
            Throw ex
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Without a credential it validates the username, asks to confirm, and creates a credential on
    ''' _User. With a credential it sets Active from the status combo. Both paths change _User
    ''' immediately, before OK.
    ''' </summary>
    Private Sub EnablePersonalCredential()
        Try
            Me.Cursor = Cursors.WaitCursor
            If _User.MyCredential Is Nothing Then
                If Not ValidateHottdeskEntry() Then Exit Sub
                If OTIISMessageBox.Show("Are you sure you wish to create new personal credential for this user?", "Create Credential", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                    Exit Sub
                End If
                _User.CreatePersonalCredential(Me.txtHottdeskUsername.Text.Trim, True)
                OTIISMessageBox.Show("The default password for this account is the same as the password currently used in O.T.I.I.S" + vbCrLf + _
                "(The account is created when you save this changes)", "Personal Credential Update", MessageBoxButtons.OK, _
                MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                ' Index 0 of cboCredentialStatus means active, matching LoadCredentialStatus.
                _User.MyCredential.Active = Me.cboCredentialStatus.SelectedIndex = 0
                OTIISMessageBox.Show("The credential service has been updated", "Personal Credential Update", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As EmailNotRegisteredException
            OTIISMessageBox.Show(ex.Message, "Eamil for this user is not registered", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            txtHottdeskUsername.SelectAll()
            txtHottdeskUsername.Focus()
        Catch ex As HottdeskUserAlreadyExistException
            OTIISMessageBox.Show(ex.Message, "Hottdesk V2 Account Creation Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            txtHottdeskUsername.SelectAll()
            txtHottdeskUsername.Focus()
        Catch ex As Exception
            Throw ex
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
