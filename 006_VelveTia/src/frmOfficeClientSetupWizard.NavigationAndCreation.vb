' Runs a multi-step wizard that collects prospect, tenancy, client, suite, term, contact,
' extension, charge and payment details, then builds and signs a new office client from them. Next
' and Back walk an ordered page list and add or remove tabs, so the tab control only ever holds
' the pages visited so far. Each forward step validates the current tab, and arriving on a page
' runs that page's loader. On the confirmation page, Create checks the sale and signed date, then
' calls the Update* helpers in a fixed order on one new client object. After that, Next becomes
' the Finish button that closes the form.
Partial Public Class frmOfficeClientSetupWizard
    Inherits System.Windows.Forms.Form

#Region " Validation Methods "
    ''' <summary>
    ''' Seller and commission are checked only for a new sale. Commission is optional, but any text
    ''' entered must be numeric and not negative: "" passes, "-5" and "abc" fail. The signed-date
    ''' picker counts as unset while it still shows its placeholder format.
    ''' </summary>
    Private Function ValidateConfirmationPage() As Boolean
        If Me.chkNewSale.Checked Then
            If Me.txtSeller.Text.Trim() = String.Empty Then
                Me.sbpOfficeSetUpWizard.Text = "Please select a user"
                txtSeller.Focus()
                Return False
            End If

            If String.IsNullOrEmpty(Me.txtCommissionAmount.Text.Trim()) = False Then
                If IsNumeric(Me.txtCommissionAmount.Text) = False OrElse Val(Me.txtCommissionAmount.Text) < 0 Then
                    Me.sbpOfficeSetUpWizard.Text = "Please enter a valid commission amount"
                    Me.txtCommissionAmount.Focus()
                    Return False
                End If
            End If
        End If
        If Me.dtpSignedDate.CustomFormat = "'- Please Select -'" Then
            Me.sbpOfficeSetUpWizard.Text = "Please select a signed date"
            Me.dtpSignedDate.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

#Region " Page Navigating "
    ''' <summary>
    ''' The form is closed and then disposed, so it cannot be shown again after cancelling.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Next is only enabled on the confirmation page after Create has run, and it then acts as
    ''' Finish.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If Me.CurrentPage.Name = tbpConfirm.Name AndAlso Me.btnNext.Enabled = True Then
            Me.Close()
            Me.Dispose()
        Else
            ' A failed validation leaves the wizard on the current tab, and the page's own
            ' validator has already written the status message.
            If Not Me.ValidatePage(tbcOfficeClientSetUp.SelectedTab) Then
                Exit Sub
            End If
            Me.sbpOrigClientSetUpWizard.Text = String.Empty

            Dim aPage As TabPage = GetNextPage()

            If Not aPage Is Nothing Then
                ' Tabs are appended as the user moves forward, and Back removes them, so the
                ' visible tabs form a stack of visited pages.
                Me.tbcOfficeClientSetUp.TabPages.Add(aPage)
                Me.tbcOfficeClientSetUp.SelectedTab = aPage
                Me.btnBackTo.Enabled = True
                Me.CurrentPage = aPage
                LoadandSetPageFocus(tbcOfficeClientSetUp.SelectedTab)
            End If
            ' On arrival at the confirmation page, Next is disabled and labelled Finish until
            ' btnCreate_Click re-enables it.
            If Me.CurrentPage Is Me.tbpConfirm Then
                Me.btnNext.Enabled = False
                Me.btnNext.Text = "Finish"
            Else
                Me.btnNext.Enabled = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' The current tab is removed before the previous one is selected, which keeps the visited-page
    ''' stack in step with CurrentPage.
    ''' </summary>
    Private Sub btnBackTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackTo.Click


        Dim aPage As TabPage = GetPrevPage()

        If Not aPage Is Nothing Then
            Me.tbcOfficeClientSetUp.TabPages.Remove(Me.CurrentPage)
            Me.tbcOfficeClientSetUp.SelectedTab = aPage
            Me.btnNext.Enabled = True
            Me.btnNext.Text = "Next>"
            Me.CurrentPage = aPage
            Me.btnBackTo.Enabled = True
            LoadandSetPageFocus(tbcOfficeClientSetUp.SelectedTab)
        End If
        ' The prospect page is the start of the wizard, so Back is switched off there.
        If Me.CurrentPage Is Me.tbpProspect Then
            btnBackTo.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' The lookup is by reference in MyPageList, not by tab name. If CurrentPage is not in the
    ''' list, or indexing past the end throws, the result is Nothing and btnNext_Click does not
    ''' move.
    ''' </summary>
    Private Function GetNextPage() As TabPage
        Try
            For i As Integer = 0 To Me.MyPageList.Count - 1
                If MyPageList(i) Is Me.CurrentPage Then
                    Return CType(MyPageList(i + 1), TabPage)
                End If
            Next
        Catch ex As Exception

        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Mirrors GetNextPage with i - 1. On the first page, an exception from the index is swallowed
    ''' and Nothing is returned, so the wizard stays put.
    ''' </summary>
    Private Function GetPrevPage() As TabPage
        Try
            For i As Integer = 0 To Me.MyPageList.Count - 1
                If MyPageList(i) Is Me.CurrentPage Then
                    Return CType(MyPageList(i - 1), TabPage)
                End If
            Next
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The status message is cleared before each check, so only the newest failure shows. Tabs not
    ''' listed here, such as receipt and confirmation, always pass; the confirmation page is checked
    ''' separately by btnCreate_Click.
    ''' </summary>
    Private Function ValidatePage(ByVal SelectedTabPage As TabPage) As Boolean
        Me.sbpOfficeSetUpWizard.Text = String.Empty
        If SelectedTabPage.Name = tbpProspect.Name Then
            Return ValidateProspectPage()
        ElseIf SelectedTabPage.Name = tbpTenancy.Name Then
            Return ValidateTenancyPage()
        ElseIf SelectedTabPage.Name = tbpClient.Name Then
            Return ValidateClientPage()
        ElseIf SelectedTabPage.Name = tbpSuite.Name Then
            Return ValidateSuitePage()
        ElseIf SelectedTabPage.Name = tbpTerm.Name Then
            Return ValidateTermPage()
        ElseIf SelectedTabPage.Name = tbpContact.Name Then
            Return ValidateContactPage()
        ElseIf SelectedTabPage.Name = tbpInternet.Name Then
            Return ValidateInternetPage()
        ElseIf SelectedTabPage.Name = tbpRecurring.Name Then
            Return ValidateRecurringAllocationPage()
        ElseIf SelectedTabPage.Name = tbpActivationFee.Name Then
            Return ValidateTransactionPage()
        ElseIf SelectedTabPage.Name = tbpPayment.Name Then
            Return Me.ValidatePaymentPage
        End If
        Return True
    End Function


    ''' <summary>
    ''' ValidateDecimalKeyPress marks an unwanted key as handled so it never reaches the text box,
    ''' and the hint is shown only in that case.
    ''' </summary>
    Private Sub txtDecimalField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            Me.sbpOrigClientSetUpWizard.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub txtIntegerField_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            Me.sbpOrigClientSetUpWizard.Text = "Please enter numeric value"
        End If
    End Sub
    ''' <summary>
    ''' The prospect page has no loader. Since tab names differ, at most one loader in the two If
    ''' chains runs for any page.
    ''' </summary>
    Private Sub LoadandSetPageFocus(ByVal SelectedTabPage As TabPage)
        If SelectedTabPage.Name = tbpProspect.Name Then

        ElseIf SelectedTabPage.Name = tbpTenancy.Name Then
            LoadTenancyPage()
        ElseIf SelectedTabPage.Name = tbpClient.Name Then
            LoadClientCodePage()
        End If
        If SelectedTabPage.Name = tbpTerm.Name Then
            LoadTermPage()
        ElseIf SelectedTabPage.Name = tbpSuite.Name Then
            LoadSuitePage()
        ElseIf SelectedTabPage.Name = tbpContact.Name Then
            LoadContactPage()
        ElseIf SelectedTabPage.Name = tbpInternet.Name Then
            LoadInternetPage()
        ElseIf SelectedTabPage.Name = tbpRecurring.Name Then
            LoadRecurringChargePage()
        ElseIf SelectedTabPage.Name = tbpActivationFee.Name Then
            LoadTransactionPage()
        ElseIf SelectedTabPage.Name = tbpPayment.Name Then
            Me.LoadPaymentPage()
        ElseIf SelectedTabPage.Name = tbpReceipt.Name Then
            LoadReceiptPage()
        ElseIf SelectedTabPage.Name = tbpConfirm.Name Then
            LoadConfirmationPage()
        End If

    End Sub
    ''' <summary>
    ''' Only controls placed directly on the form are visited; grids nested inside panels or tab
    ''' pages are not reached by this loop. Each text column then formats values with the current
    ''' site's culture.
    ''' </summary>
    Private Sub FormatDataGrid()
        ' Loop through each control on the form and set the FormatInfo property
        ' of each grid control.
        Dim objControl As Control
        For Each objControl In Controls
            If TypeOf objControl Is DataGrid Then
                ' Set the DataGrid column style format info property
                Dim objTableStyle As DataGridTableStyle
                For Each objTableStyle In CType(objControl, DataGrid).TableStyles
                    Dim objColumnStyle As DataGridColumnStyle
                    For Each objColumnStyle In objTableStyle.GridColumnStyles
                        If TypeOf objColumnStyle Is DataGridTextBoxColumn Then
                            CType(objColumnStyle, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                        End If
                    Next
                Next
            End If
        Next
    End Sub
#End Region

#Region "[Public properties]"
#End Region


    ''' <summary>
    ''' All existing status bar panels are replaced by a single owner-drawn ColorPanel that fills
    ''' the bar and draws text in red. Validation messages are written to this panel.
    ''' </summary>
    Private Sub LoadColorPanel()

        ' Clear the exist panel in the status bar and add the color panel
        Me.StatusBar1.Panels.Clear()
        sbpOfficeSetUpWizard = New ValbeRel.CustomControl.ColorPanel(Me.StatusBar1)
        Me.StatusBar1.Panels.Add(sbpOfficeSetUpWizard)

        With sbpOfficeSetUpWizard
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub

    ''' <summary>
    ''' When called from a worker thread, the call is marshalled to the form's thread through Invoke
    ''' and re-enters this method there. A Nothing target is ignored.
    ''' </summary>
    Private Sub SetFocus(ByVal pTarget As Control)
        If Me.InvokeRequired Then
            Dim vDeleg As New SetFocusDelegate(AddressOf SetFocus)
            Me.Invoke(vDeleg, New Object() {pTarget})
        Else
            If Not (pTarget Is Nothing) Then
                pTarget.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any mouse press on the tab control shows a warning and snaps back to CurrentPage, so pages
    ''' can only change through Next and Back and their validation.
    ''' </summary>
    Private Sub tbcOfficeClientSetUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbcOfficeClientSetUp.MouseDown
        MessageBox.Show("Please use navigate buttons", String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Me.tbcOfficeClientSetUp.SelectedTab = Me.CurrentPage
    End Sub

    ''' <summary>
    ''' After the client is created, Create, Cancel and Back are locked and only Next/Finish stays
    ''' usable, which stops the same client from being created twice.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click

        If Not Me.ValidateConfirmationPage() Then Exit Sub

        CreateNewClient()

        Me.btnCreate.Enabled = False
        Me.lblCreateClient.Visible = False
        Me.btnNext.Enabled = True
        Me.btnCancel.Enabled = False
        btnBackTo.Enabled = False
    End Sub

    ''' <summary>
    ''' An extension number is returned only when a prospect is selected and its extension site is
    ''' the current site. The extension must also exist and be available on the server, be in the
    ''' pool, or have a free-trial status ID of 1, 2 or 4. Every other case yields an empty string.
    ''' </summary>
    Private Function GetAvailableFreetrialExtension() As String
        If SelectedProspect Is Nothing Then
            Return String.Empty
        ElseIf SelectedProspect.ExtSiteID <> CurrentSite.SiteID Then
            Return String.Empty
        Else
            Dim aExtension As OTIISSystemLib.Extension
            aExtension = CurrentSite.Location.GetExtension(SelectedProspect.FreeTialExtensionNo)
            If aExtension Is Nothing Then
                Return String.Empty
            ElseIf aExtension.IsAvailableOnServer Then
                Return SelectedProspect.FreeTialExtensionNo
            ElseIf aExtension.IsInPool Then
                Return SelectedProspect.FreeTialExtensionNo
            ElseIf SelectedProspect.FreeTrialStatusID = 1 OrElse SelectedProspect.FreeTrialStatusID = 4 OrElse SelectedProspect.FreeTrialStatusID = 2 Then
                Return SelectedProspect.FreeTialExtensionNo
            Else
                Return String.Empty
            End If
        End If
    End Function

    ''' <summary>
    ''' The client comes from the upper-cased, trimmed client code, and every later step writes onto
    ''' this one object. Extension allocations are rebuilt before UpdateContacts, because
    ''' UpdateContact reads each contact's allocation list. The tenancy is signed last, after
    ''' leases, charges and payment are in place.
    ''' </summary>
    Private Sub CreateNewClient()
        Dim aNewClient As OTIISSystemLib.Client = CurrentSite.GetNewClientObject(txtClientCode.Text.ToUpper.Trim)

        UpdateClientDetails(aNewClient)

        UpdateGuarantor(aNewClient)

        UpdateSuiteAllocationBasedOnTenancy(aNewClient)

        ReloadExtensionAllocationList()

        UpdateContacts(aNewClient)

        UpdatePrimaryAddress(aNewClient)

        UpdateVLANAllocation(aNewClient)

        UpdateRecurringCharge(aNewClient)

        UpdateTransaction(aNewClient)

        UpdatePayment(aNewClient)

        UpdateIntialReceipt(aNewClient)

        CreateSignedTenancy(aNewClient)

    End Sub
    ''' <summary>
    ''' The client is added to the site first, and its fields are filled in afterwards on the same
    ''' object.
    ''' </summary>
    Private Sub UpdateClientDetails(ByVal newClient As OTIISSystemLib.Client)
        CurrentSite.AddClient(newClient)
        With newClient
            .CompanyName = Me.txtCompanyName.Text.Trim()
            .AltCompanyName = Me.txtAltCompanyName.Text
            .Phone = Me.txtPhoneNo.Text.Trim()
            .Fax = Me.txtFax.Text.Trim
            .ContactMobile = Me.txtMobile.Text.Trim
            .Email = Me.txtEmail.Text
            .WebAddress = Me.txtWebAddress.Text
            .RegisteredNumber = Me.txtBusinessNumber.Text
            .AltCompanyName = Me.txtAltCompanyName.Text

            .DefaultLanguage = SelectedLanguage


            .ExcludeInterest = False
            .Suspend = False
            .IsBadDebt = False

            .TaxNumber = Me.txtTaxNumber.Text
            ' The withholding ID is copied only when its label is visible, so for sites that hide
            ' it the field keeps its default.
            If Me.lblWithHoldingID.Visible Then .WithHoldingID = txtWithHoldingID.Text

            ' New clients always start with interest included, no suspension, no bad-debt flag and
            ' an affinity rate of 1.
            .AffinityRate = 1
            .ClientType = Me.SelectedClientType
        End With
    End Sub

    ''' <summary>
    ''' A missing primary address is created from the form's fields; an existing one is overwritten
    ''' field by field. Only the post code is trimmed.
    ''' </summary>
    Private Sub UpdatePrimaryAddress(ByVal newClient As OTIISSystemLib.Client)

        If newClient.PrimaryAddress Is Nothing Then
            newClient.AddPrimaryAddress(Me.txtAddressLine1.Text, Me.txtAddressLine2.Text, Me.txtAddressLine3.Text, Me.txtAltAddressLine1.Text, Me.txtAltAddressLine2.Text, Me.txtAltAddressLine3.Text, Me.txtPostCode.Text.Trim.Trim)
        Else
            newClient.PrimaryAddress.AddressLine1 = Me.txtAddressLine1.Text
            newClient.PrimaryAddress.AddressLine2 = Me.txtAddressLine2.Text
            newClient.PrimaryAddress.AddressLine3 = Me.txtAddressLine3.Text
            newClient.PrimaryAddress.PostCode = Me.txtPostCode.Text.Trim
            newClient.PrimaryAddress.AltAddressLine1 = Me.txtAltAddressLine1.Text
            newClient.PrimaryAddress.AltAddressLine2 = Me.txtAltAddressLine2.Text
            newClient.PrimaryAddress.AltAddressLine3 = Me.txtAltAddressLine3.Text
        End If
    End Sub

    ''' <summary>
    ''' Nothing happens without a proposed tenancy. The guarantor's three address lines are joined
    ''' with new lines, so "1 Main St", "" and "Town" become three lines with an empty middle line.
    ''' </summary>
    Private Sub UpdateGuarantor(ByVal newClient As OTIISSystemLib.Client)
        If Not SelectedProposedTenancy Is Nothing Then
            With SelectedProposedTenancy.Guarantor
                newClient.GuarantorName = .CompanyName
                newClient.GuarantorContactNo = .PhoneNo

                newClient.GuarantorAddress = .AddressLine1 & ControlChars.NewLine & .AddressLine2 & ControlChars.NewLine & .AddressLine3

                ' Only driving licence and passport IDs are copied; any other ID type leaves both
                ' sets of client fields untouched.
                If .TypeOfID = OTIISSystemLib.GuarantorDocumentType.DrivingLicence Then
                    newClient.DriverLicenceNo = .IDNumber
                    newClient.DriverLicenceIssuePlace = .IssuingState
                    newClient.DriverLicenceIssueDate = .DateIssued
                ElseIf .TypeOfID = OTIISSystemLib.GuarantorDocumentType.Passport Then
                    newClient.PassportNo = .IDNumber
                    newClient.PassportIssuePlace = .IssuingState
                    newClient.PassportIssueDate = .DateIssued
                End If
            End With
        End If
    End Sub


    ''' <summary>
    ''' The payment-option flag and notes are always stored. Type, amount and bank or card details
    ''' are stored only when a payment is applied.
    ''' </summary>
    Private Sub UpdatePayment(ByVal newClient As OTIISSystemLib.Client)
        newClient.ActivatePaymentOption = Me.chkApplyPayment.Checked
        newClient.PaymentNotes = Me.txtPaymentNote.Text


        If Not chkApplyPayment.Checked Then Exit Sub
        newClient.PaymentType = SelectedPaymentType
        newClient.ProposedAmount = CurrentSite.FormatDecimalValue(Me.txtAmount.Text)
        newClient.PayInvoiceAmount = Me.chkPayInvoiceAmt.Checked
        ' "PP" and any unlisted code store nothing beyond the common payment fields set above.
        Select Case newClient.PaymentType.PaymentCode
            Case "DD"
                UpdateDirectDebit(newClient)
            Case "CC"
                UpdateCreditCard(newClient)
            Case "PP"
        End Select
    End Sub
    Private Sub UpdateDirectDebit(ByVal newClient As OTIISSystemLib.Client)
        newClient.AccountName = Me.txtAccountName.Text
        newClient.BankAccountNo = Me.txtAccountNo.Text
        newClient.BankBSB = Me.txtBSBNumber.Text
        newClient.BankName = Me.txtBankName.Text
        newClient.Guichet = Me.txtGuichet.Text
    End Sub
    Private Sub UpdateCreditCard(ByVal newClient As OTIISSystemLib.Client)
        ' In a PCI country no card details are stored on the client at all, including the card
        ' type, expiry and debit day.
        If CurrentSite.Country.IsPCICountry Then  'PCI compliance
            Exit Sub
        End If

        newClient.CardNumber = Me.txtCardNumber.Text
        newClient.CardID = Me.txtCardID.Text
        newClient.CreditCardHolder = Me.txtCardHolder.Text


        newClient.CreditCardType = Me.SelectedCreditCard
        newClient.CreditCardExpiryDate = Me.GetExpiryDate
        newClient.DebitDay = Me.GetDebitDate
    End Sub

    ''' <summary>
    ''' An unselected combo box (SelectedIndex -1) reads as 0, which MyDealType treats as no period.
    ''' </summary>
    Private ReadOnly Property FIRST() As Integer
        Get
            If Me.cboFirst.SelectedIndex <= -1 Then
                Return 0
            End If
            Return CType(cboFirst.SelectedItem, Integer)
        End Get
    End Property

    Private ReadOnly Property SECOND() As Integer
        Get
            If Me.cboSecond.SelectedIndex <= -1 Then
                Return 0
            End If
            Return CType(cboSecond.SelectedItem, Integer)
        End Get
    End Property

    Private ReadOnly Property THIRD() As Integer
        Get
            If Me.cboThird.SelectedIndex <= -1 Then
                Return 0
            End If
            Return CType(cboThird.SelectedItem, Integer)
        End Get
    End Property
    ''' <summary>
    ''' Periods are checked in order and the first empty one stops the count. For example, FIRST=3,
    ''' SECOND=0, THIRD=5 gives OnePeriod, because THIRD is never looked at.
    ''' </summary>
    Private ReadOnly Property MyDealType() As DealType

        Get
            If FIRST > 0 Then 'Not NOTHING
                If SECOND > 0 Then
                    If THIRD > 0 Then
                        Return DealType.ThreePeriod
                    Else : Return DealType.TwoPeriod
                    End If
                Else : Return DealType.OnePeriod
                End If
            Else : Return DealType.NoPeriod
            End If

        End Get
    End Property

    Private ReadOnly Property TenancyStartDate() As Date
        Get
            Return dtpStartDate.Value
        End Get
    End Property

    ''' <summary>
    ''' Renewal is the start date plus the selected term in months, less two days, with the time
    ''' dropped. For example, a 15 Jan start with a 6-month term gives 15 Jul minus 2 days, which is
    ''' 13 Jul.
    ''' </summary>
    Private ReadOnly Property RenewDate() As Date
        Get
            Return TenancyStartDate.AddMonths(CType(cboTerm.SelectedItem, Integer)).AddDays(-2).Date
        End Get
    End Property

    ''' <summary>
    ''' Without a proposed tenancy, neither leases nor the deposit are created.
    ''' </summary>
    Private Sub UpdateSuiteAllocationBasedOnTenancy(ByVal newClient As OTIISSystemLib.Client)
        If SelectedProposedTenancy Is Nothing Then Exit Sub
        For Each sSelectedAllocation As OTIISSystemLib.ProposedTenancySuiteAllocation In SelectedProposedTenancy.GetAllSuiteAllocations
            For i As Integer = 0 To SelectedSuiteList.Count - 1
                Dim sSuite As OTIISSystemLib.Suite = SelectedSuiteList.GetSuite(i)
                ' Each allocation is matched to a selected suite by SuiteNo. Ongoing allocations
                ' use the overload that takes no end date, and every lease gets the same RenewDate
                ' and deal comment.
                If sSuite.SuiteNo = sSelectedAllocation.SuiteNo Then
                    If sSelectedAllocation.IsOngoing Then
                        newClient.CreateNewlease(sSuite, sSelectedAllocation.StartDate, sSelectedAllocation.Price, sSelectedAllocation.ListPrice, RenewDate, txtDealComment.Text)
                    Else
                        newClient.CreateNewlease(sSuite, sSelectedAllocation.StartDate, sSelectedAllocation.EndDate, sSelectedAllocation.Price, sSelectedAllocation.ListPrice, RenewDate, txtDealComment.Text)
                    End If
                End If
            Next

        Next


        ' Val reads the leading number of the deposit text, so "250abc" bills 250 and "abc" bills
        ' 0. The billed date is the server date.
        newClient.AddDepositBilled(CurrentSite.GetAvailableItemByType(OTIISSystemLib.OTIISItemType.Deposit), Val(Me.txtDeposit.Text), OTIISSystemLib.Globals.OTIISServerTime.Date, "")


    End Sub


    Private Sub CreateSignedTenancy(ByVal newClient As OTIISSystemLib.Client)

        ' A seller is recorded only when one is selected and the new-sale box is ticked. The
        ' commission text is passed as typed, after ValidateConfirmationPage has checked it.
        If Not SelectedSeller Is Nothing AndAlso Me.chkNewSale.Checked Then
            newClient.AddNewOfficeClientSeller(SelectedSeller.Username, Me.dtpDateOfSale.Value, Me.txtCommissionAmount.Text, Me.txtCommissionPaidTo.Text)
        End If
        If Not SelectedProposedTenancy Is Nothing Then
            newClient.SignNewTenancyAgreement(SelectedProposedTenancy, dtpSignedDate.Value, dtpRentalReviewDate.Value)
        End If
    End Sub
    ''' <summary>
    ''' Contacts are processed in list order, so the first primary contact fills in any existing
    ''' primary contact and later primaries overwrite it.
    ''' </summary>
    Private Sub UpdateContacts(ByVal newClient As OTIISSystemLib.Client)
        For Each aProposedContact As OTIISSystemLib.ProposedContact In Me.ProposedContactList.GetProposedContactList
            UpdateContact(newClient, aProposedContact)
        Next

    End Sub

    Private Sub UpdateContact(ByVal newClient As OTIISSystemLib.Client, ByVal pContact As OTIISSystemLib.ProposedContact)
        Dim aContact As OTIISSystemLib.Contact

        ' A primary contact reuses the client's existing primary contact if there is one;
        ' otherwise it is created and added. Non-primary contacts are always added as new.
        If pContact.IsPrimary Then
            aContact = newClient.GetPrimaryContact
            If aContact Is Nothing Then
                aContact = newClient.GetNewContactObject
                aContact.Email = pContact.Email
                aContact.ContactMobile = pContact.Mobile
                aContact.ContactPhone = pContact.Phone
                aContact.Firstname = pContact.Firstname
                aContact.Lastname = pContact.Lastname
                aContact.AltFirstName = pContact.AltFirstname
                aContact.AltLastName = pContact.AltLastname
                aContact.Title = pContact.Title
                aContact.PositionTitle = pContact.PositionTitle
                aContact.IsIDChecked = pContact.CheckID
                newClient.AddContact(aContact)
            Else
                aContact.Email = pContact.Email
                aContact.ContactMobile = pContact.Mobile
                aContact.ContactPhone = pContact.Phone
                aContact.Firstname = pContact.Firstname
                aContact.Lastname = pContact.Lastname
                aContact.AltFirstName = pContact.AltFirstname
                aContact.AltLastName = pContact.AltLastname
                aContact.Title = pContact.Title
                aContact.PositionTitle = pContact.PositionTitle
                aContact.IsIDChecked = pContact.CheckID
            End If
        Else
            aContact = newClient.GetNewContactObject
            aContact.Email = pContact.Email
            aContact.ContactMobile = pContact.Mobile
            aContact.ContactPhone = pContact.Phone
            aContact.Firstname = pContact.Firstname
            aContact.Lastname = pContact.Lastname
            aContact.AltFirstName = pContact.AltFirstname
            aContact.AltLastName = pContact.AltLastname
            aContact.Title = pContact.Title
            aContact.PositionTitle = pContact.PositionTitle
            aContact.IsIDChecked = pContact.CheckID
            newClient.AddContact(aContact)
        End If
        ' Extensions are allocated to whichever Contact object resulted above, from the list
        ' rebuilt by ReloadExtensionAllocationList.
        For Each aExtAlloc As OTIISSystemLib.ProposedExtensionAllocation In pContact.GetProposedExtensionAllocationList
            UpdateExtension(aContact, aExtAlloc)
        Next
    End Sub

    ''' <summary>
    ''' All proposed extension allocations are cleared, then rebuilt for each contact not flagged
    ''' ExtSkip. This must run before UpdateContacts consumes them.
    ''' </summary>
    Private Sub ReloadExtensionAllocationList()
        Me.ProposedContactList.ClearProposedExtensionAllocation()
        For Each sProposedContact As OTIISSystemLib.ProposedContact In ProposedContactList.GetProposedContactList
            If Not sProposedContact.ExtSkip Then
                sProposedContact.UpdateExtensionAllocationList()
            End If
        Next
    End Sub


    Private Sub UpdateExtension(ByVal aContact As OTIISSystemLib.Contact, _
                                ByVal pExtension As OTIISSystemLib.ProposedExtensionAllocation)
        Dim aExtension As OTIISSystemLib.Extension
        aExtension = CurrentSite.Location.GetExtension(pExtension.ExtensionNo)
        ' An allocation with an end date uses the overload that takes one; an open-ended
        ' allocation uses the overload without it. Both carry the contact's note, markup, connect
        ' and fax flags.
        If Not pExtension.IsEndDateNothing Then
            CurrentSite.AllocateExtension(pExtension.ExtItem, aContact, aExtension, pExtension.StartDate, pExtension.EndDate, pExtension.Price, aContact.Note, pExtension.AcceptMarkUp, pExtension.IsObretroConnect, pExtension.IsFax)
        Else
            CurrentSite.AllocateExtension(pExtension.ExtItem, aContact, aExtension, pExtension.StartDate, pExtension.Price, aContact.Note, pExtension.AcceptMarkUp, pExtension.IsObretroConnect, pExtension.IsFax)

        End If
    End Sub

End Class
