' The designer part of frmClientSetUpWizard: it creates and places
' the controls the wizard's code uses, one step per tab page (Tag = the step's index in MyPageLists).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientSetUpWizard

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SuspendLayout()
        Me.Text = "Client Set Up Wizard"
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.TabControl1 = Put(New TabControl, Me, 8, 8, 624, , 424)
        Me.btnBackTo = Put(New Button, Me, 376, 444, 80, "<Back")
        Me.btnNext = Put(New Button, Me, 462, 444, 80, "Next>")
        Me.btnCancel = Put(New Button, Me, 548, 444, 80, "Cancel")
        Me.Welcome = New TabPage("Welcome") : Me.tbpEnquiry = New TabPage("Enquiry") : Me.tbpClientCode = New TabPage("Client")
        Me.tbpPrimaryContact = New TabPage("Primary Contact") : Me.tbpCredential = New TabPage("Credential") : Me.tbpAddress = New TabPage("Address")
        Me.tbpContactDetails = New TabPage("Contact Details") : Me.tbpClientType = New TabPage("Client Type") : Me.tbpTerm = New TabPage("Term")
        Me.tbpSuite = New TabPage("Suite") : Me.tbpDeal = New TabPage("Deal") : Me.tbpDeposit = New TabPage("Deposit")
        Me.tbpExtension = New TabPage("Extension") : Me.tbpSmartOffice = New TabPage("Smart Office") : Me.tbpHottdesk = New TabPage("Hottdesk")
        Me.tbpImage = New TabPage("Logo") : Me.tbpWithholdingTax = New TabPage("Withholding Tax") : Me.tbpEnd = New TabPage("Finish")
        Dim Pages As TabPage() = {Welcome, tbpEnquiry, tbpClientCode, tbpPrimaryContact, tbpCredential, tbpAddress, tbpContactDetails, tbpClientType, tbpTerm, tbpSuite, tbpDeal, tbpDeposit, tbpExtension, tbpSmartOffice, tbpHottdesk, tbpImage, tbpWithholdingTax, tbpEnd}
        For i As Integer = 0 To Pages.Length - 1
            Pages(i).Tag = CStr(i)
            Me.TabControl1.TabPages.Add(Pages(i))
        Next

        Put(New Label, Welcome, 16, 24, 580, "This wizard sets up a new client step by step. Click Next> to begin.", 40)

        Put(New Label, tbpEnquiry, 16, 20, 140, "Enquiry Ref No") : Me.txtEnquiryRefNo = Put(New TextBox, tbpEnquiry, 160, 18, 100)
        Put(New Label, tbpEnquiry, 16, 48, 140, "Enquiry Name") : Me.txtEnqClientName = Put(New TextBox, tbpEnquiry, 160, 46, 300)
        Put(New Label, tbpEnquiry, 16, 76, 140, "Title") : Me.lblEnqTitle = Put(New Label, tbpEnquiry, 160, 76, 200)
        Put(New Label, tbpEnquiry, 16, 100, 140, "First Name") : Me.lblEnqFirstname = Put(New Label, tbpEnquiry, 160, 100, 200)
        Put(New Label, tbpEnquiry, 16, 124, 140, "Last Name") : Me.lblEnqLastname = Put(New Label, tbpEnquiry, 160, 124, 200)
        Put(New Label, tbpEnquiry, 16, 148, 140, "Contact No") : Me.lblEnqContactNo = Put(New Label, tbpEnquiry, 160, 148, 200)

        Put(New Label, tbpClientCode, 16, 20, 140, "Client Code") : Me.txtCode = Put(New TextBox, tbpClientCode, 160, 18, 100)
        Put(New Label, tbpClientCode, 16, 48, 140, "Company Name") : Me.txtCompanyName = Put(New TextBox, tbpClientCode, 160, 46, 300)
        Put(New Label, tbpClientCode, 16, 76, 140, "Alt Company Name") : Me.txtAltCompanyName = Put(New TextBox, tbpClientCode, 160, 74, 300)
        Put(New Label, tbpClientCode, 16, 104, 140, "Registered Number") : Me.txtRegisteredNumber = Put(New TextBox, tbpClientCode, 160, 102, 150)

        Put(New Label, tbpPrimaryContact, 16, 20, 140, "Title") : Me.txtTitle = Put(New TextBox, tbpPrimaryContact, 160, 18, 80)
        Put(New Label, tbpPrimaryContact, 16, 48, 140, "First Name") : Me.txtFirstname = Put(New TextBox, tbpPrimaryContact, 160, 46, 200)
        Put(New Label, tbpPrimaryContact, 16, 76, 140, "Last Name") : Me.txtLastname = Put(New TextBox, tbpPrimaryContact, 160, 74, 200)
        Put(New Label, tbpPrimaryContact, 16, 104, 140, "Alt First Name") : Me.txtAltFirstname = Put(New TextBox, tbpPrimaryContact, 160, 102, 200)
        Put(New Label, tbpPrimaryContact, 16, 132, 140, "Alt Last Name") : Me.txtAltLastname = Put(New TextBox, tbpPrimaryContact, 160, 130, 200)
        Put(New Label, tbpPrimaryContact, 16, 160, 140, "Position") : Me.txtTitlePosition = Put(New TextBox, tbpPrimaryContact, 160, 158, 200)

        Put(New Label, tbpCredential, 16, 20, 140, "Username") : Me.txtCredentialUsername = Put(New TextBox, tbpCredential, 160, 18, 200)
        Me.lblDefaultEmail = Put(New Label, tbpCredential, 16, 48, 140, "Default Email") : Me.txtDefaultEmail = Put(New TextBox, tbpCredential, 160, 46, 300)
        Me.lblDefaultPWMsg = Put(New Label, tbpCredential, 16, 76, 560, "The default password is sent to the default email")
        Me.chkSkipCredential = Put(New CheckBox, tbpCredential, 16, 104, 300, "Do Not Create Credential Now")

        Put(New Label, tbpAddress, 16, 20, 140, "Address") : Me.txtAddressLine1 = Put(New TextBox, tbpAddress, 160, 18, 300)
        Me.txtAddressLine2 = Put(New TextBox, tbpAddress, 160, 44, 300) : Me.txtAddressLine3 = Put(New TextBox, tbpAddress, 160, 70, 300)
        Put(New Label, tbpAddress, 16, 100, 140, "Alt Address") : Me.txtAltAddressLine1 = Put(New TextBox, tbpAddress, 160, 98, 300)
        Me.txtAltAddressLine2 = Put(New TextBox, tbpAddress, 160, 124, 300) : Me.txtAltAddressLine3 = Put(New TextBox, tbpAddress, 160, 150, 300)
        Put(New Label, tbpAddress, 16, 180, 140, "Post Code") : Me.txtPostCode = Put(New TextBox, tbpAddress, 160, 178, 80)

        Put(New Label, tbpContactDetails, 16, 20, 140, "Phone") : Me.txtPhone = Put(New TextBox, tbpContactDetails, 160, 18, 150)
        Put(New Label, tbpContactDetails, 16, 48, 140, "Fax") : Me.txtFax = Put(New TextBox, tbpContactDetails, 160, 46, 150)
        Put(New Label, tbpContactDetails, 16, 76, 140, "Mobile") : Me.txtMobile = Put(New TextBox, tbpContactDetails, 160, 74, 150)
        Put(New Label, tbpContactDetails, 16, 104, 140, "Email") : Me.txtEmail = Put(New TextBox, tbpContactDetails, 160, 102, 300)
        Put(New Label, tbpContactDetails, 16, 132, 140, "Web Address") : Me.txtWebAddress = Put(New TextBox, tbpContactDetails, 160, 130, 300)

        Put(New Label, tbpClientType, 16, 20, 140, "Client Type") : Me.cboClientType = Put(New ComboBox, tbpClientType, 160, 18, 200)
        Put(New Label, tbpClientType, 16, 48, 140, "Language") : Me.cboLanguage = Put(New ComboBox, tbpClientType, 160, 46, 200)
        Me.cboClientType.DropDownStyle = ComboBoxStyle.DropDownList : Me.cboLanguage.DropDownStyle = ComboBoxStyle.DropDownList

        Me.lblTerm = Put(New Label, tbpTerm, 16, 8, 580, "* Enter the term of the Lease or click next")
        Me.chkSkipLease = Put(New CheckBox, tbpTerm, 16, 32, 400, "Do Not Create New Lease Now")
        Me.gbLeaseTerm = Put(New GroupBox, tbpTerm, 16, 60, 580, "Lease Term", 130)
        Put(New Label, gbLeaseTerm, 10, 22, 120, "Start Date") : Me.dtpStart = Put(New DateTimePicker, gbLeaseTerm, 140, 20, 200)
        Put(New Label, gbLeaseTerm, 350, 22, 60, "Months") : Me.cboMonth = Put(New ComboBox, gbLeaseTerm, 420, 20, 60)
        Put(New Label, gbLeaseTerm, 10, 50, 120, "End Date") : Me.dtpEnd = Put(New DateTimePicker, gbLeaseTerm, 140, 48, 200)
        Me.lblDateToReview = Put(New Label, gbLeaseTerm, 10, 78, 120, "Date to Review") : Me.dtpRenew = Put(New DateTimePicker, gbLeaseTerm, 140, 76, 200)
        Put(New Label, gbLeaseTerm, 10, 104, 120, "Commencement") : Me.txtCommencementDate = Put(New TextBox, gbLeaseTerm, 140, 102, 200)
        Me.txtCommencementDate.ReadOnly = True : Me.cboMonth.DropDownStyle = ComboBoxStyle.DropDownList
        Me.pVirtualDeal = Put(New Panel, tbpTerm, 16, 196, 580, , 190)
        Put(New Label, pVirtualDeal, 0, 4, 120, "Start Date") : Me.dtpVirtualStart = Put(New DateTimePicker, pVirtualDeal, 140, 2, 200)
        Me.rbtnFirstMonthFree = Put(New RadioButton, pVirtualDeal, 0, 30, 280, "First Month Free")
        Me.rbtnFirstMonthHalf = Put(New RadioButton, pVirtualDeal, 0, 54, 280, "First Month Half Price")
        Me.rbtn2MonthFree = Put(New RadioButton, pVirtualDeal, 0, 78, 280, "First Two Months Free")
        Me.rbtn2MonthHalf = Put(New RadioButton, pVirtualDeal, 290, 30, 280, "First Two Months Half Price")
        Me.rbtnNoDiscount = Put(New RadioButton, pVirtualDeal, 290, 54, 280, "No Discount")
        Me.rbtnManual = Put(New RadioButton, pVirtualDeal, 290, 78, 280, "Define Manually")
        Me.pDiscount = Put(New Panel, pVirtualDeal, 0, 108, 560, , 60)
        Put(New Label, pDiscount, 0, 4, 120, "Discount %") : Me.txtDiscount = Put(New TextBox, pDiscount, 140, 2, 60)
        Put(New Label, pDiscount, 0, 32, 120, "For Months") : Me.cboDiscountMonth = Put(New ComboBox, pDiscount, 140, 30, 60)

        Me.lblSuiteVirtual = Put(New Label, tbpSuite, 16, 8, 580, "* Select Suite to be leased to the new client")
        Me.pSuite = Put(New Panel, tbpSuite, 16, 32, 580, , 350)
        Put(New Label, pSuite, 0, 4, 120, "Suite") : Me.cboSuite = Put(New ComboBox, pSuite, 140, 2, 120)
        Me.cboSuite.DropDownStyle = ComboBoxStyle.DropDownList
        Me.gbSuiteDetails = Put(New GroupBox, pSuite, 0, 32, 570, "Suite Details", 300)
        Me.lblDescription = Put(New Label, gbSuiteDetails, 10, 20, 550) : Me.lblView = Put(New Label, gbSuiteDetails, 10, 44, 270)
        Me.lblChargeUnit = Put(New Label, gbSuiteDetails, 290, 44, 270) : Me.lblStatus = Put(New Label, gbSuiteDetails, 10, 68, 550)
        Put(New Label, gbSuiteDetails, 10, 96, 120, "List Price") : Me.txtSuitePrice = Put(New TextBox, gbSuiteDetails, 140, 94, 100)
        Put(New Label, gbSuiteDetails, 10, 124, 120, "Rent") : Me.txtRent = Put(New TextBox, gbSuiteDetails, 140, 122, 100)
        Me.txtSuitePrice.ReadOnly = True
        Put(New Label, gbSuiteDetails, 10, 152, 120, "Lease Note") : Me.rtxtLeaseNote = Put(New RichTextBox, gbSuiteDetails, 140, 150, 420, , 120)
        Me.pVirtualItem = Put(New Panel, tbpSuite, 16, 32, 580, , 350)
        Put(New Label, pVirtualItem, 0, 4, 120, "Virtual Office") : Me.cboVirtualItem = Put(New ComboBox, pVirtualItem, 140, 2, 160)
        Me.cboVirtualItem.DropDownStyle = ComboBoxStyle.DropDownList
        Me.gbVirtualItemDetails = Put(New GroupBox, pVirtualItem, 0, 32, 570, "Virtual Office Details", 160)
        Me.lblVirtualDescription = Put(New Label, gbVirtualItemDetails, 10, 20, 550) : Me.lblVirtualChargeUnit = Put(New Label, gbVirtualItemDetails, 10, 44, 270)
        Put(New Label, gbVirtualItemDetails, 10, 72, 120, "List Price") : Me.txtVirtualListPrice = Put(New TextBox, gbVirtualItemDetails, 140, 70, 100)
        Put(New Label, gbVirtualItemDetails, 10, 100, 120, "Price") : Me.txtVirtualPrice = Put(New TextBox, gbVirtualItemDetails, 140, 98, 100)
        Me.txtVirtualListPrice.ReadOnly = True
        Me.chkVirtualMarkUp = Put(New CheckBox, gbVirtualItemDetails, 10, 128, 200, "Accept Mark Up")
        Me.pVirtualItem.BringToFront()

        Me.lblDeal = Put(New Label, tbpDeal, 16, 8, 580, "* Enter the break down of the term and the deal (% of the rent) for each period")
        Me.pDeal = Put(New Panel, tbpDeal, 16, 32, 580, , 300)
        Put(New Label, pDeal, 0, 4, 120, "Duration") : Me.txtDuration = Put(New TextBox, pDeal, 140, 2, 60)
        Me.lblDuration = Put(New Label, pDeal, 210, 4, 60) : Me.cboUnitOfLength = Put(New ComboBox, pDeal, 280, 2, 100)
        Put(New Label, pDeal, 0, 32, 120, "Break Down") : Me.cboBreakDown = Put(New ComboBox, pDeal, 140, 30, 60)
        Me.txtDuration.ReadOnly = True : Me.cboUnitOfLength.DropDownStyle = ComboBoxStyle.DropDownList : Me.cboBreakDown.DropDownStyle = ComboBoxStyle.DropDownList
        Put(New Label, pDeal, 0, 64, 120, "Period 1") : Me.txtFirst = Put(New TextBox, pDeal, 140, 62, 60) : Me.lblFirst = Put(New Label, pDeal, 210, 64, 60)
        Put(New Label, pDeal, 280, 64, 60, "Deal %") : Me.txtDeal1 = Put(New TextBox, pDeal, 350, 62, 60)
        Me.lblSecond = Put(New Label, pDeal, 0, 92, 120, "Period 2") : Me.txtSecond = Put(New TextBox, pDeal, 140, 90, 60)
        Me.lblDeal2 = Put(New Label, pDeal, 280, 92, 60, "Deal %") : Me.txtDeal2 = Put(New TextBox, pDeal, 350, 90, 60)
        Me.lblThird = Put(New Label, pDeal, 0, 120, 120, "Period 3") : Me.txtThird = Put(New TextBox, pDeal, 140, 118, 60)
        Me.lblDeal3 = Put(New Label, pDeal, 280, 120, 60, "Deal %") : Me.txtDeal3 = Put(New TextBox, pDeal, 350, 118, 60)
        Put(New Label, pDeal, 0, 152, 120, "Total") : Me.txtTotal = Put(New TextBox, pDeal, 140, 150, 100)
        Me.txtTotal.ReadOnly = True

        Me.lblSecurityDeposit = Put(New Label, tbpDeposit, 16, 8, 580, "* Enter Security Deposit Amount if required")
        Me.pDeposit = Put(New Panel, tbpDeposit, 16, 32, 580, , 350)
        Me.chkBillDeposit = Put(New CheckBox, pDeposit, 0, 2, 570, "Bill Security Deposit")
        Me.gbSecurityDeposit = Put(New GroupBox, pDeposit, 0, 30, 570, "Security Deposit", 80)
        Put(New Label, gbSecurityDeposit, 10, 22, 120, "Months") : Me.cboDepositAmt = Put(New ComboBox, gbSecurityDeposit, 140, 20, 60)
        Put(New Label, gbSecurityDeposit, 10, 50, 120, "Deposit Amount") : Me.txtTotalDeposit = Put(New TextBox, gbSecurityDeposit, 140, 48, 100)
        Me.cboDepositAmt.DropDownStyle = ComboBoxStyle.DropDownList
        Me.gbCreditCard = Put(New GroupBox, pDeposit, 0, 116, 570, "Credit Card", 140)
        Put(New Label, gbCreditCard, 10, 22, 120, "Card Type") : Me.cboCreditCardType = Put(New ComboBox, gbCreditCard, 140, 20, 150)
        Put(New Label, gbCreditCard, 10, 50, 120, "Card Holder") : Me.txtCardHolder = Put(New TextBox, gbCreditCard, 140, 48, 250)
        Put(New Label, gbCreditCard, 10, 78, 120, "Card Number") : Me.txtCardNumber = Put(New TextBox, gbCreditCard, 140, 76, 180)
        Put(New Label, gbCreditCard, 330, 78, 60, "Card ID") : Me.txtCardID = Put(New TextBox, gbCreditCard, 400, 76, 60)
        Put(New Label, gbCreditCard, 10, 106, 120, "Expiry (MM/YY)") : Me.cboExpiryMonth = Put(New ComboBox, gbCreditCard, 140, 104, 50) : Me.cboExpiryYear = Put(New ComboBox, gbCreditCard, 196, 104, 60)
        Me.cboCreditCardType.DropDownStyle = ComboBoxStyle.DropDownList : Me.cboExpiryMonth.DropDownStyle = ComboBoxStyle.DropDownList : Me.cboExpiryYear.DropDownStyle = ComboBoxStyle.DropDownList
        Me.lblPaymentDay = Put(New Label, pDeposit, 0, 266, 120, "Debit Day") : Me.cboDebitDay = Put(New ComboBox, pDeposit, 140, 264, 60)
        Me.cboDebitDay.DropDownStyle = ComboBoxStyle.DropDownList

        Me.lblExtension1 = Put(New Label, tbpExtension, 16, 8, 580) : Me.lblExtension2 = Put(New Label, tbpExtension, 16, 30, 580)
        Put(New Label, tbpExtension, 16, 60, 120, "Extension No") : Me.txtExtension = Put(New TextBox, tbpExtension, 150, 58, 80)
        Me.btnExtension = Put(New Button, tbpExtension, 236, 57, 30, "...")
        Me.lblNoOfExt = Put(New Label, tbpExtension, 280, 60, 170) : Me.btnViewExtList = Put(New Button, tbpExtension, 456, 57, 120, "View List")
        Me.btnViewExtList.Visible = False
        Me.lblDepartment = Put(New Label, tbpExtension, 16, 88, 120, "Department") : Me.cboDepartment = Put(New ComboBox, tbpExtension, 150, 86, 120)
        Me.cboDepartment.DropDownStyle = ComboBoxStyle.DropDownList
        Me.lblExtension3 = Put(New Label, tbpExtension, 16, 116, 580)
        Me.pExtension = Put(New Panel, tbpExtension, 16, 140, 580, , 200)
        Put(New Label, pExtension, 0, 4, 130, "Item") : Me.txtExtItem = Put(New TextBox, pExtension, 134, 2, 100)
        Me.btnSearchExtItem = Put(New Button, pExtension, 240, 1, 30, "...")
        Put(New Label, pExtension, 0, 32, 130, "List Price") : Me.txtExtListPrice = Put(New TextBox, pExtension, 134, 30, 100)
        Put(New Label, pExtension, 0, 60, 130, "Price") : Me.txtExtPrice = Put(New TextBox, pExtension, 134, 58, 100)
        Me.txtExtListPrice.ReadOnly = True
        Put(New Label, pExtension, 0, 88, 130, "Start Date") : Me.dtpExtensionStart = Put(New DateTimePicker, pExtension, 134, 86, 200)
        Put(New Label, pExtension, 0, 116, 130, "End Date") : Me.dtpExtensionEnd = Put(New DateTimePicker, pExtension, 134, 114, 200)
        Me.chkExtensionCurrent = Put(New CheckBox, pExtension, 344, 114, 200, "Current (no end date)")
        Me.chkExtMarkUp = Put(New CheckBox, pExtension, 0, 144, 200, "Accept Mark Up")

        Me.lblSmartOffice = Put(New Label, tbpSmartOffice, 16, 8, 580) : Me.lblSmartOffice2 = Put(New Label, tbpSmartOffice, 16, 30, 580)
        Put(New Label, tbpSmartOffice, 16, 60, 120, "VLAN") : Me.txtVLAN = Put(New TextBox, tbpSmartOffice, 150, 58, 80)
        Me.btnSearchVLAN = Put(New Button, tbpSmartOffice, 236, 57, 30, "...")
        Me.lblNoOfSmartOffice = Put(New Label, tbpSmartOffice, 280, 60, 150) : Me.lblNoOfVPN = Put(New Label, tbpSmartOffice, 280, 84, 150)
        Me.btnViewSmartOfficeList = Put(New Button, tbpSmartOffice, 456, 57, 120, "View List")
        Me.btnViewSmartOfficeList.Visible = False
        Me.pSmartOffice = Put(New Panel, tbpSmartOffice, 16, 110, 580, , 230)
        Put(New Label, pSmartOffice, 0, 4, 130, "Item") : Me.txtItem = Put(New TextBox, pSmartOffice, 134, 2, 100)
        Me.btnSearchItem = Put(New Button, pSmartOffice, 240, 1, 30, "...") : Me.txtItemName = Put(New TextBox, pSmartOffice, 276, 2, 290)
        Me.txtItemName.ReadOnly = True
        Put(New Label, pSmartOffice, 0, 32, 130, "List Price") : Me.txtListPrice = Put(New TextBox, pSmartOffice, 134, 30, 100)
        Put(New Label, pSmartOffice, 0, 60, 130, "Price") : Me.txtPrice = Put(New TextBox, pSmartOffice, 134, 58, 100)
        Put(New Label, pSmartOffice, 0, 88, 130, "Quantity") : Me.txtQty = Put(New TextBox, pSmartOffice, 134, 86, 60)
        Me.txtListPrice.ReadOnly = True
        Put(New Label, pSmartOffice, 0, 116, 130, "Start Date") : Me.dtpSmartOfficeStart = Put(New DateTimePicker, pSmartOffice, 134, 114, 200)
        Put(New Label, pSmartOffice, 0, 144, 130, "End Date") : Me.dtpSmartOfficeEnd = Put(New DateTimePicker, pSmartOffice, 134, 142, 200)
        Me.chkCurrent = Put(New CheckBox, pSmartOffice, 344, 142, 200, "Current (no end date)")
        Me.chkSOMarkUp = Put(New CheckBox, pSmartOffice, 0, 172, 200, "Accept Mark Up")

        Me.chkSkipHottdesk = Put(New CheckBox, tbpHottdesk, 16, 8, 400, "Do Not Create Hottdesk Membership Now")
        Me.chkSkipHottdesk.Enabled = False
        Me.gbHottdesk = Put(New GroupBox, tbpHottdesk, 16, 36, 580, "Hottdesk Membership", 150)
        Put(New Label, gbHottdesk, 10, 22, 120, "List Price") : Me.txtHottdeskListPrice = Put(New TextBox, gbHottdesk, 140, 20, 100)
        Put(New Label, gbHottdesk, 10, 50, 120, "Price") : Me.txtHottdeskPrice = Put(New TextBox, gbHottdesk, 140, 48, 100)
        Me.lblCurrency = Put(New Label, gbHottdesk, 250, 50, 60) : Me.txtHottdeskListPrice.ReadOnly = True
        Me.chkHDAcceptMarkup = Put(New CheckBox, gbHottdesk, 10, 80, 250, "Accept Mark Up")
        Me.chkApplyVODeal = Put(New CheckBox, gbHottdesk, 10, 106, 400, "Apply the Virtual Office deal")

        Put(New Label, tbpImage, 16, 8, 580, "Company logo (optional, up to 100KB)")
        Me.picLogo = Put(New PictureBox, tbpImage, 16, 36, 300, , 200)
        Me.picLogo.BorderStyle = BorderStyle.FixedSingle : Me.picLogo.SizeMode = PictureBoxSizeMode.Zoom
        Me.btnUploadFile = Put(New Button, tbpImage, 330, 36, 100, "Upload File")

        Me.lblWithHoldingTax = Put(New Label, tbpWithholdingTax, 16, 8, 580)
        Me.pWithHoldingTax = Put(New Panel, tbpWithholdingTax, 16, 36, 580, , 80)
        Me.chkApplyWithHolding = Put(New CheckBox, pWithHoldingTax, 0, 2, 300, "Apply Withholding Tax")
        Me.lblWithHoldingID = Put(New Label, pWithHoldingTax, 0, 32, 130, "Withholding Tax ID") : Me.txtWithHoldingID = Put(New TextBox, pWithHoldingTax, 134, 30, 200)

        Me.lblCreateClient = Put(New Label, tbpEnd, 16, 24, 580, "Click Create Client to create the new client.")
        Me.btnCreateClient = Put(New Button, tbpEnd, 16, 56, 120, "Create Client")
        Me.lblEnd1 = Put(New Label, tbpEnd, 16, 100, 580, "The new client has been created.")
        Me.lblEnd2 = Put(New Label, tbpEnd, 16, 124, 580, "Save the changes (File > Save) to send it to the server.")
        Me.lblEnd3 = Put(New Label, tbpEnd, 16, 148, 580, "Click Finish to close the wizard.")
        Me.ResumeLayout(False)
    End Sub
End Class
