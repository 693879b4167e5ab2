' Edits one contact of a client in a tabbed form: the contact's own fields, its extension
' allocations, personal credential, Hottdesk packages and services, and VCLS photo and note. The
' constructor builds the tab set from the site's Hottdesk version, and then one of ShowAdd,
' ShowEdit or ShowEditHottdesk loads the contact into the controls and removes the tabs that do
' not apply. _Contact is the object that every tab reads from and writes to. Contact fields are
' copied back only in btnOK_Click. Credential creation, primary-contact changes, package
' terminations and extension deletions act at once from their own buttons.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports System.IO
Public Class frmContact

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        LoadTabPages()
        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Set only by ShowAdd and used only by btnOK_Click in Add mode to build the Hottdesk ID and
    ''' attach the new contact.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client
    Private _Contact As OTIISSystemLib.Contact
    ''' <summary>
    ''' Holds the extension allocations bound to dgExtensionAlloc; the edit and delete handlers
    ''' index it with the grid's current row to reach the underlying typed row.
    ''' </summary>
    Private WithEvents theView As DataView
    Private theHottdeskPackageView As DataView
    Private CurrentMode As Mode
    ''' <summary>
    ''' Set when a photo is loaded or removed, so UpdateVCLSImage writes the picture back only after
    ''' the user has changed it.
    ''' </summary>
    Private isVCLSImageDirty As Boolean
    Private _FilePath As String

    ''' <summary>
    ''' Chosen by the Show methods. Until one of them runs, the field holds its default value 0,
    ''' which is Add.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Maps the two entries of the package and service state combo boxes: index 0 is Active and
    ''' index 1 is AllocOnly.
    ''' </summary>
    Private Enum DataStatus
        Active
        AllocOnly
    End Enum

