' Drives the later pages of a new-client wizard and builds the client when the user confirms. The
' Next and Back buttons move through the page list by each page's Tag number. Pages are appended
' to the tab control in the order they are visited, so Back only has to remove the last one. Each
' page's Load routine sets up its controls from the current site's settings, and validation
' handlers check input before focus can leave a box. When Create Client is pressed, FiniliseWizard
' adds the client to the site before it attaches contact, address, extensions, leases or virtual
' offices and allocations, because all of these are hung on that client object.
Option Explicit On 

Partial Public Class frmClientSetUpWizard
    Inherits System.Windows.Forms.Form

    Private Sub LoadSmartOfficePage()
        ' The lookup only decides whether the site offers Smart Office at all. The item is cleared
        ' again below, so the item actually allocated comes from the search dialog or from a typed
        ' code.
        _SmartOfficeItem = CurrentSite.GetAvailableItemByType(OTIISItemType.SmartServeOfficeSolution)
        txtVLAN.Text = ""
        dtpSmartOfficeStart.Value = dtpStart.Value
        dtpSmartOfficeEnd.Value = dtpEnd.Value
        chkCurrent.Checked = False
        pSmartOffice.Visible = False
        If Not (_SmartOfficeItem Is Nothing) Then
            _SmartOfficeAllocList = New ArrayList
            txtItem.Text = ""
            txtItemName.Text = ""
            txtItemName.BackColor = Color.White
            txtListPrice.Text = ""
            txtPrice.Text = ""
            chkCurrent.Enabled = True
            chkCurrent.Visible = True
            txtQty.Text = 1
            ' Checking this box also runs chkCurrent_CheckedChanged, which disables the end date
            ' picker.
            chkCurrent.Checked = True
            lblSmartOffice.Text = "* Enter Smart Office Allocation if applicable, otherwise simply click next"
            _SmartOfficeItem = Nothing
        Else
            txtItem.Text = ""
            txtItem.ReadOnly = True
            txtItem.Enabled = False
            txtItemName.Text = ""
            txtItemName.ReadOnly = True
            txtItemName.Enabled = False
            txtListPrice.Text = ""
            txtListPrice.ReadOnly = True
            txtListPrice.Enabled = False
            txtPrice.Text = ""
            txtPrice.ReadOnly = True
            txtPrice.Enabled = False
            btnSearchItem.Enabled = False
            btnSearchVLAN.Enabled = False
            txtQty.Text = ""
            txtQty.Enabled = False
            dtpSmartOfficeStart.Enabled = False
            dtpSmartOfficeEnd.Enabled = False
            chkCurrent.Enabled = False
            txtVLAN.Enabled = False
            pSmartOffice.Visible = False

            lblSmartOffice.Text = OTIISItemType.SmartServeOfficeSolution.ToString + " is not available in the current site, click next to continue."

        End If
    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        ' While chkCurrent is ticked, the Smart Office end date cannot be edited.
        dtpSmartOfficeEnd.Enabled = Not chkCurrent.Checked
    End Sub

    Private Sub txtVLAN_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVLAN.Validating
        ' An empty VLAN is allowed, because the allocation is optional. It hides the Smart Office
        ' panel and lets focus leave the box.
        If txtVLAN.Text.Trim.Length = 0 Then
            pSmartOffice.Visible = False
            lblNoOfSmartOffice.Visible = False
            lblNoOfVPN.Visible = False
            Return
        End If

        If CurrentSite.GetVLAN(txtVLAN.Text.Trim) Is Nothing Then
            ' Focus cannot leave the box while it holds a VLAN code that the site does not know.
            e.Cancel = True       '   1) (Have to) prevent user leaving the control or set to another control inside this form
            txtVLAN.SelectAll()   '   2) (Optional) point out current invalid data 
            Return
        Else
            ' A VLAN that is already in use also blocks leaving the box, and the message names the
            ' client that holds it.
            If CurrentSite.GetVLAN(txtVLAN.Text.Trim).IsInUse Then
                OTIISMessageBox.Show("VLAN " + txtVLAN.Text + " is being used by " + CurrentSite.GetVLAN(txtVLAN.Text.Trim).GetActiveVLAN.ClientID, "VLAN in Use", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                e.Cancel = True
                txtVLAN.SelectAll()
                Return
            End If
        End If

    End Sub

    Private Sub txtVLAN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVLAN.TextChanged
        ' Only a three-character code is looked up. Any other length hides the panel, so partial
        ' typing does not cause lookups or messages.
        If txtVLAN.Text.Trim.Length <> 3 Then
            pSmartOffice.Visible = False
            lblNoOfSmartOffice.Visible = False
            lblNoOfVPN.Visible = False
            Return
        End If
        If CurrentSite.GetVLAN(txtVLAN.Text.Trim) Is Nothing Then
            pSmartOffice.Visible = False
            lblNoOfSmartOffice.Visible = False
            lblNoOfVPN.Visible = False
            Return
        Else
            If CurrentSite.GetVLAN(txtVLAN.Text.Trim).IsInUse Then
                OTIISMessageBox.Show("VLAN " + txtVLAN.Text + " is being used by " + CurrentSite.GetVLAN(txtVLAN.Text.Trim).GetActiveVLAN.ClientID, "VLAN in Use", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                pSmartOffice.Visible = False
                lblNoOfSmartOffice.Visible = False
                lblNoOfVPN.Visible = False
                Return
            End If
        End If

        ' The panel and its count labels appear only for a three-character VLAN that exists in the
        ' site and is not in use.
        pSmartOffice.Visible = True
        lblNoOfSmartOffice.Visible = True
        lblNoOfVPN.Visible = True

    End Sub

    Private Sub btnSearchVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchVLAN.Click
        Dim frm As New frmSelectAvailableVLAN
        frm.ShowVLAN()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Setting the text raises TextChanged, which checks the VLAN and shows the panel if
            ' the VLAN is free.
            txtVLAN.Text = frm.VLAN.VLAN
        End If
        frm.Dispose()
        ' Focus goes back to the VLAN box so that Validating still runs on the chosen value when
        ' the user moves on.
        txtVLAN.Focus()
    End Sub

    Private Sub txtVLAN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVLAN.KeyDown
        ' Alt+Z and F5 are keyboard shortcuts that open the same VLAN search as the button.
        If e.Alt = True And e.KeyCode = Keys.Z Then
            btnSearchVLAN_Click(sender, e)
            Exit Sub
        End If

        If e.KeyCode = Keys.F5 Then
            btnSearchVLAN_Click(sender, e)
            Exit Sub
        End If
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim frm As New frmSearchItem
        frm.ShowAllSmartOfficeItems()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            _SmartOfficeItem = frm.SelectedItem
            If Not _SmartOfficeItem Is Nothing Then
                txtItem.Text = _SmartOfficeItem.ItemCode
                txtItemName.Text = _SmartOfficeItem.ItemName
                ' The list price and the agreed price both start at the item's current price. The
                ' user can then change only the agreed price.
                txtListPrice.Text = _SmartOfficeItem.CurrentPrice()
                txtPrice.Text = _SmartOfficeItem.CurrentPrice()
            Else
                txtItem.Text = ""
                txtItemName.Text = ""
                txtListPrice.Text = ""
                txtPrice.Text = ""
            End If
        End If
        frm.Dispose()
        txtItem.Focus()
    End Sub


    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating

        If txtItem.Text.Trim.Length = 0 Then
            ' Clearing the box drops the held item. Validation never cancels here, so an unknown
            ' code simply leaves the price boxes as they were.
            _SmartOfficeItem = Nothing
        Else
            ' An item already held, for example from the search, is kept while the box still
            ' shows its code. Otherwise the typed code is looked up.
            If _SmartOfficeItem Is Nothing OrElse _SmartOfficeItem.ItemCode <> txtItem.Text.Trim Then
                _SmartOfficeItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
            End If
            If Not (_SmartOfficeItem Is Nothing) Then
                txtPrice.Text = _SmartOfficeItem.CurrentPrice
                txtListPrice.Text = _SmartOfficeItem.CurrentPrice
            End If
        End If


    End Sub

    Private ReadOnly Property MyHottdeskPackage() As HottdeskPackage
        Get
            ' The site's default package is fetched on first use and then cached in
            ' _DeafaultPackage. If the site returns Nothing, it is asked again on each later read.
            If _DeafaultPackage Is Nothing Then
                _DeafaultPackage = CurrentSite.GetDefaultHottdeskPackage
            End If
            Return _DeafaultPackage
        End Get
    End Property


    Private ReadOnly Property MyHottdeskDefaultPackagePrice() As Decimal
        Get

            ' A site not using Hottdesk V2 prices from its dedicated-desk item, while a V2 site
            ' prices from the default package's item. Returning Nothing from a Decimal property
            ' yields 0, so any missing item gives a price of 0.
            If CurrentSite.UseHottdeskV2 = False Then
                If CurrentSite.GetAvailableItemByType(OTIISItemType.DedicatedDeskItem) Is Nothing Then
                    Return Nothing
                Else
                    Return CurrentSite.GetAvailableItemByType(OTIISItemType.DedicatedDeskItem).CurrentPrice
                End If

            Else

                If MyHottdeskPackage Is Nothing Then
                    Return Nothing
                Else
                    Dim item As AvailableItem = CurrentSite.GetAvailableItem(MyHottdeskPackage.ItemID)
                    If item Is Nothing Then
                        Return Nothing
                    Else
                        Return item.CurrentPrice
                    End If
                End If

            End If

        End Get
    End Property

    Private Sub LoadHottdeskPage()

        chkHDAcceptMarkup.Checked = True
        txtHottdeskListPrice.Text = 0
        txtHottdeskPrice.Text = 0

        ' A site with no default package cannot offer Hottdesk, so the group is hidden and Skip is
        ' pre-ticked.
        If MyHottdeskPackage Is Nothing Then
            gbHottdesk.Visible = False
            chkSkipHottdesk.Checked = True
            chkSkipHottdesk.Enabled = True
        End If

        lblCurrency.Text = CurrentSite.Country.Currency.CurrencyCode

        ' This runs after the text boxes are zeroed, so it overwrites both prices with the default
        ' package price.
        LoadDefaultHottdeskPrice()

    End Sub

    Private Sub LoadDefaultHottdeskPrice()
        txtHottdeskPrice.Text = MyHottdeskDefaultPackagePrice
        txtHottdeskListPrice.Text = MyHottdeskDefaultPackagePrice
        ' Virtual clients on a non-V2 site keep the list price but get an agreed price of 0. For
        ' example, a list price of 300 becomes an agreed price of 0.
        If SelectedClientType.ID = OTIISClientType.Virtual And CurrentSite.UseHottdeskV2 = False Then
            txtHottdeskPrice.Text = 0
        End If

        If CurrentSite.UseHottdeskV2 = False Then
            chkApplyVODeal.Visible = False
            chkApplyVODeal.Checked = False
        Else
            ' On V2 sites the virtual-office deal is forced off and locked for Smart Office
            ' clients, and switched on for Virtual clients. Other client types keep whatever state
            ' the box already has.
            Select Case SelectedClientType.ID
                Case OTIISClientType.SmartOffice
                    chkApplyVODeal.Checked = False
                    chkApplyVODeal.Enabled = False
                Case OTIISClientType.Virtual
                    chkApplyVODeal.Enabled = True
                    chkApplyVODeal.Checked = True
            End Select
        End If
    End Sub

    Private Sub LoadWithHoldingTax()
        txtWithHoldingID.Text = String.Empty
        ' The checkbox can only be used when the site applies withholding tax. The ID box follows
        ' the checkbox's current checked state.
        chkApplyWithHolding.Enabled = CurrentSite.ApplyWithHoldingTax
        txtWithHoldingID.ReadOnly = chkApplyWithHolding.Checked
        txtWithHoldingID.Enabled = chkApplyWithHolding.Checked
        lblWithHoldingID.Enabled = CurrentSite.ApplyWithHoldingTax
        If CurrentSite.ApplyWithHoldingTax Then
            lblWithHoldingTax.Text = "Set up Withholding Tax ID if applicable to the new client or click next"
            pWithHoldingTax.Visible = True
        Else
            lblWithHoldingTax.Text = "The current site does not require this section, simply click next"
            pWithHoldingTax.Visible = False
        End If
    End Sub

    Private Sub chkApplyWithHolding_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkApplyWithHolding.CheckedChanged
        lblWithHoldingTax.Text = "Set up Withholding Tax ID if applicable to the new client or click next"
        ' The ID box and its label are enabled only while the checkbox is ticked.
        txtWithHoldingID.Enabled = chkApplyWithHolding.Checked
        lblWithHoldingID.Enabled = chkApplyWithHolding.Checked
    End Sub

    Private Sub btnCreateClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateClient.Click
        ' The client is created first. The end page then changes from the Create prompt to the
        ' closing text.
        FiniliseWizard()
        lblCreateClient.Visible = False
        lblEnd1.Visible = True
        lblEnd2.Visible = True
        lblEnd3.Visible = True
        btnCreateClient.Visible = False

        ' Next now reads Finish and closes the dialog. Cancel and Back are disabled so the user
        ' cannot walk back past a client that already exists.
        btnNext.Enabled = True
        btnCancel.Enabled = False
        btnBackTo.Enabled = False
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If Not TabControl1.SelectedTab Is tbpEnd Then
            ' The page is left only when its validation passes. Otherwise nothing moves and the
            ' user stays on the same page.
            If ValidatePage(_CurrentPage) Then
                ' From the term page, a skipped lease or a Hottdesk client jumps four Tags ahead,
                ' passing over the three pages in between. For example, Tag 5 goes to Tag 9.
                If (chkSkipLease.Checked = True Or SelectedClientType.ID = OTIISClientType.Hottdesk) And _CurrentPage Is tbpTerm Then
                    _CurrentPage = GetTabPage(TabControl1.SelectedTab.Tag + 4)
                ElseIf _CurrentPage Is tbpImage Then
                    ' After the image page, the withholding-tax page, which is the next Tag, is
                    ' shown only when the site applies the tax. Otherwise the wizard goes two Tags
                    ' ahead.
                    If CurrentSite.ApplyWithHoldingTax Then
                        _CurrentPage = GetTabPage(_CurrentPage.Tag + 1)
                    Else
                        _CurrentPage = GetTabPage(_CurrentPage.Tag + 2)
                    End If
                ElseIf (SelectedClientType.ID = OTIISClientType.Virtual) And _CurrentPage Is tbpSuite Then
                    _CurrentPage = GetTabPage(TabControl1.SelectedTab.Tag + 2)
                Else
                    _CurrentPage = GetTabPage(_CurrentPage.Tag + 1)
                End If
                ' Pages are appended in the order they are visited, and Back relies on this order.
                TabControl1.TabPages.Add(_CurrentPage)
                TabControl1.SelectedTab = _CurrentPage
                btnBackTo.Enabled = True
                btnNext.Text = "Next>"
                btnNext.Enabled = True

                ' On reaching the end page, Next is disabled until Create Client has run.
                If TabControl1.SelectedTab Is tbpEnd Then
                    lblCreateClient.Visible = True
                    lblEnd1.Visible = False
                    lblEnd2.Visible = False
                    lblEnd3.Visible = False
                    btnNext.Enabled = False
                    btnNext.Text = "Finish"
                Else
                    btnNext.Enabled = True
                End If
            End If
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK ' ends the dialog without validating every box again, as Mono's Close does (the new client's own extension counts as taken)
        End If

    End Sub

    Private Sub btnBackTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackTo.Click
        ' Removing the current page leaves the previously visited page last in the collection, so
        ' that page becomes the current one.
        TabControl1.TabPages.Remove(_CurrentPage)
        Dim n As Integer = TabControl1.TabPages.Count - 1
        If n >= 0 Then
            _CurrentPage = TabControl1.TabPages.Item(n)
            TabControl1.SelectedTab = _CurrentPage
            btnNext.Enabled = True
        End If
        ' If no pages are left, the wizard restarts on the first page in the list, and Back is
        ' disabled there.
        If TabControl1.TabPages.Count = 0 Then
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add(MyPageLists(0))
            TabControl1.SelectedTab = MyPageLists(0)
            _CurrentPage = MyPageLists(0)
            btnBackTo.Enabled = False
        Else
            btnBackTo.Enabled = True
        End If
        btnNext.Text = "Next>"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Function GetTabPage(ByVal TagNo As Integer) As TabPage
        ' The Tag is checked against the page list before indexing, and Nothing is returned
        ' outside that range.
        If TagNo < 0 Or TagNo > MyPageLists.Count Then Return Nothing
        Return MyPageLists(TagNo)
    End Function

    Private Sub TabControl1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseDown
        ShowWarningMessage("Please use navigate buttons")
        ' Any click on the tab headers puts the selection back on the current page. This way the
        ' Next and Back rules, including page validation, cannot be bypassed.
        TabControl1.SelectedTab = _CurrentPage
    End Sub

    Private Sub FiniliseWizard()

        'build up client object
        _Client = CurrentSite.GetNewClientObject(txtCode.Text.ToUpper)

        _Client.RegisteredNumber = txtRegisteredNumber.Text
        _Client.CompanyName = txtCompanyName.Text
        If txtAltCompanyName.Text.Trim.Length = 0 Then
            ' With no alternative name entered, the alternative company name repeats the main
            ' company name.
            _Client.AltCompanyName = txtCompanyName.Text
        Else
            _Client.AltCompanyName = txtAltCompanyName.Text
        End If

        _Client.Phone = txtPhone.Text.Trim
        _Client.Fax = txtFax.Text.Trim
        _Client.ContactMobile = txtMobile.Text.Trim
        _Client.Email = txtEmail.Text
        _Client.WebAddress = txtWebAddress.Text
        ' The withholding ID is assigned only when one is entered. Otherwise the new client
        ' object's value is left as it is.
        If txtWithHoldingID.Text.Trim.Length > 0 Then
            _Client.WithHoldingID = txtWithHoldingID.Text.Trim
        End If

        _Client.ScratchPad = String.Empty
        _Client.ExcludeInterest = False
        _Client.LoyaltyCredit = 0
        _Client.Suspend = False

        ' Language and client type are taken by combo position. The combos therefore have to list
        ' entries in the same order as theSystem's lists.
        _Client.DefaultLanguage = theSystem.Languages(cboLanguage.SelectedIndex)
        _Client.ClientType = theSystem.GetClientType(cboClientType.SelectedIndex)

        ' The client is added to the site before any contact, address, extension or allocation is
        ' attached to it.
        CurrentSite.AddClient(_Client)

        UpdatePaymentOption()

        UpdatePrimaryContactAndItsCredential()

        UpdatePrimaryAddress()

        ' Free-trial mode gets a free-trial extension and normal mode a regular one. Any other
        ' mode gets neither.
        If CurrentMode = Mode.FreeTrial Then
            UpdateFreeTrialExtension()

        ElseIf CurrentMode = Mode.Normal Then
            UpdateExtension()
        End If
        ' Smart Office clients get suite leases and the Smart Office allocation. Every other
        ' client type gets virtual offices.
        If SelectedClientType.ID = OTIISClientType.SmartOffice Then
            CreateAllSuiteAllocation()
            UpdateSmartOffice()

        Else
            CreateAllVirtualOffice()
        End If

        UpdateCredential()

        If CurrentMode = Mode.FreeTrial Then
            SelectedProspect.ClientID = _Client.ClientID
        End If

        ' Package counts are reprocessed only after all allocations for the new client exist.
        CurrentSite.ProcessVirtualOfficePackageCount()

        ' A failure saving the logo is only logged. The client stays created without a logo.
        Try
            If Not picLogo.Image Is Nothing Then
                _Client.CompanyLogo = picLogo.Image
            End If
        Catch ex As System.Runtime.InteropServices.ExternalException
            LogErr(ex.ToString)
            'unable to save the binary of logo to client.
        End Try
        ' Any selected prospect is linked to the new client, not only in free-trial mode.
        If Not SelectedProspect Is Nothing Then
            SelectedProspect.ClientID = _Client.ClientID
        End If
    End Sub


    Private Sub UpdateCredential()

        If chkSkipCredential.Checked = False Then
            If CurrentMode = Mode.Normal Then
                ' A Hottdesk allocation is created only in normal mode, and only when neither the
                ' credential step nor the Hottdesk step was skipped.
                If chkSkipHottdesk.Checked = False Then CreateAllHottdeskAllocation()
            End If
        End If

    End Sub


    Private Sub UpdatePrimaryContactAndItsCredential()
        'Contact is a special class to Client
        '1. A primary contact will be set up after a client is created, within this cotnact you can set up username and password
        '2. If no contact is set up, system will create a Primary Contact anyway. In this case, you can only set up username for the Primary Contact. 

        Dim _PrimaryContact As OTIISSystemLib.Contact

        _PrimaryContact = _Client.GetPrimaryContact()
        ' A new contact gets the same fields as an existing primary contact would and is then
        ' added to the client. An existing contact is updated in place.
        If _Client.GetPrimaryContact Is Nothing Then
            _PrimaryContact = _Client.GetNewContactObject()
            _PrimaryContact.Email = txtEmail.Text
            _PrimaryContact.ContactMobile = txtMobile.Text.Trim
            _PrimaryContact.ContactPhone = txtPhone.Text.Trim
            _PrimaryContact.Firstname = txtFirstname.Text.Trim
            _PrimaryContact.Lastname = txtLastname.Text.Trim
            _PrimaryContact.AltFirstName = txtAltFirstname.Text.Trim
            _PrimaryContact.AltLastName = txtAltLastname.Text.Trim
            _PrimaryContact.Title = txtTitle.Text
            _PrimaryContact.PositionTitle = txtTitlePosition.Text
            _Client.AddContact(_PrimaryContact)
        Else
            _PrimaryContact.Email = txtEmail.Text
            _PrimaryContact.ContactMobile = txtMobile.Text.Trim
            _PrimaryContact.ContactPhone = txtPhone.Text.Trim
            _PrimaryContact.Firstname = txtFirstname.Text.Trim
            _PrimaryContact.Lastname = txtLastname.Text.Trim
            _PrimaryContact.AltFirstName = txtAltFirstname.Text.Trim
            _PrimaryContact.AltLastName = txtAltLastname.Text.Trim
            _PrimaryContact.Title = txtTitle.Text
            _PrimaryContact.PositionTitle = txtTitlePosition.Text
        End If

        'Create a Credential for Contact
        'credential can be used in FO
        OTIISSystemLib.Contact.AssociateUserNameWithContact(_Client.ClientID, _PrimaryContact.ContactNo, txtCredentialUsername.Text, _PrimaryContact.Email)
    End Sub

    Private Sub UpdatePrimaryAddress()
        ' A client without a primary address gets a new one built from the form. Otherwise the
        ' existing address's fields are overwritten.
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

    Private Sub CreateAllSuiteAllocation()
        'For suite, each client should be tied up with a suite with the two actions: Leasing and RentBilling
        '1. Leasing is for future bills
        '2. RentBilling is for one single Rental bill( Rental as Deposit)

        If chkSkipLease.Checked = True Then Exit Sub

        ' Each period's rent is the deal percentage of Rent. For example, Rent 1000 with Deal1 80
        ' gives 800.
        Select Case MyDealType
            Case DealType.OnePeriod
                ' A start on the 1st opens the lease directly. Any other start day gets a
                ' first-month lease, followed by a lease starting one month later.
                If StartDate.Day = 1 Then
                    _Client.CreateNewlease(_Suite, StartDate, Rent * Deal1 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                Else
                    _Client.CreateFirstMonthLease(_Suite, StartDate, Rent * Deal1 / 100, SuitePrice, RenewDate)
                    _Client.CreateNewlease(_Suite, StartDate.AddMonths(1), Rent * Deal1 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                End If
            Case DealType.TwoPeriod
                ' Period 1 covers FIRST months. For example, a start of 1 Jan with FIRST 3 gives a
                ' Deal1 lease from 1 Jan to 31 Mar, then a Deal2 lease from 1 Apr with no end
                ' date.
                Dim Period1 As Date = StartDate.AddMonths(FIRST)
                If StartDate.Day = 1 Then
                    _Client.CreateNewlease(_Suite, StartDate, StartDate.AddMonths(FIRST).AddDays(-1), Rent * Deal1 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                    _Client.CreateNewlease(_Suite, Period1, Rent * Deal2 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                Else
                    _Client.CreateFirstMonthLease(_Suite, StartDate, Rent * Deal1 / 100, SuitePrice, RenewDate)
                    ' When FIRST is 1, the first-month lease alone covers period 1, so no second
                    ' Deal1 lease is made.
                    If FIRST > 1 Then
                        _Client.CreateNewlease(_Suite, StartDate.AddMonths(1), Period1.AddDays(-1), Rent * Deal1 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                    End If
                    _Client.CreateNewlease(_Suite, Period1, Rent * Deal2 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                End If

            Case DealType.ThreePeriod
                Dim Period1 As Date = StartDate.AddMonths(FIRST)
                ' The second period runs SECOND months from Period1. The third-period lease, at
                ' Deal3, has no end date.
                Dim Period2 As Date = Period1.AddMonths(SECOND)
                If StartDate.Day = 1 Then
                    _Client.CreateNewlease(_Suite, StartDate, StartDate.AddMonths(FIRST).AddDays(-1), Rent * Deal1 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                    _Client.CreateNewlease(_Suite, Period1, Period1.AddMonths(SECOND).AddDays(-1), Rent * Deal2 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                    _Client.CreateNewlease(_Suite, Period2, Rent * Deal3 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                Else
                    _Client.CreateFirstMonthLease(_Suite, StartDate, Rent * Deal1 / 100, SuitePrice, RenewDate)
                    If FIRST > 1 Then
                        _Client.CreateNewlease(_Suite, StartDate.AddMonths(1), StartDate.AddMonths(FIRST).AddDays(-1), Rent * Deal1 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                    End If
                    _Client.CreateNewlease(_Suite, Period1, Period1.AddMonths(SECOND).AddDays(-1), Rent * Deal2 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                    _Client.CreateNewlease(_Suite, Period2, Rent * Deal3 / 100, SuitePrice, RenewDate, rtxtLeaseNote.Text)
                End If
        End Select

        If chkBillDeposit.Checked Then
            ' Val reads the leading number of the deposit text, so a non-numeric entry bills 0.
            ' The bill is dated with the server's date.
            _Client.AddDepositBilled(CurrentSite.GetAvailableItemByType(OTIISItemType.DepositItem), Val(txtTotalDeposit.Text), OTIISSystemLib.OTIISServerTime.Date, "")
        End If
    End Sub

    Private ReadOnly Property VirtualPrice() As Decimal
        Get
            ' Val gives 0 for an empty box and reads only the leading digits. For example, "12abc"
            ' gives 12.
            Return Val(txtVirtualPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property VirtualListPrice() As Decimal
        Get
            Return Val(txtVirtualListPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property VirtualStartDate() As Date
        Get
            Return dtpVirtualStart.Value.Date
        End Get
    End Property

    Private Sub CreateVirtualSales()
        ' A new virtual sale is added only when the client has no active sale for this item, with
        ' a quantity of 1 dated on the server's date.
        If _Client.GetActiveVirtualSales(_VirtualItem.ItemID) Is Nothing Then
            _Client.AddNewVirtualSales(_VirtualItem, 1, OTIISSystemLib.OTIISServerTime.Date)
        End If
    End Sub

End Class
