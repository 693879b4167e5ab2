' Drives the client maintenance form: opening it for a new client (blank or pre-filled from an
' enquiry) or for an existing one, filling its lookup combos, and serving the contact, lease,
' WorkSmart and virtual office tabs. Each Show method sets CurrentMode first, because the Load
' methods branch on it to choose between a default selection and the client's stored value. The
' grids are bound to views taken from the shared _Client object, and the row handlers wrap the
' DataRow behind the current grid row in a business object before opening a child form in the same
' MDI parent. The show-past checkboxes rebind their grid with the checkbox state as the filter.
Imports OTIISSystemLib.BusinessLayer
Imports Obretro.CoreBusinessLib
Imports OTIISSystemLib.Com
Imports OTIISSystemLib

Imports System.Data.OleDb

Imports System.Web.Mail
Imports OTIISSystemLib.Adapter

Partial Public Class frmClient
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index 0 of the country combo maps to no country, so index n maps to ISOCountryList item n-1.
    ''' For example, SelectedIndex 3 returns list item 2, and 0 or -1 returns Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedISOCountry() As OTIISSystemLib.ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then Return Nothing
            Return DirectCast(Globals.theSystem.ISOCountryList(cboISOCountry.SelectedIndex - 1), OTIISSystemLib.ISOCountry)
        End Get
    End Property

    ''' <summary>
    ''' Uses the same one-slot offset as the country combo, but against the state list of the
    ''' currently selected country, so its result depends on cboISOCountry being set first.
    ''' </summary>
    Private ReadOnly Property SelectedState() As OTIISSystemLib.State
        Get
            If cboState.SelectedIndex <= 0 Then Return Nothing
            Return DirectCast(SelectedISOCountry.GetStateList.Item(cboState.SelectedIndex - 1), OTIISSystemLib.State)
        End Get
    End Property

#Region "Show Methods"

    ''' <summary>
    ''' Opens the form for an empty new client. Fields are cleared first, then the lookups are
    ''' loaded, then the tabs that need a saved client are removed, and only then is the form shown.
    ''' </summary>
    Friend Sub ShowAdd()
        Me.CurrentMode = frmClient.Mode.Add

        Me.FormatDataGrid()

        LoadColorPanel()

        txtClientCode.Text = String.Empty
        txtClientCode.BorderStyle = BorderStyle.Fixed3D
        txtClientCode.ReadOnly = False
        txtCompanyName.Text = String.Empty
        txtContactPhone.Text = String.Empty
        txtContactFax.Text = String.Empty
        txtMobile.Text = String.Empty
        txtEmail.Text = String.Empty
        txtWebAddress.Text = String.Empty
        txtAddressLine1.Text = String.Empty
        txtAddressLine2.Text = String.Empty
        txtAddressLine3.Text = String.Empty
        txtAltAddressLine1.Text = String.Empty
        txtAltAddressLine2.Text = String.Empty
        txtAltAddressLine3.Text = String.Empty
        txtPostCode.Text = String.Empty
        txtRegisteredNumber.Text = String.Empty
        txtNote.Text = String.Empty
        txtAltCompanyName.Text = String.Empty
        txtFirstName.Text = String.Empty
        txtLastName.Text = String.Empty
        txtAltFirstName.Text = String.Empty
        txtAltLastname.Text = String.Empty
        txtTitle.Text = String.Empty
        txtFilePath.Text = String.Empty
        txtWithHoldingID.Text = String.Empty
        ' The withholding controls can be used only when the current site applies withholding tax.
        txtWithHoldingID.Enabled = Globals.CurrentSite.ApplyWithHoldingTax
        chkApplyWithHolding.Checked = False
        chkApplyWithHolding.Enabled = Globals.CurrentSite.ApplyWithHoldingTax
        txtTaxNumber.Text = String.Empty

        ' Contacts can only be attached to a client that already exists, so both contact buttons
        ' start disabled.
        btnAddContact.Enabled = False
        btnEditContact.Enabled = False

        chkExcludeInterest.Checked = False
        chkBadDebt.Checked = False
        chkBadDebt.Visible = False
        chkExcludeInterest.Enabled = False

        ' These loaders read CurrentMode, so they must run after it is set to Add above. In Add
        ' mode each one selects the first entry.
        LoadAffinityRate()
        LoadGuarantor()

        ' Removes every tab that lists records belonging to an existing client. ShowEdit keeps
        ' most of them.
        Me.TabControl1.TabPages.Remove(Me.tbpContact)
        Me.TabControl1.TabPages.Remove(Me.tbpLease)
        Me.TabControl1.TabPages.Remove(Me.tbpWorkSmart)
        Me.TabControl1.TabPages.Remove(Me.tbpVLAN)
        Me.TabControl1.TabPages.Remove(Me.tbpVirtual)
        Me.TabControl1.TabPages.Remove(Me.tbpRecurring)
        Me.TabControl1.TabPages.Remove(Me.tbpSubClient)
        Me.TabControl1.TabPages.Remove(Me.tbpPayment)
        Me.TabControl1.TabPages.Remove(Me.tbpImage)
        Me.TabControl1.TabPages.Remove(Me.tbpGuarantor)

        Me.btnViewProspect.Visible = False

        LoadLanguage()
        ' Selecting index 0 inside LoadClientType raises cboClientType_SelectedIndexChanged. In
        ' Add mode that can set chkExcludeInterest again after it was cleared above, depending on
        ' the first client type.
        LoadClientType()

        Me.StatusBarPanel1.Text = String.Empty
        Me.StatusBarPanel2.Text = "Add Client"
        Me.Show()

        ' Tab selection and focus come after Show, because focus can only move to a control on a
        ' visible form.
        Me.TabControl1.SelectedTab = Me.tbpClient
        Me.txtClientCode.Focus()

        ' Runs last so the workstation button reflects the client type chosen by LoadClientType.
        ' When _Client is Nothing, the button is hidden.
        LoadWorkstationAvailablity()
    End Sub

    ''' <summary>
    ''' Same sequence as the parameterless ShowAdd, except that the contact, address and note fields
    ''' are copied from the enquiry. The client code, registered number, file path and tax fields
    ''' still start empty.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Enquiry As EnquiryBook)
        Me.CurrentMode = frmClient.Mode.Add

        Me.FormatDataGrid()

        LoadColorPanel()

        txtClientCode.Text = String.Empty
        txtClientCode.BorderStyle = BorderStyle.Fixed3D
        txtClientCode.ReadOnly = False
        txtCompanyName.Text = Enquiry.CompanyName
        txtContactPhone.Text = Enquiry.Phone
        txtContactFax.Text = Enquiry.Fax
        txtMobile.Text = String.Empty
        txtEmail.Text = Enquiry.Email
        txtWebAddress.Text = Enquiry.WebAddress
        txtAddressLine1.Text = Enquiry.AddressLine1
        txtAddressLine2.Text = Enquiry.AddressLine2
        txtAddressLine3.Text = Enquiry.AddressLine3
        txtAltAddressLine1.Text = Enquiry.AltAddressLine1
        txtAltAddressLine2.Text = Enquiry.AltAddressLine2
        txtAltAddressLine3.Text = Enquiry.AltAddressLine3
        txtPostCode.Text = Enquiry.PostCode
        txtRegisteredNumber.Text = String.Empty
        txtNote.Text = Enquiry.Note
        txtAltCompanyName.Text = Enquiry.AltCompanyName
        txtFirstName.Text = Enquiry.FirstName
        txtLastName.Text = Enquiry.LastName
        txtAltFirstName.Text = Enquiry.AltFirstname
        txtAltLastname.Text = Enquiry.AltLastname
        txtMobile.Text = Enquiry.Mobile
        txtTitle.Text = Enquiry.Title
        txtFilePath.Text = String.Empty

        btnAddContact.Enabled = False
        btnEditContact.Enabled = False

        chkExcludeInterest.Checked = False
        txtWithHoldingID.Enabled = Globals.CurrentSite.ApplyWithHoldingTax
        txtWithHoldingID.Text = String.Empty
        chkApplyWithHolding.Checked = False
        chkApplyWithHolding.Enabled = Globals.CurrentSite.ApplyWithHoldingTax
        txtTaxNumber.Text = String.Empty

        chkBadDebt.Checked = False
        chkBadDebt.Visible = False
        chkExcludeInterest.Enabled = False

        LoadAffinityRate()
        LoadGuarantor()

        Me.TabControl1.TabPages.Remove(Me.tbpContact)
        Me.TabControl1.TabPages.Remove(Me.tbpWorkSmart)
        Me.TabControl1.TabPages.Remove(Me.tbpSubClient)
        Me.TabControl1.TabPages.Remove(Me.tbpLease)
        Me.TabControl1.TabPages.Remove(Me.tbpVirtual)
        Me.TabControl1.TabPages.Remove(Me.tbpVLAN)
        Me.TabControl1.TabPages.Remove(Me.tbpRecurring)
        Me.TabControl1.TabPages.Remove(Me.tbpPayment)
        Me.TabControl1.TabPages.Remove(Me.tbpGuarantor)
        Me.TabControl1.TabPages.Remove(Me.tbpImage)

        ' A logo is copied only when the enquiry has one. Any exception raised while assigning it
        ' is ignored, so the rest of the form still opens.
        If Not Enquiry.CompanyLogo Is Nothing Then
            Try
                Me.picLogo.Image = Enquiry.CompanyLogo
            Catch ex As Exception

            End Try
        End If
        Me.btnViewProspect.Visible = False

        LoadLanguage()
        LoadClientType()

        Me.StatusBarPanel1.Text = String.Empty
        Me.StatusBarPanel2.Text = "Add Client"
        Me.Show()

        Me.TabControl1.SelectedTab = Me.tbpClient
        Me.txtClientCode.Focus()

        LoadWorkstationAvailablity()
    End Sub

    ''' <summary>
    ''' Opens the form for an existing client. _Client is set before anything else because nearly
    ''' every loader below reads it.
    ''' </summary>
    Friend Sub ShowEdit(ByVal aClient As OTIISSystemLib.Client)
        Me.CurrentMode = frmClient.Mode.Edit
        _Client = aClient

        Me.Text = "O.T.I.I.S - Client Details (" & _Client.ClientID & ") -"

        Me.FormatDataGrid()

        LoadColorPanel()

        txtClientCode.Text = _Client.ClientCode
        ' The client code cannot be changed once the client exists.
        txtClientCode.ReadOnly = True
        txtCompanyName.Text = _Client.CompanyName

        txtContactPhone.Text = _Client.Phone
        txtContactFax.Text = _Client.Fax
        txtMobile.Text = _Client.ContactMobile
        txtEmail.Text = _Client.Email
        txtWebAddress.Text = _Client.WebAddress
        txtAddressLine1.Text = _Client.PrimaryAddress.AddressLine1
        txtAddressLine2.Text = _Client.PrimaryAddress.AddressLine2
        txtAddressLine3.Text = _Client.PrimaryAddress.AddressLine3
        txtAltAddressLine1.Text = _Client.PrimaryAddress.AltAddressLine1
        txtAltAddressLine2.Text = _Client.PrimaryAddress.AltAddressLine2
        txtAltAddressLine3.Text = _Client.PrimaryAddress.AltAddressLine3
        txtPostCode.Text = _Client.PrimaryAddress.PostCode
        txtRegisteredNumber.Text = _Client.RegisteredNumber
        txtNote.Text = _Client.ScratchPad
        txtAltCompanyName.Text = _Client.AltCompanyName

        chkExcludeInterest.Checked = _Client.ExcludeInterest

        ' Only the title is read here. The name fields are filled by LoadPrimaryAddress below.
        If Not _Client.GetPrimaryContact Is Nothing Then txtTitle.Text = _Client.GetPrimaryContact.Title Else txtTitle.Text = String.Empty
        txtFilePath.Text = String.Empty
        txtWithHoldingID.Text = _Client.WithHoldingID
        ' The text box is first enabled from the client's own flag. Setting chkApplyWithHolding
        ' next raises CheckedChanged when the value changes, which overrides Enabled to match the
        ' checkbox. A change in Enabled then reloads the text from _Client.
        txtWithHoldingID.Enabled = _Client.ApplyWithHoldingTax
        ' The checkbox is ticked whenever a withholding ID is stored. For example, an ID of length
        ' 0 leaves it unticked.
        chkApplyWithHolding.Checked = (_Client.WithHoldingID.Length > 0)
        chkApplyWithHolding.Enabled = Globals.CurrentSite.ApplyWithHoldingTax
        txtTaxNumber.Text = _Client.TaxNumber

        chkSuspend.Checked = _Client.Suspend
        chkBadDebt.Checked = _Client.IsBadDebt
        chkIsTaxExempted.Checked = _Client.IsTaxExempted

        ' In Edit mode each loader selects the entry that matches the client's stored value rather
        ' than the first entry.
        LoadAffinityRate()
        LoadPrimaryAddress()

        LoadLanguage()

        LoadClientType()

        LoadContact()

        LoadSubClient()

        LoadLeasePage()

        LoadVirtualPage()

        LoadVLANAllocation()

        LoadRecurringPage()

        LoadWorkSmart()

        ' WorkSmart, guarantor and image tabs stay hidden even for an existing client, although
        ' LoadWorkSmart still runs above.
        Me.TabControl1.TabPages.Remove(Me.tbpWorkSmart)
        Me.TabControl1.TabPages.Remove(Me.tbpGuarantor)
        Me.TabControl1.TabPages.Remove(Me.tbpImage)
        Me.btnViewProspect.Visible = False
        Me.sbpClient.Text = String.Empty
        Me.StatusBarPanel2.Text = "Edit Client"

        Me.Show()

        Me.TabControl1.SelectedTab = Me.tbpClient
        Me.txtFirstName.Focus()
        ' Attached only after the form is shown and the client tab is selected, so the tab
        ' selection made during setup does not run the handler.
        AddHandler TabControl1.SelectedIndexChanged, AddressOf TabControl1_SelectedIndexChanged

        LoadWorkstationAvailablity()

    End Sub

#End Region

#Region "Load Methods"

    Private Sub LoadBusinessType()

    End Sub

    ''' <summary>
    ''' Despite its name, fills the primary contact's name fields. It does this only when the client
    ''' has at least one contact; otherwise the four name boxes are blanked.
    ''' </summary>
    Private Sub LoadPrimaryAddress()
        If _Client.ContactCount > 0 Then
            txtFirstName.Text = _Client.GetPrimaryContact.Firstname
            txtLastName.Text = _Client.GetPrimaryContact.Lastname

            txtAltFirstName.Text = _Client.GetPrimaryContact.AltFirstName
            txtAltLastname.Text = _Client.GetPrimaryContact.AltLastName


        Else
            txtFirstName.Text = ""
            txtLastName.Text = ""

            txtAltFirstName.Text = ""
            txtAltLastname.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the language combo from the system list, in list order, so combo index equals list
    ''' position.
    ''' </summary>
    Private Sub LoadLanguage()
        Dim lLanguage As Language
        Dim index As Integer
        Dim languageIndex As Integer = -1

        cboLanguage.Items.Clear()

        For Each lLanguage In Globals.theSystem.Languages
            cboLanguage.Items.Add(lLanguage.LanguageName)
            ' Remembers the position of the client's default language. If no language matches,
            ' languageIndex stays -1.
            If CurrentMode = frmClient.Mode.Edit AndAlso _Client.DefaultLanguage.LanguageID = lLanguage.LanguageID Then
                languageIndex = index
            End If
            index += 1
        Next

        ' In Edit mode an unmatched language leaves SelectedIndex at -1, which shows no selection.
        ' In Add mode the first language is chosen when any exist.
        If CurrentMode = frmClient.Mode.Edit Then
            cboLanguage.SelectedIndex = languageIndex
        Else
            If cboLanguage.Items.Count > 0 Then
                cboLanguage.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' The combo is filled in GetClientType order by LoadClientType, so the combo index is passed
    ''' straight through with no offset. With nothing selected, it returns Nothing.
    ''' </summary>
    Private ReadOnly Property SelectClientType() As OTIISSystemLib.ClientType
        Get
            Dim lClientType As OTIISSystemLib.ClientType
            If (cboClientType.SelectedIndex > -1) Then
                lClientType = Globals.theSystem.GetClientType(cboClientType.SelectedIndex)
            Else
                lClientType = Nothing
            End If
            Return lClientType
        End Get
    End Property
    ''' <summary>
    ''' clientTypeIndex starts at 0, so in Edit mode a client type with no match in the list ends up
    ''' showing the first entry.
    ''' </summary>
    Private Sub LoadClientType()
        Dim index As Integer
        Dim clientTypeIndex As Integer

        cboClientType.Items.Clear()

        For index = 0 To Globals.theSystem.ClientTypeCount - 1
            Dim mClientType As ClientType
            mClientType = Globals.theSystem.GetClientType(index)
            cboClientType.Items.Add(mClientType.Description)

            ' Matching is by ID, not by object, so a ClientType fetched separately still finds its
            ' row.
            If CurrentMode = frmClient.Mode.Edit AndAlso _Client.ClientType.ID = mClientType.ID Then
                clientTypeIndex = index
            End If

        Next

        If CurrentMode = frmClient.Mode.Edit Then
            cboClientType.SelectedIndex = clientTypeIndex
        Else
            If cboClientType.Items.Count > 0 Then
                cboClientType.SelectedIndex = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reacts only in Add mode. When editing, the stored exclude-interest value loaded by ShowEdit
    ''' is kept.
    ''' </summary>
    Private Sub cboClientType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientType.SelectedIndexChanged
        If Me.CurrentMode = frmClient.Mode.Add AndAlso Not SelectClientType Is Nothing Then
            ' Any type other than Normal ticks exclude interest. For example, choosing a
            ' non-Normal type at index 2 sets Checked to True.
            chkExcludeInterest.Checked = SelectClientType.ID <> OTIISClientType.Normal
            LoadWorkstationAvailablity()
        End If
    End Sub

    ''' <summary>
    ''' Shows the workstation package button only when the site has packages enabled, a client
    ''' object exists and its type is Normal. In every other case the button is hidden.
    ''' </summary>
    Private Sub LoadWorkstationAvailablity()

        If Globals.CurrentSite.WorkstationPackagesEnabled AndAlso Not _Client Is Nothing AndAlso _Client.ClientType.ID = OTIISClientType.Normal Then
            _btnWsPackage.Visible = True
            ' A client that is already a workstation client sees the button disabled and
            ' relabelled with _WorkstationBtntext.
            If _Client.IsWorkstationClient Then
                _btnWsPackage.Enabled = False
                _btnWsPackage.Text = _WorkstationBtntext
            Else
                _btnWsPackage.Enabled = True
            End If
        Else
            _btnWsPackage.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Keeps the withholding ID box usable only while the checkbox is ticked.
    ''' </summary>
    Private Sub chkApplyWithHolding_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkApplyWithHolding.CheckedChanged
        txtWithHoldingID.Enabled = chkApplyWithHolding.Checked
    End Sub

    ''' <summary>
    ''' Keeps the label's enabled state in step with its text box.
    ''' </summary>
    Private Sub txtWithHoldingID_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWithHoldingID.EnabledChanged
        lblWithHoldingID.Enabled = txtWithHoldingID.Enabled
        ' Re-enabling the box restores the client's stored ID, so text typed before the box was
        ' disabled is replaced. With no client, the text is left alone.
        If txtWithHoldingID.Enabled AndAlso Not _Client Is Nothing Then
            txtWithHoldingID.Text = _Client.WithHoldingID
        End If
    End Sub

    ''' <summary>
    ''' Fills the rate combo with every affinity rate in system order, so combo index equals rate
    ''' index.
    ''' </summary>
    Private Sub LoadAffinityRate()
        Dim index As Integer
        Dim indexRate As Integer

        cboRate.Items.Clear()

        For index = 0 To Globals.theSystem.AffinityRateCount - 1

            cboRate.Items.Add(Globals.theSystem.GetAffinityRate(index))

            ' Compares the client's rate with each listed rate using the = operator on the values
            ' GetAffinityRate returns.
            If CurrentMode = frmClient.Mode.Edit AndAlso _
                _Client.AffinityRate = Globals.theSystem.GetAffinityRate(index) Then
                indexRate = index
            End If
        Next

        If CurrentMode = frmClient.Mode.Add Then
            If cboRate.Items.Count > 0 Then
                cboRate.SelectedIndex = 0
            End If
        Else
            ' A match at index 0 and no match both end at index 0. Only a match at a later index
            ' changes the selection.
            If indexRate > 0 Then
                cboRate.SelectedIndex = indexRate
            Else
                cboRate.SelectedIndex = 0
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Shared by all six grids. It highlights the whole row under the current cell, so the row used
    ''' by the buttons is visible.
    ''' </summary>
    Private Sub DataGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGContact.CurrentCellChanged, dgVirtual.CurrentCellChanged, dgLease.CurrentCellChanged, dgSubClient.CurrentCellChanged, dgRecurringAllocation.CurrentCellChanged, dgVLAN.CurrentCellChanged
        Dim datagrid As DataGrid = Nothing
        If TypeOf (sender) Is DataGrid Then
            datagrid = CType(sender, DataGrid)
        End If

        ' CurrentRowIndex is -1 when the grid has no current row, so there is nothing to select.
        If datagrid.CurrentRowIndex > -1 Then
            datagrid.Select(datagrid.CurrentRowIndex)
        End If

    End Sub

    ''' <summary>
    ''' Gives every text column in the lease, recurring, virtual and VLAN grids the current site's
    ''' culture, so their numbers and dates follow site settings. The contact and sub-client grids
    ''' keep their designer formatting.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim tablestyle As DataGridTableStyle
        Dim columnstyle As Object

        ' Only DataGridTextBoxColumn styles have FormatInfo; other column styles are skipped.
        For Each tablestyle In Me.dgLease.TableStyles
            For Each columnstyle In tablestyle.GridColumnStyles
                If TypeOf (columnstyle) Is DataGridTextBoxColumn Then
                    DirectCast(columnstyle, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next

        For Each tablestyle In Me.dgRecurringAllocation.TableStyles
            For Each columnstyle In tablestyle.GridColumnStyles
                If TypeOf (columnstyle) Is DataGridTextBoxColumn Then
                    DirectCast(columnstyle, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next

        For Each tablestyle In Me.dgVirtual.TableStyles
            For Each columnstyle In tablestyle.GridColumnStyles
                If TypeOf (columnstyle) Is DataGridTextBoxColumn Then
                    DirectCast(columnstyle, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next

        For Each tablestyle In Me.dgVLAN.TableStyles
            For Each columnstyle In tablestyle.GridColumnStyles
                If TypeOf (columnstyle) Is DataGridTextBoxColumn Then
                    DirectCast(columnstyle, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next

    End Sub

#Region "Contact"

    ''' <summary>
    ''' Binds the contact grid only for an existing client. Keeping the view in theView also wires
    ''' theView_ListChanged to it.
    ''' </summary>
    Private Sub LoadContact()
        If CurrentMode = frmClient.Mode.Edit Then
            theView = _Client.GetAllContacts
            Me.DGContact.DataSource = theView
        End If
    End Sub

    ''' <summary>
    ''' Opens the contact form in the same MDI parent for the current client. The second argument is
    ''' passed as False.
    ''' </summary>
    Private Sub btnAddContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddContact.Click
        Dim frmContact As New frmContact

        frmContact.MdiParent = Me.MdiParent
        frmContact.ShowAdd(_Client, False)
    End Sub

    ''' <summary>
    ''' Builds a Contact from the tblContactRow behind the selected grid row, then points _Client at
    ''' that contact's client before opening the edit form.
    ''' </summary>
    Private Sub btnEditContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditContact.Click
        Dim contact As OTIISSystemLib.Contact

        If Me.DGContact.CurrentRowIndex > -1 Then
            ' theView.Item(i).Row is the underlying DataRow, cast to the typed contact row that
            ' the Contact constructor accepts.
            contact = New OTIISSystemLib.Contact(DirectCast(theView.Item(DGContact.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblContactRow))
            _Client = contact.Client

            If Not contact Is Nothing Then
                Dim frmContact As New frmContact
                frmContact.MdiParent = Me.MdiParent
                frmContact.ShowEdit(contact)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs whenever the bound contact view changes, for example after a contact is edited in
    ''' frmContact, so the primary contact fields on this tab stay current.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged


        ' While the window is closing, the form's controls are not refreshed.
        If _ClosingWindow Then
            Exit Sub
        End If

        ' With no primary contact, the fields keep whatever they already show.
        If Not _Client.GetPrimaryContact Is Nothing Then
            txtFirstName.Text = _Client.GetPrimaryContact.Firstname
            txtLastName.Text = _Client.GetPrimaryContact.Lastname

            txtAltFirstName.Text = _Client.GetPrimaryContact.AltFirstName
            txtAltLastname.Text = _Client.GetPrimaryContact.AltLastName
            txtEmail.Text = _Client.GetPrimaryContact.Email
            txtMobile.Text = _Client.GetPrimaryContact.ContactMobile
            txtContactPhone.Text = _Client.GetPrimaryContact.ContactPhone
            txtTitle.Text = _Client.GetPrimaryContact.Title
        End If

    End Sub

    'Add primary contact to client if its first contact is added to client
    Private Sub AddPrimaryContactIfMissing()

        ' Creates a contact from the name, phone, mobile, email and title boxes only when the
        ' client has no primary contact yet. Names and phone numbers are trimmed; email and title
        ' are copied exactly as typed.
        Dim lContact As OTIISSystemLib.Contact = _Client.GetPrimaryContact

        If _Client.GetPrimaryContact Is Nothing Then
            lContact = _Client.GetNewContactObject
            lContact.Email = txtEmail.Text
            lContact.ContactMobile = txtMobile.Text.Trim
            lContact.ContactPhone = txtContactPhone.Text.Trim
            lContact.Firstname = txtFirstName.Text.Trim
            lContact.Lastname = txtLastName.Text.Trim
            lContact.AltFirstName = txtAltFirstName.Text.Trim
            lContact.AltLastName = txtAltLastname.Text.Trim
            lContact.Title = txtTitle.Text

            _Client.AddContact(lContact)
        End If
    End Sub

    ''' <summary>
    ''' Creates the primary address from the address boxes when the client has none; otherwise it
    ''' overwrites the existing address's fields in place. Only the post code is trimmed.
    ''' </summary>
    Private Sub UpdatePrimaryAddress()

        If _Client.PrimaryAddress Is Nothing Then
            _Client.AddPrimaryAddress(txtAddressLine1.Text, _
                                      txtAddressLine2.Text, _
                                      txtAddressLine3.Text, _
                                      txtAltAddressLine1.Text, _
                                      txtAltAddressLine2.Text, _
                                      txtAltAddressLine3.Text, _
                                      txtPostCode.Text.Trim.Trim)
        Else
            _Client.PrimaryAddress.AddressLine1 = txtAddressLine1.Text
            _Client.PrimaryAddress.AddressLine2 = txtAddressLine2.Text
            _Client.PrimaryAddress.AddressLine3 = txtAddressLine3.Text
            _Client.PrimaryAddress.PostCode = txtPostCode.Text.Trim
            _Client.PrimaryAddress.AltAddressLine1 = txtAltAddressLine1.Text
            _Client.PrimaryAddress.AltAddressLine2 = txtAltAddressLine2.Text
            _Client.PrimaryAddress.AltAddressLine3 = txtAltAddressLine3.Text
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a contact row behaves exactly like the Edit button.
    ''' </summary>
    Private Sub DGContact_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGContact.DoubleClick
        btnEditContact_Click(sender, e)
    End Sub


#End Region

#Region "Lease Allocation"

    ''' <summary>
    ''' Rebinds the lease grid. The show-past checkbox decides whether past leases are included in
    ''' the view.
    ''' </summary>
    Friend Sub LoadLeasePage()

        theLeaseView = _Client.GetAllLeases(chkShowPastLease.Checked)
        Me.dgLease.DataSource = theLeaseView

    End Sub

    ''' <summary>
    ''' Refuses to open the suite allocation form when the site offers no suite item.
    ''' </summary>
    Private Sub btnNewSuite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewSuite.Click
        Dim frmAllocateSuite As frmAllocateSuite

        If Globals.CurrentSite.GetAvailableItemByType(OTIISItemType.Suite) Is Nothing Then
            OTIISMessageBox.Show("Suite Rental is not available for this site, please contact your local support team for more details", _
                                 "Itme Not Available", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        frmAllocateSuite = New frmAllocateSuite
        frmAllocateSuite.MdiParent = Me.MdiParent
        frmAllocateSuite.ShowAvailableSuite(_Client)
    End Sub

    ''' <summary>
    ''' Also handles double-clicks on the lease grid. The lease is built from the tblLeaseRow behind
    ''' the selected row.
    ''' </summary>
    Private Sub btnViewLease_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewLease.Click, dgLease.DoubleClick
        Dim lFrmLease As frmLease
        Dim lLease As Lease

        If Me.dgLease.CurrentRowIndex > -1 Then
            lFrmLease = New frmLease
            lFrmLease.MdiParent = Me.MdiParent
            lLease = New Lease(DirectCast(theLeaseView.Item(dgLease.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblLeaseRow))
            lFrmLease.ShowLease(lLease)

        End If
    End Sub

    ''' <summary>
    ''' Deletes the lease behind the selected row after confirmation.
    ''' </summary>
    Private Sub btnSuiteDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSuiteDelete.Click
        Dim lLease As Lease
        If Me.dgLease.CurrentRowIndex > -1 Then

            ' Button2 (No) is the default, so pressing Enter does not delete.
            If OTIISMessageBox.Show("Are you sure to delete this suite allocation?", _
                "Remove Recurring Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                lLease = New Lease(DirectCast(theLeaseView.Item(dgLease.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblLeaseRow))
                lLease.Delete()
            End If
        End If
    End Sub

#End Region

#Region "WorkSmart"
    ''' <summary>
    ''' Requires a suite item on the site, just like btnNewSuite_Click.
    ''' </summary>
    Private Sub btnWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWizard.Click
        Dim lWizard As frmLeaseSetUpWizard

        If (Globals.CurrentSite.GetAvailableItemByType(OTIISSystemLib.OTIISItemType.Suite) Is Nothing) Then
            OTIISMessageBox.Show(OTIISSystemLib.OTIISItemType.Suite.ToString & " is not available for this site, please contact O.T.I.I.S Administrator for more details", _
                  "Item Not Available", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub

        End If

        ' The wizard is disposed as soon as ShowWizard returns.
        lWizard = New frmLeaseSetUpWizard
        lWizard.ShowWizard(_Client)
        lWizard.Dispose()

    End Sub

    ''' <summary>
    ''' Reloads the lease grid with the new filter, showing a wait cursor while it does so.
    ''' </summary>
    Private Sub chkShowPastLease_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowPastLease.CheckedChanged

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Detached during the reload, so a change to the checkbox during reloading cannot
            ' re-enter this handler.
            RemoveHandler chkShowPastLease.CheckedChanged, AddressOf chkShowPastLease_CheckedChanged

            LoadLeasePage()

        Finally
            ' Runs in Finally so the cursor and the handler are restored even if LoadLeasePage
            ' throws.
            Me.Cursor = Cursors.Default

            AddHandler chkShowPastLease.CheckedChanged, AddressOf chkShowPastLease_CheckedChanged

        End Try
    End Sub

    ''' <summary>
    ''' Acts only in Add mode: it clears the WorkSmart fields and seeds the night-mode combo.
    ''' </summary>
    Private Sub LoadWorkSmart()

        If CurrentMode = frmClient.Mode.Add Then

            Me.txtWSEmail.Text = ""
            Me.txtWSWebPage.Text = ""
            Me.txtPartition.Text = ""
            Me.txtNightSwitch.Text = ""
            Me.txtConNightSwitch.Text = ""
            ' Adds ON and OFF, in that order, so SelectedIndex 1 below selects OFF.
            Me.cboNightMode.Items.Add("ON")
            Me.cboNightMode.Items.Add("OFF")
            Me.cboNightMode.SelectedIndex = 1
            Me.txtConNightSwitch.Text = ""
            Me.txtWSMainAddr.Text = ""
            Me.txtWSBillingAddr.Text = ""
            Me.txtWSAltAddr.Text = ""
            Me.txtProfile.Text = ""
            Me.txtIntercept.Text = ""

        End If
    End Sub

    Private Sub UpdateWorkSmart()

    End Sub
#End Region

#Region "Virtual Office"

    ''' <summary>
    ''' Rebinds the virtual office grid. The show-past checkbox decides whether past allocations are
    ''' included.
    ''' </summary>
    Private Sub LoadVirtualPage()


        theVirtualView = _Client.GetAllVirtualOfficeAllocation(chkShowPastVOAlloc.Checked)
        Me.dgVirtual.DataSource = theVirtualView

    End Sub

    ''' <summary>
    ''' Runs the virtual office setup wizard for this client.
    ''' </summary>
    Private Sub btnVirtualWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVirtualWizard.Click
        Dim lWizard As frmVirtualSetUpWizard

        lWizard = New frmVirtualSetUpWizard
        lWizard.ShowWizard(_Client)
        ' Reloads the payment options after the wizard returns, before the wizard is disposed.
        LoadPaymentOption()
        lWizard.Dispose()

    End Sub

    ''' <summary>
    ''' Also handles double-clicks on the virtual office grid. The allocation is built from the row
    ''' behind the current grid row.
    ''' </summary>
    Private Sub btnVselect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVselect.Click, dgVirtual.DoubleClick
        Dim lVA As VirtualOfficeAllocation
        Dim lFrmVOA As frmVirtualOfficeAllocation

        If Me.dgVirtual.CurrentRowIndex > -1 Then
            lFrmVOA = New frmVirtualOfficeAllocation

            lVA = New VirtualOfficeAllocation(DirectCast(theVirtualView.Item(dgVirtual.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblVirtualOfficeAllocationRow))
            lFrmVOA.MdiParent = Me.MdiParent
            lFrmVOA.ShowVirtualOfficeAllocation(lVA)

        End If

    End Sub

    ''' <summary>
    ''' Deletes the virtual office allocation behind the selected row after confirmation, with No as
    ''' the default button.
    ''' </summary>
    Private Sub btnVDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVDelete.Click
        Dim lVA As VirtualOfficeAllocation

        If Me.dgVirtual.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure to delete this virtual office membership allocation?", _
                "Remove Recurring Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                lVA = New VirtualOfficeAllocation(DirectCast(theVirtualView.Item(dgVirtual.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblVirtualOfficeAllocationRow))
                lVA.Delete()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the virtual office list for this client only when the site has at least one virtual
    ''' office item available.
    ''' </summary>
    Private Sub btnVAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVAdd.Click
        Dim frmAllocateVO As frmAllocateVirtualOffice

        If Globals.CurrentSite.AvailableVirtualOfficeCount = 0 Then
            OTIISMessageBox.Show("No virtual office item is available for current site", _
                    "Item Not Available", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        frmAllocateVO = New frmAllocateVirtualOffice
        frmAllocateVO.MdiParent = Me.MdiParent
        frmAllocateVO.ShowVirtualOfficeList(_Client)

    End Sub


    ''' <summary>
    ''' Same detach, reload and reattach pattern as chkShowPastLease_CheckedChanged, applied to the
    ''' virtual office grid.
    ''' </summary>
    Private Sub chkShowPastVOAlloc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowPastVOAlloc.CheckedChanged

        Try
            RemoveHandler chkShowPastVOAlloc.CheckedChanged, AddressOf chkShowPastVOAlloc_CheckedChanged

            Me.Cursor = Cursors.WaitCursor
            LoadVirtualPage()
        Finally
            Me.Cursor = Cursors.Default

            AddHandler chkShowPastVOAlloc.CheckedChanged, AddressOf chkShowPastVOAlloc_CheckedChanged

        End Try

    End Sub

#End Region

End Class