#Region "Methods - Public"
    ''' <summary>
    ''' Prepares a new, unsaved contact; nothing is stored on the client until OK passes validation.
    ''' Passing Dialog as True shows the form modally, and MdiParent is cleared first because a
    ''' modal form cannot be an MDI child.
    ''' </summary>
    Friend Sub ShowAdd(ByVal aClient As OTIISSystemLib.Client, Optional ByVal Dialog As Boolean = False)
        CurrentMode = Mode.Add
        FormatDataGrid()
        _Contact = aClient.GetNewContactObject
        txtContactNo.Text = _Contact.ContactNo
        txtFirstname.Text = String.Empty
        txtLastname.Text = String.Empty
        txtAltFirstname.Text = String.Empty
        txtAltlastname.Text = String.Empty
        txtPhone.Text = String.Empty
        txtMobile.Text = String.Empty
        txtEmail.Text = String.Empty
        txtNote.Text = String.Empty
        txtTitle.Text = String.Empty
        txtPositionTitle.Text = String.Empty
        chkIdentification.Checked = False
        ' The new contact is shown as primary only when the client has no primary contact yet; the
        ' primary button stays disabled, so that state cannot be changed from here.
        If aClient.GetPrimaryContact Is Nothing Then
            txtPrimary.Text = "-YES-"
        Else
            txtPrimary.Text = "-NO-"
        End If
        btnPrimary.Enabled = False
        LoadPersonalCredentials()
        ' A contact that does not exist yet has no extensions, packages, services or photo, so
        ' those tabs are dropped and only the contact and credential tabs remain.
        TabControl1.TabPages.Remove(tbpHottdeskV2)
        TabControl1.TabPages.Remove(tbpHottdeskService)
        TabControl1.TabPages.Remove(tbpWorkSmart)
        TabControl1.TabPages.Remove(tbpExtension)
        TabControl1.TabPages.Remove(tbpVCLS)

        ' Stored after the fields are filled because it is needed only when OK is pressed.
        _Client = aClient
        StatusBar1.Panels(0).Text = "Enter Contact Details"
        TabControl1.SelectedTab = tbpContact
        Me.txtFirstname.Focus()
        If Dialog Then
            MdiParent = Nothing
            Me.ShowDialog()
        Else
            Me.Show()
        End If
    End Sub

    ''' <summary>
    ''' Loads an existing contact for general editing. Non-admin users lose the credentials tab. The
    ''' V2 package, service and VCLS tabs are removed here even though their pages are still loaded
    ''' below.
    ''' </summary>
    Friend Sub ShowEdit(ByVal aContact As OTIISSystemLib.Contact)
        CurrentMode = Mode.Edit
        FormatDataGrid()
        _Contact = aContact
        txtContactNo.Text = _Contact.ContactNo
        txtFirstname.Text = _Contact.Firstname
        txtLastname.Text = _Contact.Lastname
        txtAltFirstname.Text = _Contact.AltFirstName
        txtAltlastname.Text = _Contact.AltLastName
        txtPhone.Text = _Contact.ContactPhone
        txtMobile.Text = _Contact.ContactMobile
        txtEmail.Text = _Contact.Email
        txtNote.Text = _Contact.Note
        txtTitle.Text = _Contact.Title
        txtPositionTitle.Text = _Contact.PositionTitle
        chkIdentification.Checked = _Contact.IsIDChecked

        If _Contact.IsPrimaryContact Then
            txtPrimary.Text = "-YES-"
        Else
            txtPrimary.Text = "-NO-"
        End If
        ' CurrentUser is the logged-in user's object; only admins keep the credentials tab.
        If Not CurrentUser.IsAdmin Then
            TabControl1.TabPages.Remove(tbpCredentials)
        End If

        TabControl1.TabPages.Remove(tbpHottdeskV2)
        TabControl1.TabPages.Remove(tbpHottdeskService)
        TabControl1.TabPages.Remove(tbpVCLS)

        ' LoadHottdeskPackagePage and LoadHottdeskServicePage fill their grids indirectly, by
        ' setting their combo box to index 0 and letting the SelectedIndexChanged handlers load
        ' the views.
        LoadPersonalCredentials()
        LoadHottdeskPackagePage()
        LoadHottdeskServicePage()
        LoadExtensionAllocation()
        LoadVCLSPage()
        LoadWorkSmart()
        StatusBarPanel1.Text = "Enter Contact Details"

        TabControl1.SelectedTab = tbpContact
        txtFirstname.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Same field loading as ShowEdit, but the credentials tab is kept for every user, and the V2
    ''' package tab stays when the site uses Hottdesk V2, where it opens on the credentials tab. The
    ''' service page is not loaded here.
    ''' </summary>
    Friend Sub ShowEditHottdesk(ByVal aContact As OTIISSystemLib.Contact)
        CurrentMode = Mode.Edit
        FormatDataGrid()
        _Contact = aContact
        txtContactNo.Text = _Contact.ContactNo
        txtFirstname.Text = _Contact.Firstname
        txtLastname.Text = _Contact.Lastname
        txtAltFirstname.Text = _Contact.AltFirstName
        txtAltlastname.Text = _Contact.AltLastName
        txtPhone.Text = _Contact.ContactPhone
        txtMobile.Text = _Contact.ContactMobile
        txtEmail.Text = _Contact.Email
        txtNote.Text = _Contact.Note
        txtTitle.Text = _Contact.Title
        txtPositionTitle.Text = _Contact.PositionTitle
        chkIdentification.Checked = _Contact.IsIDChecked

        If _Contact.IsPrimaryContact Then
            txtPrimary.Text = "-YES-"
        Else
            txtPrimary.Text = "-NO-"
        End If

        ' LoadWorkSmart removes the Work Smart tab, and LoadHottdeskPackagePage removes the V2 tab
        ' when the site does not use V2.
        LoadExtensionAllocation()
        LoadWorkSmart()
        LoadPersonalCredentials()
        LoadHottdeskPackagePage()
        LoadVCLSPage()

        StatusBarPanel1.Text = "Enter Contact Details"
        Me.txtFirstname.Focus()
        If CurrentSite.UseHottdeskV2 Then
            TabControl1.SelectedTab = tbpCredentials
        End If
        Me.Show()

    End Sub
#End Region

#Region "Methods - Private"
    ''' <summary>
    ''' Runs from the constructor, before CurrentMode or _Contact are set, so it depends only on the
    ''' site settings.
    ''' </summary>
    Private Sub LoadTabPages()
        TabControl1.TabPages.Clear()
        TabControl1.TabPages.Add(tbpContact)
        TabControl1.TabPages.Add(tbpExtension)
        TabControl1.TabPages.Add(tbpCredentials)
        TabControl1.TabPages.Add(tbpHottdeskV2)
        ' The service, VCLS and Work Smart tabs are added only for Hottdesk version 2.7 or later;
        ' a site on 2.6 takes the Else branch and shows only the first four tabs.
        If CurrentSite.HottdeskVersion >= 2.7 Then
            TabControl1.TabPages.Add(tbpHottdeskService)
            TabControl1.TabPages.Add(tbpVCLS)
            TabControl1.TabPages.Add(tbpWorkSmart)
        Else
            TabControl1.TabPages.Remove(tbpHottdeskService)
        End If
    End Sub

    ''' <summary>
    ''' Gives every text column the site's culture, so numbers and dates appear in the site's
    ''' format. It reaches only grids placed directly on tab pages that are currently in the tab
    ''' control. The Show methods call it before they remove any tabs, so the grids on every tab
    ''' added by LoadTabPages are formatted.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim aColumn As Object
        For Each aTab As TabPage In TabControl1.TabPages
            For Each theControl As Control In aTab.Controls
                If TypeOf theControl Is DataGrid Then
                    Dim aDataGrid As DataGrid = CType(theControl, DataGrid)
                    For Each aTableStyle As DataGridTableStyle In aDataGrid.TableStyles
                        For Each aColumn In aTableStyle.GridColumnStyles
                            If TypeOf aColumn Is DataGridTextBoxColumn Then
                                CType(aColumn, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                            End If
                        Next
                    Next
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Shared by the three grids, so that clicking any cell highlights its whole row.
    ''' CurrentRowIndex is -1 when the grid has no rows, and then nothing is selected.
    ''' </summary>
    Private Sub dgContact_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgHottdeskService.CurrentCellChanged, dgHottdeskPackage.CurrentCellChanged, dgExtensionAlloc.CurrentCellChanged
        If TypeOf sender Is DataGrid Then
            With CType(sender, DataGrid)
                If .CurrentRowIndex > -1 Then .Select(.CurrentRowIndex)
            End With
        End If
    End Sub

    ''' <summary>
    ''' The checkbox decides whether past allocations are included as well as current ones; the new
    ''' view replaces the old one in both theView and the grid.
    ''' </summary>
    Private Sub LoadExtensionAllocation()
        theView = _Contact.GetAllAllocatedExtensions(chkShowPastExtAlloc.Checked)
        dgExtensionAlloc.DataSource = theView
    End Sub

    ''' <summary>
    ''' Allocation is refused while the site location has no free extension number left; otherwise
    ''' the allocation form opens as a sibling in the same MDI parent.
    ''' </summary>
    Private Sub btnAddExtension_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddExtension.Click
        If CurrentSite.Location.AvailableExtensionCount = 0 Then
            StatusBarPanel1.Text = "No extension No is available"
        Else
            With New frmAllocateExtension
                .MdiParent = Me.MdiParent
                .ShowAdd(_Contact)
            End With
        End If
    End Sub

    ''' <summary>
    ''' Also runs on a double-click in the grid. The selected row is wrapped in an
    ''' ExtensionAllocation and opened in its own form.
    ''' </summary>
    Private Sub btnEditExtension_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditExtension.Click, dgExtensionAlloc.DoubleClick
        If dgExtensionAlloc.CurrentRowIndex > -1 Then
            With New frmExtensionAllocation
                .MdiParent = Me.MdiParent
                .ShowExtensionAllocation(New ExtensionAllocation(CType(theView(dgExtensionAlloc.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblExtensionAllocationRow)))
            End With
        End If
    End Sub

    ''' <summary>
    ''' Deletion runs only with a row selected and a Yes answer; No is the default button, so
    ''' pressing Enter keeps the allocation.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgExtensionAlloc.CurrentRowIndex > -1 AndAlso OTIISMessageBox.Show("Are you sure to remove this extension allocation (remove recurring charge)?", "Remove Extension Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            With New ExtensionAllocation(CType(theView(dgExtensionAlloc.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblExtensionAllocationRow))
                .Delete()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Detaches itself during the reload so that it cannot run again while the view is rebuilt. The
    ''' Finally block restores the cursor and the handler even if loading throws.
    ''' </summary>
    Private Sub chkShowPastExtAlloc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowPastExtAlloc.CheckedChanged
        Try
            RemoveHandler chkShowPastExtAlloc.CheckedChanged, AddressOf chkShowPastExtAlloc_CheckedChanged
            Me.Cursor = Cursors.WaitCursor
            LoadExtensionAllocation()
        Finally
            Me.Cursor = Cursors.Default
            AddHandler chkShowPastExtAlloc.CheckedChanged, AddressOf chkShowPastExtAlloc_CheckedChanged
        End Try
    End Sub

#Region "Methods - Work Smart"
    ''' <summary>
    ''' Fills the Work Smart fields in Edit mode. The head-office and home boxes both take the
    ''' client's phone number. The tab is then removed in every mode.
    ''' </summary>
    Private Sub LoadWorkSmart()
        If CurrentMode = Mode.Edit Then
            txtWSEmail.Text = _Contact.Email
            txtWSMobile.Text = _Contact.ContactMobile
            txtWSHeadOffice.Text = _Contact.Client.Phone
            txtWSHome.Text = _Contact.Client.Phone
            txtWSNotes.Text = _Contact.Note
            txtWSUMS.Text = _Contact.UMS
            lblWSExtension.Text = String.Empty
        End If
        TabControl1.TabPages.Remove(tbpWorkSmart)
    End Sub

    Private Sub UpdateWorkSmart()
        Select Case CurrentMode
            Case Mode.Edit
        End Select
    End Sub
#End Region

#Region "Methods - Personal Credentials"
    ''' <summary>
    ''' In Add mode the create button is disabled, so a credential can be created only while editing
    ''' an existing contact. In Edit mode a contact without a credential shows a grey dashed
    ''' placeholder and a disabled status box until one is created.
    ''' </summary>
    Friend Sub LoadPersonalCredentials()
        txtUsername.Text = String.Empty
        Select Case CurrentMode
            Case Mode.Add
                txtUsername.Text = String.Empty
                btnCredential.Enabled = False
            Case Mode.Edit
                If Not _Contact.MyCredential Is Nothing Then
                    txtUsername.Text = _Contact.MyCredential.username
                    btnCredential.Enabled = False
                    cboStatus.Enabled = True
                Else
                    txtUsername.Text = "----------------------------------------------------"
                    txtUsername.BackColor = Color.LightGray
                    btnCredential.Enabled = True
                    cboStatus.Enabled = False
                End If
        End Select
        LoadStatus()
    End Sub

    ''' <summary>
    ''' Index 0 is Inactive and index 1 is Active, matching the SelectedIndex = 1 test used when
    ''' saving. The box defaults to Active and shows Inactive only for an existing credential that
    ''' is not active.
    ''' </summary>
    Private Sub LoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("- Inactive - ")
        cboStatus.Items.Add("- Active - ")
        cboStatus.SelectedIndex = 1
        If CurrentMode = Mode.Edit AndAlso Not _Contact.MyCredential Is Nothing Then
            If _Contact.MyCredential.Active = False Then
                cboStatus.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub btnUpdateCredential_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            _Contact.MyCredential.Active = cboStatus.SelectedIndex = 1
            OTIISMessageBox.Show("Personal Credentials has been updated", "Update Credential Status", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to update Personal Credential data", "Update Personal Credential", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' An email address must be entered before a credential is created. The create button is
    ''' disabled only when the dialog returns OK. The username is refreshed whenever the contact now
    ''' has a credential, and the grey placeholder background is reset to white.
    ''' </summary>
    Private Sub btnCredential_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCredential.Click
        If txtEmail.Text.Trim.Length = 0 Then
            OTIISMessageBox.Show("Email must be entered prior to create personal credentails", "Email Not Found", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            Dim aForm As New frmPersonalCredential
            aForm.ShowAdd(_Contact)
            If aForm.DialogResult = Windows.Forms.DialogResult.OK Then
                btnCredential.Enabled = False
            End If
            If Not _Contact.MyCredential Is Nothing Then
                txtUsername.Text = _Contact.MyCredential.username
                cboStatus.Enabled = True
                txtUsername.BackColor = Color.White
            End If
        End If
    End Sub
#End Region

#Region "Methods - Hottdesk Package"
    ''' <summary>
    ''' Any index other than 0 or 1, such as -1 when nothing is selected, reaches no Return, so the
    ''' property yields the enum's default value 0, which is Active.
    ''' </summary>
    Private ReadOnly Property CurrentDataStatus() As DataStatus
        Get
            Select Case cboDataState.SelectedIndex
                Case 0
                    Return DataStatus.Active
                Case 1
                    Return DataStatus.AllocOnly
            End Select
        End Get
    End Property

    ''' <summary>
    ''' With V2 the page shows the credential username and selects the Active state, which fires
    ''' cboDataState_SelectedIndexChanged and loads the package grid. Without V2 the tab is removed.
    ''' </summary>
    Private Sub LoadHottdeskPackagePage()
        If CurrentSite.UseHottdeskV2 Then
            txtV2Username.Text = String.Empty
            If CurrentMode = Mode.Edit AndAlso Not _Contact.MyCredential Is Nothing Then
                txtV2Username.Text = _Contact.MyCredential.username
            End If
            cboDataState.SelectedIndex = 0
        Else
            TabControl1.TabPages.Remove(tbpHottdeskV2)
        End If
    End Sub

    ''' <summary>
    ''' The grid has one table style for each state: style 0 for active packages and style 1 for all
    ''' allocations. The chosen style's MappingName is set to the view's table name so that the grid
    ''' applies that style's columns.
    ''' </summary>
    Private Sub LoadHottdeskPackageView()
        Select Case CurrentDataStatus
            Case DataStatus.Active
                theHottdeskPackageView = _Contact.GetAllHottdeskClientPacakgeActive
                dgHottdeskPackage.TableStyles(0).MappingName = theHottdeskPackageView.Table.TableName
                dgHottdeskPackage.DataSource = theHottdeskPackageView
            Case DataStatus.AllocOnly
                theHottdeskPackageView = _Contact.GetAllHottdeskClientPacakge
                dgHottdeskPackage.TableStyles(1).MappingName = theHottdeskPackageView.Table.TableName
                dgHottdeskPackage.DataSource = theHottdeskPackageView
        End Select
    End Sub

    ''' <summary>
    ''' Terminating applies only to active packages, so the terminate button is enabled only while
    ''' index 0 is selected.
    ''' </summary>
    Private Sub cboDataState_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDataState.SelectedIndexChanged
        If cboDataState.SelectedIndex > -1 Then
            btnTerminate.Enabled = cboDataState.SelectedIndex = 0
            LoadHottdeskPackageView()
        End If
    End Sub

    ''' <summary>
    ''' The row in the current view is cast to the typed row for the selected state, so the state in
    ''' the combo box must match the view that is bound to the grid.
    ''' </summary>
    Private Sub btnSelectPackage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectPackage.Click
        If dgHottdeskPackage.CurrentRowIndex > -1 AndAlso cboDataState.SelectedIndex > -1 Then
            Select Case CurrentDataStatus
                Case DataStatus.Active
                    OpenClientPackageActive(New HottdeskClientPackageActive(CType(theHottdeskPackageView(dgHottdeskPackage.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblHottdeskClientPackageActiveRow)))
                Case DataStatus.AllocOnly
                    OpenClientPackage(New HottdeskClientPackage(CType(theHottdeskPackageView(dgHottdeskPackage.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblHottdeskClientPackageRow)))
            End Select
        End If
    End Sub

    Private Sub OpenClientPackageActive(ByVal ClientPackageActive As HottdeskClientPackageActive)
        With New frmHottdeskClientPackage
            .MdiParent = Me.MdiParent
            .ShowHottdeskClientPackageActive(ClientPackageActive)
        End With
    End Sub

    Private Sub OpenClientPackage(ByVal ClientPackage As HottdeskClientPackage)
        With New frmHottdeskClientPackage
            .MdiParent = Me.MdiParent
            .ShowHottdeskClientPackage(ClientPackage)
        End With
    End Sub

    ''' <summary>
    ''' The row is read as an active-package row, which is why the code requires index 0 (Active) to
    ''' be selected. A package that is current ends on today's server date; any other package is
    ''' terminated at its own end date.
    ''' </summary>
    Private Sub btnTerminate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminate.Click
        If cboDataState.SelectedIndex = 0 AndAlso dgHottdeskPackage.CurrentRowIndex > -1 AndAlso OTIISMessageBox.Show("This client may not be able to log in or use certain services in Hottdesk after the termination. " & Chr(13) & Chr(10) & "Are you sure you want to terminate the active package?", "Terminate Active Package", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            With New HottdeskClientPackageActive(CType(theHottdeskPackageView(dgHottdeskPackage.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblHottdeskClientPackageActiveRow))
                If .IsCurrent Then
                    .TerminatePackage(OTIISServerTime.Date)
                Else
                    .TerminatePackage(.EndDate)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Case Else covers AllocOnly, and it also covers a combo box with no selection, which
    ''' CurrentDataStatus reports as Active anyway.
    ''' </summary>
    Private Sub btnAddPackage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPackage.Click
        With New frmAddHottdeskClientPackage
            .MdiParent = Me.MdiParent
            Select Case CurrentDataStatus
                Case DataStatus.Active
                    .ShowAddActive(_Contact)
                Case Else
                    .ShowAddNonActive(_Contact)
            End Select
        End With
    End Sub
#End Region

#Region "Methods - Hottdesk Service"
    ''' <summary>
    ''' Same index mapping as CurrentDataStatus, with the same fallback to Active when nothing is
    ''' selected.
    ''' </summary>
    Private ReadOnly Property CurrentServiceDataStatus() As DataStatus
        Get
            Select Case cboServiceState.SelectedIndex
                Case 0
                    Return DataStatus.Active
                Case 1
                    Return DataStatus.AllocOnly
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Selecting index 0 fires cboServiceState_SelectedIndexChanged, which loads the active-service
    ''' view.
    ''' </summary>
    Private Sub LoadHottdeskServicePage()
        cboServiceState.SelectedIndex = 0
    End Sub
    Private theHottdeskServiceView As DataView
    ''' <summary>
    ''' Mirrors LoadHottdeskPackageView: style 0 for active services and style 1 for all services,
    ''' each mapped to the table name of its view.
    ''' </summary>
    Private Sub LoadHottdeskClientServiceView()
        Select Case CurrentServiceDataStatus
            Case DataStatus.Active
                theHottdeskServiceView = _Contact.GetAllHottdeskClientServiceActive()
                dgHottdeskService.TableStyles(0).MappingName = theHottdeskServiceView.Table.TableName
                dgHottdeskService.DataSource = theHottdeskServiceView
            Case DataStatus.AllocOnly
                theHottdeskServiceView = _Contact.GetAllHottdeskClientService()
                dgHottdeskService.TableStyles(1).MappingName = theHottdeskServiceView.Table.TableName
                dgHottdeskService.DataSource = theHottdeskServiceView
        End Select
    End Sub

    Private Sub cboServiceState_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboServiceState.SelectedIndexChanged
        If cboServiceState.SelectedIndex > -1 Then
            btnTerminate.Enabled = cboDataState.SelectedIndex = 0
            LoadHottdeskClientServiceView()
        End If
    End Sub

    Private Sub btnSelectService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectService.Click
        If dgHottdeskService.CurrentRowIndex > -1 AndAlso cboServiceState.SelectedIndex > -1 Then
            Select Case CurrentServiceDataStatus
                Case DataStatus.Active
                    OpenClientServiceActive(New HottdeskClientServiceActive(CType(theHottdeskServiceView(dgHottdeskService.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblHottdeskClientServiceActiveRow)))
                Case DataStatus.AllocOnly
                    ' Resolves to the OpenClientPackage overload that takes a
                    ' HottdeskClientService, which opens the service form and not the package
                    ' form.
                    OpenClientPackage(New HottdeskClientService(CType(theHottdeskServiceView(dgHottdeskService.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblHottdeskClientServiceRow)))
            End Select
        End If
    End Sub

    Private Sub OpenClientServiceActive(ByVal ClientServiceActive As HottdeskClientServiceActive)
        With New frmHottdeskClientService
            .MdiParent = Me.MdiParent
            .ShowHottdeskClientServiceActive(ClientServiceActive)
        End With
    End Sub

    ''' <summary>
    ''' Overloads the package version by parameter type; this one opens frmHottdeskClientService for
    ''' a non-active service.
    ''' </summary>
    Private Sub OpenClientPackage(ByVal ClientService As HottdeskClientService)
        With New frmHottdeskClientService
            .MdiParent = Me.MdiParent
            .ShowHottdeskClientService(ClientService)
        End With
    End Sub
#End Region

#Region "Methods - VCLS"
    ''' <summary>
    ''' A contact without a VCLS record gets an unchecked box and an empty message. The link text,
    ''' photo and security card box are set only when the record exists.
    ''' </summary>
    Private Sub LoadVCLSPage()
        If _Contact.MyVCLSContact Is Nothing Then
            chkVCLSActive.Checked = False
            rtxtMessage.Text = String.Empty
        Else
            linklblVCLS.Text = CurrentSite.Country.VCLSSiteURL
            chkVCLSActive.Checked = _Contact.MyVCLSContact.Active
            rtxtMessage.Text = _Contact.MyVCLSContact.Note
            pbMyPhoto.Image = _Contact.MyVCLSContact.VCLSContactImage
            txtSecurityCardNo.Text = String.Empty

        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a JPEG photo, limited to 102400 bytes (100 × 1024, the 100KB in the
    ''' message), so a 120000-byte file is rejected. The early Exit Sub calls still run the Finally
    ''' block, and they return before the dirty flag is set.
    ''' </summary>
    Private Sub btnVCLSLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVCLSLoad.Click
        Dim aFileDialog As New OpenFileDialog
        Dim DefaultFolder As New DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") + "\My Documents\My Pictures\")
        aFileDialog.InitialDirectory = DefaultFolder.FullName
        aFileDialog.Filter = "jpg files (*.jpg)|*.jpg"
        aFileDialog.FilterIndex = 1
        aFileDialog.RestoreDirectory = True

        If aFileDialog.ShowDialog = DialogResult.OK Then
            If aFileDialog.CheckFileExists Then
                Dim aFStream As FileStream = Nothing
                Try
                    aFStream = New FileStream(aFileDialog.FileName, IO.FileMode.Open, FileAccess.Read)
                    If aFStream.Length > 102400 Then
                        OTIISMessageBox.Show("Maximum size of the image file is 100KB", "Exceed max size", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                    ' The length-check stream is closed before the image is read from a copy in
                    ' memory, so the file is not kept open; the image it replaces is released.
                    If Not aFStream Is Nothing Then
                        aFStream.Close()
                        aFStream = Nothing
                    End If
                    ShowImageFile(pbMyPhoto, aFileDialog.FileName)
                Catch ex As Exception
                    OTIISMessageBox.Show(ex.Message, "Error in Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                Finally
                    If Not aFStream Is Nothing Then
                        aFStream.Close()
                    End If
                End Try
            Else
                OTIISMessageBox.Show("File was not found", "File Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
            ' Marks the photo as changed so that the next save through OK writes it to the VCLS
            ' record.
            isVCLSImageDirty = True
        End If
    End Sub

    Private Sub btnVCLSRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVCLSRemove.Click
        pbMyPhoto.Image = Nothing
        isVCLSImageDirty = True
    End Sub

    ''' <summary>
    ''' The picture box image is copied to the record only after a load or remove, so an untouched
    ''' photo is not written back.
    ''' </summary>
    Private Sub UpdateVCLSImage()
        If isVCLSImageDirty Then
            _Contact.MyVCLSContact.VCLSContactImage = pbMyPhoto.Image
        End If
    End Sub

    ''' <summary>
    ''' Does nothing for a contact without a VCLS record. Any failure while saving the image, active
    ''' flag or note is logged and reported, and the cursor is restored in every case.
    ''' </summary>
    Private Sub UpdateVCLSData()
        If _Contact.MyVCLSContact Is Nothing Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            UpdateVCLSImage()
            _Contact.MyVCLSContact.Active = chkVCLSActive.Checked
            _Contact.MyVCLSContact.Note = rtxtMessage.Text
        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to save image file", "Could not save image", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the country's VCLS site address with the system's default handler.
    ''' </summary>
    Private Sub linklblVCLS_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linklblVCLS.LinkClicked
        System.Diagnostics.Process.Start(CurrentSite.Country.VCLSSiteURL)
    End Sub
#End Region

    ''' <summary>
    ''' Takes effect at once on _Contact, before OK is pressed; only Yes applies it, and No or
    ''' Cancel leave the contact unchanged.
    ''' </summary>
    Private Sub btnPrimary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimary.Click
        If OTIISMessageBox.Show("Are you sure to set this contact as a primary contact?", "Primary Contact", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            _Contact.IsPrimaryContact = True
            txtPrimary.Text = "-YES-"
            btnPrimary.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Closes without copying the text boxes back. Changes already applied to _Contact by the
    ''' primary, credential, package or extension buttons remain.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' In Add mode the contact is attached to the client before its fields are copied, so the
    ''' fields are set on the object that is already in the client. Phone, mobile and email are
    ''' trimmed, but names and notes are stored as typed.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                ' Joined with +: if all three values are strings such as "AB", "S1" and "7", the
                ' ID becomes "ABS17".
                _Contact.HottdeskID = _Client.ClientCode + _Client.DefaultSite.HottdeskCode + _Contact.ContactNo
                _Client.AddContact(_Contact)
            End If
            _Contact.Firstname = txtFirstname.Text
            _Contact.Lastname = txtLastname.Text
            _Contact.AltFirstName = txtAltFirstname.Text
            _Contact.AltLastName = txtAltlastname.Text
            _Contact.ContactPhone = txtPhone.Text.Trim
            _Contact.ContactMobile = txtMobile.Text.Trim
            _Contact.Email = txtEmail.Text.Trim
            _Contact.Note = txtNote.Text
            _Contact.Title = txtTitle.Text
            _Contact.PositionTitle = txtPositionTitle.Text
            _Contact.IsIDChecked = chkIdentification.Checked
            ' Status index 1 means Active, so choosing Inactive deactivates an existing credential
            ' when OK is pressed.
            If Not _Contact.MyCredential Is Nothing Then
                _Contact.MyCredential.Active = cboStatus.SelectedIndex = 1
            End If
            ' VCLS data is saved only in Edit mode, because a new contact has no VCLS tab.
            If CurrentMode = Mode.Edit Then
                UpdateVCLSData()
            End If
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The first name is the only required field; a name of spaces alone fails, the reason is shown
    ''' in the status bar, and focus moves to that box.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtFirstname.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "First name cannot be blank"
            txtFirstname.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

    Private Sub tbpCredentials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbpCredentials.Click

    End Sub
End Class
