' The designer part of frmOfficeClientSetupWizard: it creates and places
' the controls the wizard's code uses, one step per tab page (the code tells the pages apart by Name).
Partial Class frmOfficeClientSetupWizard

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private Shared Function List(ByVal c As ComboBox) As ComboBox
        c.DropDownStyle = ComboBoxStyle.DropDownList
        Return c
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SuspendLayout()
        Me.Text = "O.T.I.I.S - Office Client Set Up Wizard -"
        Me.ClientSize = New System.Drawing.Size(760, 540)
        Me.StatusBar1 = New StatusBar With {.ShowPanels = True}
        Me.sbpOrigClientSetUpWizard = New StatusBarPanel With {.AutoSize = StatusBarPanelAutoSize.Spring}
        Me.StatusBar1.Panels.Add(Me.sbpOrigClientSetUpWizard)
        Me.Controls.Add(Me.StatusBar1)
        Me.tbcOfficeClientSetUp = Put(New TabControl, Me, 8, 8, 744, , 460)
        Me.btnBackTo = Put(New Button, Me, 496, 476, 80, "<Back")
        Me.btnNext = Put(New Button, Me, 582, 476, 80, "Next>")
        Me.btnCancel = Put(New Button, Me, 668, 476, 80, "Cancel")
        Me.tbpProspect = New TabPage("Opportunity") : Me.tbpTenancy = New TabPage("Tenancy") : Me.tbpClient = New TabPage("Client")
        Me.tbpSuite = New TabPage("Suite") : Me.tbpTerm = New TabPage("Term") : Me.tbpContact = New TabPage("Contact")
        Me.tbpInternet = New TabPage("Internet") : Me.tbpRecurring = New TabPage("Recurring Charge") : Me.tbpActivationFee = New TabPage("Activation Fee")
        Me.tbpPayment = New TabPage("Payment") : Me.tbpReceipt = New TabPage("Receipt") : Me.tbpConfirm = New TabPage("Confirm")
        For Each p As TabPage In New TabPage() {tbpProspect, tbpTenancy, tbpClient, tbpSuite, tbpTerm, tbpContact, tbpInternet, tbpRecurring, tbpActivationFee, tbpPayment, tbpReceipt, tbpConfirm}
            p.Name = "tbp" & p.Text.Replace(" ", "")
            Me.tbcOfficeClientSetUp.TabPages.Add(p)
        Next

        Me.rbtnWithProspect = Put(New RadioButton, tbpProspect, 16, 8, 300, "Set up the client from an opportunity")
        Me.rbtnNoProspect = Put(New RadioButton, tbpProspect, 330, 8, 300, "Set up the client without an opportunity")
        Put(New Label, tbpProspect, 16, 40, 60, "Search") : Me.txtCriteria = Put(New TextBox, tbpProspect, 80, 38, 200)
        Me.dtpFrom = Put(New DateTimePicker, tbpProspect, 290, 38, 150) : Me.dtpTo = Put(New DateTimePicker, tbpProspect, 450, 38, 150)
        Me.btnSearch = Put(New Button, tbpProspect, 610, 37, 100, "Search")
        Me.dgProspect = Put(New DataGrid, tbpProspect, 16, 70, 700, , 350)

        Me.rbtnWithTenancy = Put(New RadioButton, tbpTenancy, 16, 8, 300, "From a proposed tenancy")
        Me.rbtnNoTenancy = Put(New RadioButton, tbpTenancy, 330, 8, 300, "Without a proposed tenancy")
        Me.dgProposedTenancy = Put(New DataGrid, tbpTenancy, 16, 36, 700, , 340)
        Me.lblDateSigned = Put(New Label, tbpTenancy, 16, 390, 120, "Date Signed") : Me.dtpDateSigned = Put(New DateTimePicker, tbpTenancy, 140, 388, 200)

        Put(New Label, tbpClient, 16, 12, 120, "Client Code") : Me.txtClientCode = Put(New TextBox, tbpClient, 140, 10, 100)
        Put(New Label, tbpClient, 16, 38, 120, "Company Name") : Me.txtCompanyName = Put(New TextBox, tbpClient, 140, 36, 240)
        Put(New Label, tbpClient, 16, 64, 120, "Alt Company Name") : Me.txtAltCompanyName = Put(New TextBox, tbpClient, 140, 62, 240)
        Put(New Label, tbpClient, 16, 90, 120, "Business Number") : Me.txtBusinessNumber = Put(New TextBox, tbpClient, 140, 88, 150)
        Put(New Label, tbpClient, 16, 116, 120, "Tax Number") : Me.txtTaxNumber = Put(New TextBox, tbpClient, 140, 114, 150)
        Me.lblWithHoldingID = Put(New Label, tbpClient, 16, 142, 120, "Withholding ID") : Me.txtWithHoldingID = Put(New TextBox, tbpClient, 140, 140, 150)
        Put(New Label, tbpClient, 16, 168, 120, "Language") : Me.cboLanguage = List(Put(New ComboBox, tbpClient, 140, 166, 150))
        Put(New Label, tbpClient, 16, 194, 120, "Phone") : Me.txtPhoneNo = Put(New TextBox, tbpClient, 140, 192, 150)
        Put(New Label, tbpClient, 16, 220, 120, "Fax") : Me.txtFax = Put(New TextBox, tbpClient, 140, 218, 150)
        Put(New Label, tbpClient, 16, 246, 120, "Mobile") : Me.txtMobile = Put(New TextBox, tbpClient, 140, 244, 150)
        Put(New Label, tbpClient, 16, 272, 120, "Email") : Me.txtEmail = Put(New TextBox, tbpClient, 140, 270, 240)
        Put(New Label, tbpClient, 16, 298, 120, "Web Address") : Me.txtWebAddress = Put(New TextBox, tbpClient, 140, 296, 240)
        Put(New Label, tbpClient, 400, 12, 100, "Address") : Me.txtAddressLine1 = Put(New TextBox, tbpClient, 500, 10, 220)
        Me.txtAddressLine2 = Put(New TextBox, tbpClient, 500, 36, 220) : Me.txtAddressLine3 = Put(New TextBox, tbpClient, 500, 62, 220)
        Put(New Label, tbpClient, 400, 90, 100, "Alt Address") : Me.txtAltAddressLine1 = Put(New TextBox, tbpClient, 500, 88, 220)
        Me.txtAltAddressLine2 = Put(New TextBox, tbpClient, 500, 114, 220) : Me.txtAltAddressLine3 = Put(New TextBox, tbpClient, 500, 140, 220)
        Put(New Label, tbpClient, 400, 168, 100, "Post Code") : Me.txtPostCode = Put(New TextBox, tbpClient, 500, 166, 80)

        Me.dgSuite = Put(New DataGrid, tbpSuite, 16, 8, 600, , 170)
        Me.btnAddSuite = Put(New Button, tbpSuite, 626, 8, 100, "Add Suite") : Me.btnRemoveSuite = Put(New Button, tbpSuite, 626, 38, 100, "Remove")
        Put(New Label, tbpSuite, 16, 190, 110, "Start Date") : Me.dtpStartDate = Put(New DateTimePicker, tbpSuite, 130, 188, 200)
        Put(New Label, tbpSuite, 350, 190, 110, "Move In Date") : Me.dtpMoveInDate = Put(New DateTimePicker, tbpSuite, 464, 188, 200)
        Put(New Label, tbpSuite, 16, 218, 110, "Term (months)") : Me.cboTerm = List(Put(New ComboBox, tbpSuite, 130, 216, 80))
        Put(New Label, tbpSuite, 350, 218, 110, "Notice Period") : Me.cboNoticePeriod = List(Put(New ComboBox, tbpSuite, 464, 216, 80))
        Put(New Label, tbpSuite, 16, 246, 110, "List Price") : Me.txtListPrice = Put(New TextBox, tbpSuite, 130, 244, 100)
        Put(New Label, tbpSuite, 350, 246, 110, "Feasibility Price") : Me.txtFeasibilityPrice = Put(New TextBox, tbpSuite, 464, 244, 100)
        Put(New Label, tbpSuite, 16, 274, 110, "Outgoing") : Me.txtOutgoing = Put(New TextBox, tbpSuite, 130, 272, 100)
        Put(New Label, tbpSuite, 350, 274, 110, "Outgoing Item") : Me.txtOutgoingItem = Put(New TextBox, tbpSuite, 464, 272, 100)
        Me.btnSearchOutgoing = Put(New Button, tbpSuite, 570, 271, 30, "...")
        Put(New Label, tbpSuite, 16, 306, 110, "Executive Desks") : Me.txtExecutiveDesks = Put(New TextBox, tbpSuite, 130, 304, 50)
        Put(New Label, tbpSuite, 200, 306, 110, "Executive Chairs") : Me.txtExecutiveCharis = Put(New TextBox, tbpSuite, 314, 304, 50)
        Put(New Label, tbpSuite, 384, 306, 100, "Visitor Chairs") : Me.txtVisitorChairs = Put(New TextBox, tbpSuite, 488, 304, 50)
        Put(New Label, tbpSuite, 558, 306, 60, "Cabinets") : Me.txtCabinet = Put(New TextBox, tbpSuite, 622, 304, 50)
        Me.txtListPrice.ReadOnly = True : Me.txtFeasibilityPrice.ReadOnly = True

        Me.pnlSuiteAllocation = Put(New Panel, tbpTerm, 16, 8, 700, , 120)
        Me.dgSuiteAllocation = Put(New DataGrid, pnlSuiteAllocation, 0, 0, 700, , 120)
        Me.gbRentDetails = Put(New GroupBox, tbpTerm, 16, 134, 700, "Rent Details", 190)
        Put(New Label, gbRentDetails, 10, 20, 80, "Months") : Put(New Label, gbRentDetails, 100, 20, 80, "Deal %") : Put(New Label, gbRentDetails, 190, 20, 100, "Rent")
        Me.cboFirst = List(Put(New ComboBox, gbRentDetails, 10, 40, 80)) : Me.txtDeal1 = Put(New TextBox, gbRentDetails, 100, 40, 80) : Me.txtRent1 = Put(New TextBox, gbRentDetails, 190, 40, 100)
        Me.cboSecond = List(Put(New ComboBox, gbRentDetails, 10, 66, 80)) : Me.txtDeal2 = Put(New TextBox, gbRentDetails, 100, 66, 80) : Me.txtRent2 = Put(New TextBox, gbRentDetails, 190, 66, 100)
        Me.cboThird = List(Put(New ComboBox, gbRentDetails, 10, 92, 80)) : Me.txtDeal3 = Put(New TextBox, gbRentDetails, 100, 92, 80) : Me.txtRent3 = Put(New TextBox, gbRentDetails, 190, 92, 100)
        Me.lblTotalMonth = Put(New Label, gbRentDetails, 10, 120, 80) : Me.lblTotalTerm = Put(New Label, gbRentDetails, 100, 120, 190)
        Put(New Label, gbRentDetails, 320, 22, 90, "Auth Code") : Me.txtAuthCode = Put(New TextBox, gbRentDetails, 414, 20, 120)
        Me.chkDoNotUseAuthCode = Put(New CheckBox, gbRentDetails, 544, 20, 150, "No auth code")
        Put(New Label, gbRentDetails, 320, 50, 90, "Deposit") : Me.txtDeposit = Put(New TextBox, gbRentDetails, 414, 48, 120)
        Put(New Label, gbRentDetails, 320, 78, 90, "Comment") : Me.txtDealComment = Put(New TextBox, gbRentDetails, 414, 76, 270, , 90)
        Me.txtDealComment.Multiline = True : Me.txtRent1.ReadOnly = True : Me.txtRent2.ReadOnly = True : Me.txtRent3.ReadOnly = True
        Me.pnlRenewPlan = Put(New Panel, tbpTerm, 16, 330, 700, , 90)
        Me.rbtnRentUpToListPrice = Put(New RadioButton, pnlRenewPlan, 0, 4, 400, "Rent up to the list price at renewal")
        Me.rbtnRentUp = Put(New RadioButton, pnlRenewPlan, 0, 30, 200, "Rent up by") : Me.txtRentUp = Put(New TextBox, pnlRenewPlan, 210, 28, 60)
        Me.lblPercent = Put(New Label, pnlRenewPlan, 276, 30, 30, "%")
        Me.rbtnRentDefineAtEnd = Put(New RadioButton, pnlRenewPlan, 0, 56, 400, "Define the rent at the end of the term")

        Me.dgContact = Put(New DataGrid, tbpContact, 16, 8, 600, , 400)
        Me.btnAddContact = Put(New Button, tbpContact, 626, 8, 100, "Add") : Me.btnEditContact = Put(New Button, tbpContact, 626, 38, 100, "Edit")
        Me.btnRemoveContact = Put(New Button, tbpContact, 626, 68, 100, "Remove")

        Me.chkSkipVLAN = Put(New CheckBox, tbpInternet, 16, 8, 400, "The client does not need an internet connection")
        Me.gbVLAN = Put(New GroupBox, tbpInternet, 16, 36, 700, "VLAN", 80)
        Put(New Label, gbVLAN, 10, 22, 60, "VLAN") : Me.txtVLAN = Put(New TextBox, gbVLAN, 80, 20, 80) : Me.btnVLAN = Put(New Button, gbVLAN, 166, 19, 30, "...")
        Put(New Label, gbVLAN, 210, 22, 110, "Connections") : Me.txtNoOfVLAN = Put(New TextBox, gbVLAN, 324, 20, 50)
        Put(New Label, gbVLAN, 390, 22, 50, "VPN") : Me.txtNoOfVPN = Put(New TextBox, gbVLAN, 444, 20, 50)
        Me.btnAddVLAN = Put(New Button, gbVLAN, 580, 19, 100, "Add")
        Me.gbVLANAllocation = Put(New GroupBox, tbpInternet, 16, 124, 700, "VLAN Allocation", 290)
        Me.dgVLANAllocation = Put(New DataGrid, gbVLANAllocation, 10, 20, 560, , 260)
        Me.btnSelectVLAN = Put(New Button, gbVLANAllocation, 580, 20, 100, "Select") : Me.btnDeleteVLAN = Put(New Button, gbVLANAllocation, 580, 50, 100, "Delete")

        Me.dgRecurringAllocation = Put(New DataGrid, tbpRecurring, 16, 8, 600, , 400)
        Me.btnAddRecItem = Put(New Button, tbpRecurring, 626, 8, 100, "Add") : Me.btnViewRecItem = Put(New Button, tbpRecurring, 626, 38, 100, "View")
        Me.btnDeleteRecItem = Put(New Button, tbpRecurring, 626, 68, 100, "Delete")

        Me.dgTransaction = Put(New DataGrid, tbpActivationFee, 16, 8, 600, , 400)
        Me.btnAddTrans = Put(New Button, tbpActivationFee, 626, 8, 100, "Add") : Me.btnEditTrans = Put(New Button, tbpActivationFee, 626, 38, 100, "Edit")
        Me.btnDeleteTrans = Put(New Button, tbpActivationFee, 626, 68, 100, "Delete")

        Me.chkApplyPayment = Put(New CheckBox, tbpPayment, 16, 8, 200, "Apply payment option")
        Put(New Label, tbpPayment, 230, 10, 60, "Contact") : Me.cboPaymentContact = List(Put(New ComboBox, tbpPayment, 294, 8, 200))
        Me.gbPayment = Put(New GroupBox, tbpPayment, 16, 34, 340, "Payment", 140)
        Put(New Label, gbPayment, 10, 22, 90, "Payment Type") : Me.cboPaymentType = List(Put(New ComboBox, gbPayment, 104, 20, 150))
        Put(New Label, gbPayment, 10, 50, 90, "Amount") : Me.txtAmount = Put(New TextBox, gbPayment, 104, 48, 80)
        Me.chkPayInvoiceAmt = Put(New CheckBox, gbPayment, 190, 48, 140, "Invoice amount")
        Put(New Label, gbPayment, 10, 78, 90, "Debit Day") : Me.cboDebitDay = List(Put(New ComboBox, gbPayment, 104, 76, 60))
        Put(New Label, gbPayment, 10, 106, 90, "Note") : Me.txtPaymentNote = Put(New TextBox, gbPayment, 104, 104, 220)
        Me.gbCreditCard = Put(New GroupBox, tbpPayment, 366, 34, 350, "Credit Card", 140)
        Me.pnlCreditCard = Put(New Panel, gbCreditCard, 6, 16, 338, , 118)
        Put(New Label, pnlCreditCard, 0, 4, 90, "Card Type") : Me.cboCreditCardType = List(Put(New ComboBox, pnlCreditCard, 94, 2, 150))
        Put(New Label, pnlCreditCard, 0, 32, 90, "Card Holder") : Me.txtCardHolder = Put(New TextBox, pnlCreditCard, 94, 30, 230)
        Put(New Label, pnlCreditCard, 0, 60, 90, "Card No / ID") : Me.txtCardNumber = Put(New TextBox, pnlCreditCard, 94, 58, 160)
        Me.txtCardID = Put(New TextBox, pnlCreditCard, 260, 58, 64)
        Put(New Label, pnlCreditCard, 0, 88, 90, "Expiry") : Me.cboMonth = List(Put(New ComboBox, pnlCreditCard, 94, 86, 50)) : Me.cboYear = List(Put(New ComboBox, pnlCreditCard, 150, 86, 64))
        Me.pnlProfile = Put(New Panel, gbCreditCard, 6, 16, 338, , 118)
        Put(New Label, pnlProfile, 0, 4, 330, "The card is kept as a payment profile of the client (Client > Payment).", 40)
        Me.gbDirectDebit = Put(New GroupBox, tbpPayment, 16, 180, 700, "Direct Debit", 80)
        Put(New Label, gbDirectDebit, 10, 22, 80, "Bank") : Me.txtBankName = Put(New TextBox, gbDirectDebit, 94, 20, 150)
        Put(New Label, gbDirectDebit, 260, 22, 60, "BSB") : Me.txtBSBNumber = Put(New TextBox, gbDirectDebit, 324, 20, 80)
        Put(New Label, gbDirectDebit, 420, 22, 60, "Guichet") : Me.txtGuichet = Put(New TextBox, gbDirectDebit, 484, 20, 80)
        Put(New Label, gbDirectDebit, 10, 50, 80, "Account No") : Me.txtAccountNo = Put(New TextBox, gbDirectDebit, 94, 48, 150)
        Put(New Label, gbDirectDebit, 260, 50, 60, "Name") : Me.txtAccountName = Put(New TextBox, gbDirectDebit, 324, 48, 240)
        Me.chkReceipt = Put(New CheckBox, tbpPayment, 16, 270, 300, "Enter the initial receipt")
        Put(New Label, tbpPayment, 16, 298, 100, "Receipt Date") : Me.dtpReceiptDate = Put(New DateTimePicker, tbpPayment, 120, 296, 200)
        Put(New Label, tbpPayment, 16, 326, 100, "Method") : Me.cboPaymentMethod = List(Put(New ComboBox, tbpPayment, 120, 324, 150))
        Put(New Label, tbpPayment, 290, 326, 80, "Card") : Me.cboPaymentCreditCard = List(Put(New ComboBox, tbpPayment, 374, 324, 150))
        Put(New Label, tbpPayment, 16, 354, 100, "Amount") : Me.txtReceiptAmt = Put(New TextBox, tbpPayment, 120, 352, 100)

        Me.dgReceipt = Put(New DataGrid, tbpReceipt, 16, 8, 700, , 250)
        Put(New Label, tbpReceipt, 16, 270, 120, "Sub Total") : Me.lblSubTotal = Put(New Label, tbpReceipt, 140, 270, 120)
        Put(New Label, tbpReceipt, 16, 294, 120, "Tax") : Me.lblTax = Put(New Label, tbpReceipt, 140, 294, 120)
        Put(New Label, tbpReceipt, 16, 318, 120, "Total") : Me.lblTotal = Put(New Label, tbpReceipt, 140, 318, 120)
        Put(New Label, tbpReceipt, 300, 270, 120, "Security Deposit") : Me.lblSecurityDeposit = Put(New Label, tbpReceipt, 424, 270, 120)
        Put(New Label, tbpReceipt, 300, 294, 120, "Receipt") : Me.lblReceipt = Put(New Label, tbpReceipt, 424, 294, 120)
        Put(New Label, tbpReceipt, 300, 318, 120, "Balance") : Me.lblBalance = Put(New Label, tbpReceipt, 424, 318, 120)

        Me.grpLeaseAgreement = Put(New GroupBox, tbpConfirm, 16, 8, 700, "Lease Agreement", 140)
        Put(New Label, grpLeaseAgreement, 10, 22, 120, "Start Date") : Me.txtStartDate = Put(New TextBox, grpLeaseAgreement, 134, 20, 200)
        Put(New Label, grpLeaseAgreement, 350, 22, 120, "End Date") : Me.txtEndDate = Put(New TextBox, grpLeaseAgreement, 474, 20, 200)
        Put(New Label, grpLeaseAgreement, 10, 50, 120, "Initial Term") : Me.txtInitialContractTerm = Put(New TextBox, grpLeaseAgreement, 134, 48, 80)
        Put(New Label, grpLeaseAgreement, 10, 78, 120, "Rent Review") : Me.dtpRentalReviewDate = Put(New DateTimePicker, grpLeaseAgreement, 134, 76, 200)
        Put(New Label, grpLeaseAgreement, 10, 106, 120, "Date Signed") : Me.dtpSignedDate = Put(New DateTimePicker, grpLeaseAgreement, 134, 104, 200)
        Me.txtStartDate.ReadOnly = True : Me.txtEndDate.ReadOnly = True : Me.txtInitialContractTerm.ReadOnly = True
        Me.chkNewSale = Put(New CheckBox, tbpConfirm, 16, 156, 200, "New sale")
        Put(New Label, tbpConfirm, 16, 184, 120, "Seller") : Me.txtSeller = Put(New TextBox, tbpConfirm, 140, 182, 200)
        Me.btnSeller = Put(New Button, tbpConfirm, 346, 181, 30, "...") : Me.txtSeller.ReadOnly = True
        Put(New Label, tbpConfirm, 16, 212, 120, "Date of Sale") : Me.dtpDateOfSale = Put(New DateTimePicker, tbpConfirm, 140, 210, 200)
        Put(New Label, tbpConfirm, 16, 240, 120, "Commission to") : Me.txtCommissionPaidTo = Put(New TextBox, tbpConfirm, 140, 238, 200)
        Put(New Label, tbpConfirm, 16, 268, 120, "Commission") : Me.txtCommissionAmount = Put(New TextBox, tbpConfirm, 140, 266, 100)
        Me.lblCreateClient = Put(New Label, tbpConfirm, 16, 310, 500, "Click Create Client to create the new client.")
        Me.btnCreate = Put(New Button, tbpConfirm, 16, 336, 120, "Create Client")
        ' the code greys and restores the grids through their first table style
        For Each g As DataGrid In New DataGrid() {dgProspect, dgProposedTenancy, dgSuite, dgSuiteAllocation, dgContact, dgVLANAllocation, dgRecurringAllocation, dgTransaction, dgReceipt}
            g.TableStyles.Add(New DataGridTableStyle)
        Next
        Me.ResumeLayout(False)
    End Sub
End Class
