' Registers an extension as a virtual phone in Call Manager and can also push its details to
' WorkSmart. Each ShowRegisteredPhone overload opens the form modally and sets CurrentMode: one
' for an existing client's extension (Client mode), one for a prospect's application (Prospect
' mode), which locks the client controls and forces WorkSmart registration. In Client mode a
' client is chosen by typed code or search, LoadContact fills the contact combo and a parallel
' list, and ticking the WorkSmart box loads the extension's WorkSmart data once. On OK,
' ValidateEntry checks the input, then btnOK_Click registers in Call Manager, allocates the
' extension for a client and calls UpdateWorkSmart.
Imports OTIISSystemLib


Public Class frmRegisterPhone
    Inherits System.Windows.Forms.Form

    Private _App As VirtualApplication
    Private _Extension As Extension
    Private _Client As Client
    ''' <summary>
    ''' Set only by the ShowRegisteredPhone overloads; it decides how validation, the WorkSmart
    ''' checkbox handler and UpdateWorkSmart behave.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' Holds Contact objects in the same order as the cboContact items, so a combo index doubles as
    ''' a list index; each LoadContact replaces it.
    ''' </summary>
    Private _ContactList As ArrayList

    Private Enum Mode
        Client = 0
        Prospect
    End Enum

    Private ReadOnly Property MyApplication() As VirtualApplication
        Get
            Return _App
        End Get
    End Property

    Private ReadOnly Property MyExtension() As Extension
        Get
            Return _Extension
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As Client

        Get
            ' The client is looked up again on every read from the trimmed, upper-cased text,
            ' overwriting _Client. A client picked through search is therefore only kept while the
            ' text box still holds its code.
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            Return _Client
        End Get

    End Property

    Private ReadOnly Property SelectedContact() As Contact
        Get
            ' Only the existence of a current client is checked; the contact itself comes from the
            ' list built by the last LoadContact.
            If SelectedClient Is Nothing OrElse cboContact.SelectedIndex <= -1 Then
                Return Nothing
            Else
                ' The combo index is used as the index into _ContactList, which LoadContact fills
                ' in step with the combo items.
                Return CType(_ContactList(cboContact.SelectedIndex), Contact)
            End If
        End Get
    End Property

    Friend Sub ShowRegisteredPhone(ByVal Extension As Extension)

        ' When the extension is already registered, the dialog is never shown; the caller sees
        ' DialogResult Cancel after the message.
        If CurrentSite.IsVirtualPhoneRegistered(Extension.ExtensionNo) Then
            Me.DialogResult = DialogResult.Cancel
            OTIISMessageBox.Show("Extension No " & Extension.ExtensionNo & " is already registered in Call Manager", "Extension Already Registered", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        CurrentMode = Mode.Client
        btnOK.Text = "Register"
        ' Registration is blocked in read-only data mode by disabling OK.
        btnOK.Enabled = Not Globals.DataReadOnly

        _Extension = Extension

        ' In Client mode both group boxes start disabled; chkRegWorksmart_CheckedChanged enables
        ' them when the box is ticked.
        gbOrg.Enabled = False
        gbCon.Enabled = False


        txtClient.Text = ""
        StatusBarPanel1.Text = ""
        txtExtension.Text = Extension.ExtensionNo
        txtHome.Text = ""
        txtMobile.Text = ""
        txtNote.Text = ""
        txtStatus.Text = ""
        txtCompanyName.Text = ""


        txtClient.Focus()
        ' ShowDialog blocks until the form closes, so the caller can read DialogResult right after
        ' this call.
        Me.ShowDialog()

    End Sub

    Friend Sub ShowRegisteredPhone(ByVal App As VirtualApplication)
        If CurrentSite.IsVirtualPhoneRegistered(App.ExtensionNo) Then
            Me.DialogResult = DialogResult.Cancel
            OTIISMessageBox.Show("Extension No " & App.ExtensionNo & " is already registered in Call Manager", "Extension Already Registered", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        CurrentMode = Mode.Prospect
        _App = App
        ' The extension is looked up from the site location by the application's number;
        ' MyExtension is later used by validation and registration.
        _Extension = CurrentSite.Location.GetExtension(App.ExtensionNo)

        btnOK.Text = "Register"
        btnOK.Enabled = Not Globals.DataReadOnly

        gbOrg.Enabled = True
        gbCon.Enabled = True


        btnSearchClient.Enabled = False
        txtClient.Enabled = False
        cboContact.Enabled = False
        ' CurrentMode is already Prospect here, so the CheckedChanged event raised by this line
        ' exits early and no WorkSmart data is loaded.
        chkRegWorksmart.Checked = True
        chkRegWorksmart.Enabled = False

        txtClient.Text = ""
        StatusBarPanel1.Text = ""
        txtExtension.Text = App.ExtensionNo
        txtHome.Text = ""
        txtMobile.Text = App.Mobile
        txtNote.Text = ""
        txtStatus.Text = ""
        txtCompanyName.Text = App.CompanyName


        txtClient.Focus()
        Me.ShowDialog()

    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmSearchClient As frmSelectClient
        Dim QuotedClientCode As String = ""
        ' The typed text is passed to the search only when it matches no client. For example, an
        ' unknown "abc" starts the search with "abc", while a valid code starts it with an empty
        ' query. Unlike SelectedClient, this lookup does not upper-case the text.
        If CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            QuotedClientCode = txtClient.Text.Trim
        End If

        frmSearchClient = New frmSelectClient
        frmSearchClient.ShowAllClientsDialog(QuotedClientCode)
        If frmSearchClient.DialogResult = DialogResult.OK Then
            _Client = frmSearchClient.Client
            txtClient.Text = frmSearchClient.Client.ClientCode
            txtCompanyName.Text = frmSearchClient.Client.CompanyName
            ' LoadContact reads the client back through SelectedClient, which now resolves the
            ' code just written to txtClient.
            Call LoadContact()
        End If
        frmSearchClient.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub LoadContact()
        cboContact.Items.Clear()
        _ContactList = New ArrayList

        If SelectedClient Is Nothing Then
            Exit Sub
        End If

        Dim i As Integer
        Dim con As Contact

        ' A client with zero contacts leaves the combo empty, so SelectedContact returns Nothing
        ' and ValidateEntry rejects the entry in Client mode.
        For i = 0 To SelectedClient.ContactCount - 1
            con = SelectedClient.GetContact(i)
            _ContactList.Add(con)
            cboContact.Items.Add(con.Title & " " & con.FullName)
        Next

        If cboContact.Items.Count > 0 Then
            ' Setting SelectedIndex raises cboContact_SelectedIndexChanged, which fills the mobile
            ' and home fields from the first contact.
            cboContact.SelectedIndex = 0
        End If

    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private _IsWSLoaded As Boolean
    Private _MyWSOrg As WSOrganisation

    Private ReadOnly Property MyWSOrg() As WSOrganisation
        Get
            ' The lookup runs once per form, keyed on the extension text; a Nothing result is
            ' cached as well, so later reads do not retry.
            If Not _IsWSLoaded Then
                _MyWSOrg = CurrentSite.GetWorkSmartOrgData(txtExtension.Text.Trim)
                _IsWSLoaded = True
            End If

            Return _MyWSOrg
        End Get
    End Property

    Private _MyWSCon As WSContact
    Private Property MyWSCon() As WSContact
        Get
            ' The first WorkSmart contact of the organisation is taken on first read and kept.
            If _MyWSCon Is Nothing AndAlso Not MyWSOrg Is Nothing AndAlso MyWSOrg.WSContactCount > 0 Then
                _MyWSCon = MyWSOrg.GetWSContact(0)
            End If
            Return _MyWSCon
        End Get

        Set(ByVal Value As WSContact)
            If Not MyWSOrg Is Nothing AndAlso MyWSOrg.WSContactCount > 0 Then
                _MyWSCon = MyWSOrg.GetWSContact(0)
            End If

        End Set
    End Property

    Private Sub chkRegWorksmart_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRegWorksmart.CheckedChanged
        ' In Prospect mode the group boxes stay enabled and the fields keep the application's
        ' values.
        If CurrentMode = Mode.Prospect Then Exit Sub

        gbCon.Enabled = chkRegWorksmart.Checked
        gbOrg.Enabled = chkRegWorksmart.Checked

        ' Fields are filled only on the first tick, because reading MyWSOrg sets _IsWSLoaded;
        ' later ticks only toggle the group boxes, and unticking keeps the field values.
        If chkRegWorksmart.Checked AndAlso Not _IsWSLoaded Then
            If MyWSOrg Is Nothing OrElse Not MyWSOrg.IsExitsInWS Then
                ' The group boxes stay enabled after this message because they were already set
                ' from the checkbox above.
                OTIISMessageBox.Show("This extension is not registered in WorkSmart.", "Data Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If Not MyWSOrg Is Nothing Then

                txtNote.Text = MyWSOrg.ScratchPad
                txtCompanyName.Text = MyWSOrg.OrgName
                If Not MyWSCon Is Nothing Then
                    txtHome.Text = MyWSCon.Home
                    txtMobile.Text = MyWSCon.Mobile
                    txtStatus.Text = MyWSCon.Notes
                End If

            End If
        End If


    End Sub

    Private Sub UpdateWorkSmart()

        If CurrentMode = Mode.Prospect Then
            ' A prospect is registered from its application data together with the note and status
            ' text.
            CurrentSite.RegisterVirtualClientWithWorkSmart(MyExtension.ExtensionNo, MyApplication, txtNote.Text, txtStatus.Text)
        ElseIf CurrentMode = Mode.Client Then
            ' An organisation already in WorkSmart gets the edited fields written back and
            ' committed. Otherwise a new WorkSmart record is registered for the selected contact.
            If Not MyWSOrg Is Nothing AndAlso MyWSOrg.IsExitsInWS Then
                MyWSOrg.OrgName = txtCompanyName.Text
                MyWSOrg.ScratchPad = txtNote.Text
                If Not MyWSCon Is Nothing Then
                    MyWSCon.Home = txtHome.Text
                    MyWSCon.Mobile = txtMobile.Text
                    MyWSCon.Notes = txtStatus.Text
                End If
                MyWSOrg.CommitChanges()

            Else
                CurrentSite.RegisterVirtualClientWithWorkSmart(_Extension.ExtensionNo, SelectedContact, txtNote.Text, txtStatus.Text)
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes without registering anything.
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        Try
            ' The Finally block restores the cursor on every exit, including when the user answers
            ' No.
            Cursor = Cursors.WaitCursor

            If OTIISMessageBox.Show("Are you sure you wish to register new VIRTUAL extension number?", "Register Virtual Phone", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' The steps run in order: Call Manager registration, then extension allocation (a
                ' client's only; a prospect's stays held for it), then WorkSmart. An exception in a later step leaves the earlier steps done; the
                ' handler below only logs it and reports.
                CurrentSite.RegisterVirtualPhone(MyExtension.ExtensionNo)
                If CurrentMode = Mode.Client Then MyExtension.AllocateActiveExtension(SelectedContact)
                If chkRegWorksmart.Checked Then
                    UpdateWorkSmart()
                End If

                ' OK is set only after every step above has finished without an exception.
                DialogResult = DialogResult.OK
                OTIISMessageBox.Show("Virutal Phone and Extnsion has been registered successfully", "Register New Virtual Phone", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            Globals.LogErr(ex)
            ' The error text depends only on the checkbox, not on which step actually threw.
            If chkRegWorksmart.Checked Then
                OTIISMessageBox.Show("Error in communicating with WorkSmart or Call Manager system. Please refer to the log file for more details.", "Error in SASP Web Service", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                OTIISMessageBox.Show("Error in communicating with Call Manager system. Please refer to the log file for more details.", "Error in SASP Web Service", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Function ValidateEntry() As Boolean

        ' The open-time check is repeated at submit, and the result is reported in the status bar
        ' instead of a message box.
        If CurrentSite.IsVirtualPhoneRegistered(MyExtension.ExtensionNo) Then
            StatusBarPanel1.Text = "Extension No " & MyExtension.ExtensionNo & " is already registered as Virtual Client Number in Call Manager at " & MyExtension.Location.Description
            Return False
        End If

        ' A prospect is registered from its application, without a client or contact.
        If CurrentMode = Mode.Prospect Then Return True

        ' With the WorkSmart box unticked this check is skipped, but the contact check below still
        ' fails without a client, because SelectedContact returns Nothing then. So Client mode
        ' always needs a client and a contact.
        If chkRegWorksmart.Checked = True AndAlso Me.SelectedClient Is Nothing Then
            txtClient.SelectAll()
            txtClient.Focus()
            StatusBarPanel1.Text = "Please select valid client to register data in WorkSmart"
            Return False
        End If

        If SelectedContact Is Nothing Then
            cboContact.Focus()
            StatusBarPanel1.Text = "Please select valid contact person to register data in WorkSmart"
            Return False
        End If
        Return True
    End Function

    Private Sub cboContact_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboContact.SelectedIndexChanged
        ' Choosing a contact overwrites the mobile and home fields, including values loaded from
        ' WorkSmart.
        If SelectedContact Is Nothing Then Exit Sub

        txtMobile.Text = SelectedContact.ContactMobile
        txtHome.Text = SelectedContact.ContactPhone
    End Sub

End Class
