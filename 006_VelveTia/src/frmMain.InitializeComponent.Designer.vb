Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.OTIISMainMenu = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.mnuRefresh = New System.Windows.Forms.MenuItem
        Me.MenuItem27 = New System.Windows.Forms.MenuItem
        Me.mnuExport = New System.Windows.Forms.MenuItem
        Me.mnuGenerateBackUp = New System.Windows.Forms.MenuItem
        Me.mnuLoadBackUp = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.mnuSelectSite = New System.Windows.Forms.MenuItem
        Me.MenuItem63 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuTool = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuAddActivityGroup = New System.Windows.Forms.MenuItem
        Me.mnuEditActivityGroup = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuAddInvoiceGroup = New System.Windows.Forms.MenuItem
        Me.mnuEditInvoiceGroup = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuAddItemMaster = New System.Windows.Forms.MenuItem
        Me.mnuEditItemMaster = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.mnuSetPrice = New System.Windows.Forms.MenuItem
        Me.mnuItemOnSite = New System.Windows.Forms.MenuItem
        Me.mnuSetOffset = New System.Windows.Forms.MenuItem
        Me.MenuItem72 = New System.Windows.Forms.MenuItem
        Me.mnuItemPriceList = New System.Windows.Forms.MenuItem
        Me.mnuCopyItems = New System.Windows.Forms.MenuItem
        Me.mnuItemAllocationView = New System.Windows.Forms.MenuItem
        Me.MenuItem121 = New System.Windows.Forms.MenuItem
        Me.mnuDefaultInvoiceItems = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.mnuAddCompany = New System.Windows.Forms.MenuItem
        Me.mnuEditCompany = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.mnuAddLocation = New System.Windows.Forms.MenuItem
        Me.mnuEditLocation = New System.Windows.Forms.MenuItem
        Me.MenuItem93 = New System.Windows.Forms.MenuItem
        Me.mnuLocalMarket = New System.Windows.Forms.MenuItem
        Me.MenuItem122 = New System.Windows.Forms.MenuItem
        Me.mnuViewCountry = New System.Windows.Forms.MenuItem
        Me.mnuViewCity = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuAddSite = New System.Windows.Forms.MenuItem
        Me.mnuEditSite = New System.Windows.Forms.MenuItem
        Me.MenuItem95 = New System.Windows.Forms.MenuItem
        Me.mnuPeriodStatus = New System.Windows.Forms.MenuItem
        Me.mnuSelectSiteEmail = New System.Windows.Forms.MenuItem
        Me.MenuItem119 = New System.Windows.Forms.MenuItem
        Me.mnuSiteContent = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.mnuAddSuite = New System.Windows.Forms.MenuItem
        Me.mnuEditSuite = New System.Windows.Forms.MenuItem
        Me.MenuItem99 = New System.Windows.Forms.MenuItem
        Me.mnuViewSuite = New System.Windows.Forms.MenuItem
        Me.MenuItem36 = New System.Windows.Forms.MenuItem
        Me.mnuAddVirtual = New System.Windows.Forms.MenuItem
        Me.mnuEditVirtual = New System.Windows.Forms.MenuItem
        Me.MenuItem28 = New System.Windows.Forms.MenuItem
        Me.mnuSetUpVirtual = New System.Windows.Forms.MenuItem
        Me.MenuItem105 = New System.Windows.Forms.MenuItem
        Me.mnuSelectProduct = New System.Windows.Forms.MenuItem
        Me.mnuViewVirtualPackage = New System.Windows.Forms.MenuItem
        Me.mnuSelectPromotion = New System.Windows.Forms.MenuItem
        Me.MenuItem117 = New System.Windows.Forms.MenuItem
        Me.mnuVirtualSetUpFee = New System.Windows.Forms.MenuItem
        Me.MenuItem34 = New System.Windows.Forms.MenuItem
        Me.mnuEditExtension = New System.Windows.Forms.MenuItem
        Me.mnuExtensionPool = New System.Windows.Forms.MenuItem
        Me.mnuVLAN = New System.Windows.Forms.MenuItem
        Me.mnuVLANUpdate = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.mnuAddTaskGroup = New System.Windows.Forms.MenuItem
        Me.mnuEditTaskGroup = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.mnuSetTaskOffset = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.mnuStandardCode = New System.Windows.Forms.MenuItem
        Me.mnuViewStandardDescription = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuAddTax = New System.Windows.Forms.MenuItem
        Me.mnuEditTax = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.mnuViewTaxRate = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.mnuAddWithHoldingTax = New System.Windows.Forms.MenuItem
        Me.mnuEditWithHoldingTax = New System.Windows.Forms.MenuItem
        Me.MenuItem70 = New System.Windows.Forms.MenuItem
        Me.mnuWithHoldingTax = New System.Windows.Forms.MenuItem
        Me.MenuItem106 = New System.Windows.Forms.MenuItem
        Me.mnuSelectServiceTax = New System.Windows.Forms.MenuItem
        Me.mnuViewServiceTaxRate = New System.Windows.Forms.MenuItem
        Me.MenuItem123 = New System.Windows.Forms.MenuItem
        Me.mnuTaxRegion = New System.Windows.Forms.MenuItem
        Me.mnuRegionalTax = New System.Windows.Forms.MenuItem
        Me.mnuRegionalTaxRate = New System.Windows.Forms.MenuItem
        Me.mnuSetRegionalTaxRateForItems = New System.Windows.Forms.MenuItem
        Me.MenuItem124 = New System.Windows.Forms.MenuItem
        Me.mnuTaxAdjustment = New System.Windows.Forms.MenuItem
        Me.MenuItem42 = New System.Windows.Forms.MenuItem
        Me.mnuInterestRate = New System.Windows.Forms.MenuItem
        Me.MenuItem49 = New System.Windows.Forms.MenuItem
        Me.MenuItem45 = New System.Windows.Forms.MenuItem
        Me.mnuAddCourier = New System.Windows.Forms.MenuItem
        Me.mnuEditCourier = New System.Windows.Forms.MenuItem
        Me.MenuItem48 = New System.Windows.Forms.MenuItem
        Me.mnuZone = New System.Windows.Forms.MenuItem
        Me.mnuWeight = New System.Windows.Forms.MenuItem
        Me.MenuItem57 = New System.Windows.Forms.MenuItem
        Me.mnuExchangeRate = New System.Windows.Forms.MenuItem
        Me.mnuSubmitExchageRate = New System.Windows.Forms.MenuItem
        Me.MenuItem104 = New System.Windows.Forms.MenuItem
        Me.mnuExchangeHistory = New System.Windows.Forms.MenuItem
        Me.MenuItem73 = New System.Windows.Forms.MenuItem
        Me.mnuInternetUsage = New System.Windows.Forms.MenuItem
        Me.mnuSelectBillingPeriod = New System.Windows.Forms.MenuItem
        Me.mnuPostNetTransaction = New System.Windows.Forms.MenuItem
        Me.MenuItem84 = New System.Windows.Forms.MenuItem
        Me.mnuHottdesk = New System.Windows.Forms.MenuItem
        Me.mnuViewBookingRules = New System.Windows.Forms.MenuItem
        Me.MenuItem94 = New System.Windows.Forms.MenuItem
        Me.mnuHottdeskService = New System.Windows.Forms.MenuItem
        Me.mnuHottdeskPackage = New System.Windows.Forms.MenuItem
        Me.MenuItem92 = New System.Windows.Forms.MenuItem
        Me.mnuUpdateDataVer = New System.Windows.Forms.MenuItem
        Me.MenuItem115 = New System.Windows.Forms.MenuItem
        Me.mnuLoadDebtorsFile = New System.Windows.Forms.MenuItem
        Me.mnuBuildCompasion = New System.Windows.Forms.MenuItem
        Me.mnuOfficePreApproval = New System.Windows.Forms.MenuItem
        Me.mnuRegisterOfficeDiscountCode = New System.Windows.Forms.MenuItem
        Me.mnuViewOfficeDiscountCode = New System.Windows.Forms.MenuItem
        Me.mnuUserManagement = New System.Windows.Forms.MenuItem
        Me.mnuAddUser = New System.Windows.Forms.MenuItem
        Me.mnuEditUser = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.mnuAllocateUser = New System.Windows.Forms.MenuItem
        Me.mnuClientManagement = New System.Windows.Forms.MenuItem
        Me.MenuItem40 = New System.Windows.Forms.MenuItem
        Me.mnuNewProspect = New System.Windows.Forms.MenuItem
        Me.mnuViewProspect = New System.Windows.Forms.MenuItem
        Me.MenuItem87 = New System.Windows.Forms.MenuItem
        Me.mnuProposalItem = New System.Windows.Forms.MenuItem
        Me.MenuItem109 = New System.Windows.Forms.MenuItem
        Me.mnuViewOnlineEnquiry = New System.Windows.Forms.MenuItem
        Me.MenuItem118 = New System.Windows.Forms.MenuItem
        Me.MenuItem125 = New System.Windows.Forms.MenuItem
        Me.mnuViewFreeTrial = New System.Windows.Forms.MenuItem
        Me.MenuItem120 = New System.Windows.Forms.MenuItem
        Me.mnuProposedTenancy = New System.Windows.Forms.MenuItem
        Me.mnuClient = New System.Windows.Forms.MenuItem
        Me.mnuAddClient = New System.Windows.Forms.MenuItem
        Me.mnuClientWizard = New System.Windows.Forms.MenuItem
        Me.MenuItem39 = New System.Windows.Forms.MenuItem
        Me.mnuViewClient = New System.Windows.Forms.MenuItem
        Me.mnuTerminate = New System.Windows.Forms.MenuItem
        Me.MenuItem55 = New System.Windows.Forms.MenuItem
        Me.mnuTravellingClient = New System.Windows.Forms.MenuItem
        Me.mnuDeliveryOption = New System.Windows.Forms.MenuItem
        Me.MenuItem80 = New System.Windows.Forms.MenuItem
        Me.mnuArchiveClient = New System.Windows.Forms.MenuItem
        Me.mnuMarkUpExempt = New System.Windows.Forms.MenuItem
        Me.MenuItem102 = New System.Windows.Forms.MenuItem
        Me.mnuGlobalClientSearch = New System.Windows.Forms.MenuItem
        Me.MenuItem116 = New System.Windows.Forms.MenuItem
        Me.mnuViewGlobalClientLink = New System.Windows.Forms.MenuItem
        Me.mnuViewContact = New System.Windows.Forms.MenuItem
        Me.MenuItem50 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.mnuViewAddress = New System.Windows.Forms.MenuItem
        Me.mnuAddressFile = New System.Windows.Forms.MenuItem
        Me.MenuItem54 = New System.Windows.Forms.MenuItem
        Me.MenuItem44 = New System.Windows.Forms.MenuItem
        Me.mnuViewAllocation = New System.Windows.Forms.MenuItem
        Me.mnuActiveExtension = New System.Windows.Forms.MenuItem
        Me.MenuItem78 = New System.Windows.Forms.MenuItem
        Me.mnuTeamExtension = New System.Windows.Forms.MenuItem
        Me.MenuItem110 = New System.Windows.Forms.MenuItem
        Me.mnuRegExt = New System.Windows.Forms.MenuItem
        Me.mnuRemovePhone = New System.Windows.Forms.MenuItem
        Me.MenuItem113 = New System.Windows.Forms.MenuItem
        Me.mnuDashboard = New System.Windows.Forms.MenuItem
        Me.mnuDial1 = New System.Windows.Forms.MenuItem
        Me.mnuCallForward = New System.Windows.Forms.MenuItem
        Me.MenuItem51 = New System.Windows.Forms.MenuItem
        Me.mnuSuiteAllocation = New System.Windows.Forms.MenuItem
        Me.mnuActiveSuite = New System.Windows.Forms.MenuItem
        Me.MenuItem65 = New System.Windows.Forms.MenuItem
        Me.mnuReviewLease = New System.Windows.Forms.MenuItem
        Me.MenuItem53 = New System.Windows.Forms.MenuItem
        Me.mnuVLANAllocation = New System.Windows.Forms.MenuItem
        Me.mnuActiveVLAN = New System.Windows.Forms.MenuItem
        Me.MenuItem77 = New System.Windows.Forms.MenuItem
        Me.mnuBillingInfo = New System.Windows.Forms.MenuItem
        Me.MenuItem98 = New System.Windows.Forms.MenuItem
        Me.mnuViewWirelessUser = New System.Windows.Forms.MenuItem
        Me.MenuItem64 = New System.Windows.Forms.MenuItem
        Me.menuItem62 = New System.Windows.Forms.MenuItem
        Me.mnuHottdeskAllocation = New System.Windows.Forms.MenuItem
        Me.mnuHottdeskAccount = New System.Windows.Forms.MenuItem
        Me.MenuItem83 = New System.Windows.Forms.MenuItem
        Me.mnuFAXPINCode = New System.Windows.Forms.MenuItem
        Me.MenuItem85 = New System.Windows.Forms.MenuItem
        Me.mnuObretroTeam = New System.Windows.Forms.MenuItem
        Me.MenuItem91 = New System.Windows.Forms.MenuItem
        Me.mnuViewResource = New System.Windows.Forms.MenuItem
        Me.mnuAfterHourCharge = New System.Windows.Forms.MenuItem
        Me.mnuBookingRule = New System.Windows.Forms.MenuItem
        Me.MenuItem100 = New System.Windows.Forms.MenuItem
        Me.mnuGlobalUserSearch = New System.Windows.Forms.MenuItem
        Me.MenuItem111 = New System.Windows.Forms.MenuItem
        Me.mnuClientDiskUsage = New System.Windows.Forms.MenuItem
        Me.mnuSMS = New System.Windows.Forms.MenuItem
        Me.MenuItem82 = New System.Windows.Forms.MenuItem
        Me.mnuVirtualAllocation = New System.Windows.Forms.MenuItem
        Me.mnuVirtualOfficeAllocation = New System.Windows.Forms.MenuItem
        Me.MenuItem90 = New System.Windows.Forms.MenuItem
        Me.mnuSelectVirtualSales = New System.Windows.Forms.MenuItem
        Me.mnuLoyaltyCredit = New System.Windows.Forms.MenuItem
        Me.MenuItem107 = New System.Windows.Forms.MenuItem
        Me.mnuOnlineSale = New System.Windows.Forms.MenuItem
        Me.MenuItem101 = New System.Windows.Forms.MenuItem
        Me.MenuItem103 = New System.Windows.Forms.MenuItem
        Me.mnuBookingView = New System.Windows.Forms.MenuItem
        Me.mnuOnlineBookingView = New System.Windows.Forms.MenuItem
        Me.mnuDebtors = New System.Windows.Forms.MenuItem
        Me.MenuItem33 = New System.Windows.Forms.MenuItem
        Me.mnuTransaction = New System.Windows.Forms.MenuItem
        Me.mnuCourierTransaction = New System.Windows.Forms.MenuItem
        Me.MenuItem56 = New System.Windows.Forms.MenuItem
        Me.mnuTravelTransaction = New System.Windows.Forms.MenuItem
        Me.MenuItem68 = New System.Windows.Forms.MenuItem
        Me.mnuBatchTransaction = New System.Windows.Forms.MenuItem
        Me.mnuViewTransaction = New System.Windows.Forms.MenuItem
        Me.MenuItem88 = New System.Windows.Forms.MenuItem
        Me.mnuBookingTransaction = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuProcessRec = New System.Windows.Forms.MenuItem
        Me.mnuViewRecurringCharge = New System.Windows.Forms.MenuItem
        Me.MenuItem81 = New System.Windows.Forms.MenuItem
        Me.mnuGlobalMarkup = New System.Windows.Forms.MenuItem
        Me.mnuViewMarkUp = New System.Windows.Forms.MenuItem
        Me.MenuItem41 = New System.Windows.Forms.MenuItem
        Me.mnuTaskTimer = New System.Windows.Forms.MenuItem
        Me.mnuRunTaskTimer = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.mnuSelectTaskRecord = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem58 = New System.Windows.Forms.MenuItem
        Me.mnuAddReceipt = New System.Windows.Forms.MenuItem
        Me.mnuEditReceipt = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.mnuDishonour = New System.Windows.Forms.MenuItem
        Me.MenuItem69 = New System.Windows.Forms.MenuItem
        Me.mnuPaymentCSV = New System.Windows.Forms.MenuItem
        Me.mnuBatchReceipt = New System.Windows.Forms.MenuItem
        Me.mnuBatchWithHoldingTax = New System.Windows.Forms.MenuItem
        Me.MenuItem114 = New System.Windows.Forms.MenuItem
        Me.mnuCurrentCreditCardPayment = New System.Windows.Forms.MenuItem
        Me.mnuNewClientCCPayment = New System.Windows.Forms.MenuItem
        Me.mnuEndOfMonthCCPayment = New System.Windows.Forms.MenuItem
        Me.mnuViewCreditCardPaymentResult = New System.Windows.Forms.MenuItem
        Me.MenuItem46 = New System.Windows.Forms.MenuItem
        Me.mnuAddCreditNote = New System.Windows.Forms.MenuItem
        Me.mnuEditCreditNote = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.mnuTransferCredit = New System.Windows.Forms.MenuItem
        Me.MenuItem47 = New System.Windows.Forms.MenuItem
        Me.mnuBillDeposit = New System.Windows.Forms.MenuItem
        Me.mnuRefundLine = New System.Windows.Forms.MenuItem
        Me.mnuViewSecurityDeposit = New System.Windows.Forms.MenuItem
        Me.mnuRefund = New System.Windows.Forms.MenuItem
        Me.MenuItem97 = New System.Windows.Forms.MenuItem
        Me.mnuDepositIncrease_ = New System.Windows.Forms.MenuItem
        Me.MenuItem60 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.mnuPreviewInvoice = New System.Windows.Forms.MenuItem
        Me.MenuItem67 = New System.Windows.Forms.MenuItem
        Me.mnuRequestPreview = New System.Windows.Forms.MenuItem
        Me.mnuPrintPreviewInvoice = New System.Windows.Forms.MenuItem
        Me.MenuItem75 = New System.Windows.Forms.MenuItem
        Me.mnuViewComments = New System.Windows.Forms.MenuItem
        Me.mnuViewOutstandingComments = New System.Windows.Forms.MenuItem
        Me.MenuItem43 = New System.Windows.Forms.MenuItem
        Me.mnuClosePeriod = New System.Windows.Forms.MenuItem
        Me.MenuItem71 = New System.Windows.Forms.MenuItem
        Me.mnuCallBilling = New System.Windows.Forms.MenuItem
        Me.mnuInternetBilling = New System.Windows.Forms.MenuItem
        Me.MenuItem66 = New System.Windows.Forms.MenuItem
        Me.mnuInvoice = New System.Windows.Forms.MenuItem
        Me.mnuRequestInvoice = New System.Windows.Forms.MenuItem
        Me.mnuPrintInvoice = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.mnuSortInvoice = New System.Windows.Forms.MenuItem
        Me.MenuItem79 = New System.Windows.Forms.MenuItem
        Me.mnuArchiveInvoiceData = New System.Windows.Forms.MenuItem
        Me.mnuJournalLine = New System.Windows.Forms.MenuItem
        Me.mnuJournal = New System.Windows.Forms.MenuItem
        Me.mnuNewJournal = New System.Windows.Forms.MenuItem
        Me.mnuSelectJournal = New System.Windows.Forms.MenuItem
        Me.MenuItem89 = New System.Windows.Forms.MenuItem
        Me.mnuMaintainance = New System.Windows.Forms.MenuItem
        Me.mnuArchiveAll = New System.Windows.Forms.MenuItem
        Me.mnuDocument = New System.Windows.Forms.MenuItem
        Me.MenuItem59 = New System.Windows.Forms.MenuItem
        Me.mnuRequestEnqDoc = New System.Windows.Forms.MenuItem
        Me.mnuRequestDoc = New System.Windows.Forms.MenuItem
        Me.mnuRequestSiteDoc = New System.Windows.Forms.MenuItem
        Me.MenuItem96 = New System.Windows.Forms.MenuItem
        Me.mnuDTManualItem = New System.Windows.Forms.MenuItem
        Me.mnuCopyDTManualItem = New System.Windows.Forms.MenuItem
        Me.MenuItem61 = New System.Windows.Forms.MenuItem
        Me.mnuRequestReport = New System.Windows.Forms.MenuItem
        Me.mnuBatchReport = New System.Windows.Forms.MenuItem
        Me.MenuItem86 = New System.Windows.Forms.MenuItem
        Me.mnuViewRequest = New System.Windows.Forms.MenuItem
        Me.MenuItem52 = New System.Windows.Forms.MenuItem
        Me.mnuRequestList = New System.Windows.Forms.MenuItem
        Me.mnuSecurity = New System.Windows.Forms.MenuItem
        Me.mnuAddGroup = New System.Windows.Forms.MenuItem
        Me.mnuEditGroup = New System.Windows.Forms.MenuItem
        Me.MenuItem74 = New System.Windows.Forms.MenuItem
        Me.mnuPassword = New System.Windows.Forms.MenuItem
        Me.MenuItem76 = New System.Windows.Forms.MenuItem
        Me.mnuSecurityMatrix = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.mnuHide = New System.Windows.Forms.MenuItem
        Me.mnuCascade = New System.Windows.Forms.MenuItem
        Me.mnuTest = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.mnuSysInfo = New System.Windows.Forms.MenuItem
        Me.mnuTESTFORM = New System.Windows.Forms.MenuItem
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.OTIISToolBar = New System.Windows.Forms.ToolBar
        Me.ToolBarbtnSave = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnRefresh = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnEnquiry = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnClient = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnPhone = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnTransactio = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnReceipt = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnTimer = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnRequest = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnTravel = New System.Windows.Forms.ToolBarButton
        Me.ToolBarbtnPreview = New System.Windows.Forms.ToolBarButton
        Me.ToolBarImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.OTIISTIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tmrLock = New System.Windows.Forms.Timer(Me.components)
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OTIISMainMenu
        '
        Me.OTIISMainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.mnuTool, Me.mnuUserManagement, Me.mnuClientManagement, Me.mnuDebtors, Me.mnuDocument, Me.mnuSecurity, Me.MenuItem9, Me.MenuItem10, Me.mnuTESTFORM})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSave, Me.mnuRefresh, Me.MenuItem27, Me.mnuExport, Me.MenuItem22, Me.mnuSelectSite, Me.MenuItem63, Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 0
        Me.mnuSave.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuSave.Text = "Save"
        '
        'mnuRefresh
        '
        Me.mnuRefresh.Index = 1
        Me.mnuRefresh.Shortcut = System.Windows.Forms.Shortcut.AltF5
        Me.mnuRefresh.Text = "Refresh"
        '
        'MenuItem27
        '
        Me.MenuItem27.Index = 2
        Me.MenuItem27.Text = "-"
        '
        'mnuExport
        '
        Me.mnuExport.Index = 3
        Me.mnuExport.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuGenerateBackUp, Me.mnuLoadBackUp})
        Me.mnuExport.Text = "Export"
        '
        'mnuGenerateBackUp
        '
        Me.mnuGenerateBackUp.Index = 0
        Me.mnuGenerateBackUp.Text = "Generate Back Up File"
        '
        'mnuLoadBackUp
        '
        Me.mnuLoadBackUp.Index = 1
        Me.mnuLoadBackUp.Text = "Load Back Up File"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 4
        Me.MenuItem22.Text = "-"
        '
        'mnuSelectSite
        '
        Me.mnuSelectSite.Index = 5
        Me.mnuSelectSite.Text = "Change Site"
        '
        'MenuItem63
        '
        Me.MenuItem63.Index = 6
        Me.MenuItem63.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 7
        Me.mnuExit.Shortcut = System.Windows.Forms.Shortcut.AltF4
        Me.mnuExit.Text = "Exit"
        '
        'mnuTool
        '
        Me.mnuTool.Index = 1
        Me.mnuTool.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem3, Me.MenuItem24, Me.MenuItem4, Me.MenuItem25, Me.MenuItem15, Me.MenuItem11, Me.MenuItem8, Me.MenuItem32, Me.MenuItem31, Me.MenuItem36, Me.MenuItem34, Me.mnuVLAN, Me.MenuItem21, Me.MenuItem20, Me.MenuItem26, Me.MenuItem6, Me.MenuItem42, Me.MenuItem49, Me.MenuItem45, Me.MenuItem57, Me.MenuItem73, Me.mnuInternetUsage, Me.MenuItem84, Me.mnuHottdesk, Me.MenuItem115, Me.mnuOfficePreApproval})
        Me.mnuTool.Text = "Tools"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 0
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddActivityGroup, Me.mnuEditActivityGroup})
        Me.MenuItem5.Text = "Activity Group"
        '
        'mnuAddActivityGroup
        '
        Me.mnuAddActivityGroup.Index = 0
        Me.mnuAddActivityGroup.Text = "Add Activity Group"
        '
        'mnuEditActivityGroup
        '
        Me.mnuEditActivityGroup.Index = 1
        Me.mnuEditActivityGroup.Text = "Edit Activity Group"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddInvoiceGroup, Me.mnuEditInvoiceGroup})
        Me.MenuItem3.Text = "Invoice Group"
        '
        'mnuAddInvoiceGroup
        '
        Me.mnuAddInvoiceGroup.Index = 0
        Me.mnuAddInvoiceGroup.Text = "Add Invoice Group"
        '
        'mnuEditInvoiceGroup
        '
        Me.mnuEditInvoiceGroup.Index = 1
        Me.mnuEditInvoiceGroup.Text = "Edit Invoice Group"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 2
        Me.MenuItem24.Text = "-"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddItemMaster, Me.mnuEditItemMaster, Me.MenuItem29, Me.mnuSetPrice, Me.mnuItemOnSite, Me.mnuSetOffset, Me.MenuItem72, Me.mnuItemPriceList, Me.mnuCopyItems, Me.mnuItemAllocationView, Me.MenuItem121, Me.mnuDefaultInvoiceItems})
        Me.MenuItem4.Text = "Item Master"
        '
        'mnuAddItemMaster
        '
        Me.mnuAddItemMaster.Index = 0
        Me.mnuAddItemMaster.Text = "Add Item Master"
        '
        'mnuEditItemMaster
        '
        Me.mnuEditItemMaster.Index = 1
        Me.mnuEditItemMaster.Text = "Edit Item Master"
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 2
        Me.MenuItem29.Text = "-"
        '
        'mnuSetPrice
        '
        Me.mnuSetPrice.Index = 3
        Me.mnuSetPrice.Text = "Set Base Price and Tax"
        '
        'mnuItemOnSite
        '
        Me.mnuItemOnSite.Index = 4
        Me.mnuItemOnSite.Text = "Set Items to Site"
        '
        'mnuSetOffset
        '
        Me.mnuSetOffset.Index = 5
        Me.mnuSetOffset.Text = "Set OffSet for Items"
        '
        'MenuItem72
        '
        Me.MenuItem72.Index = 6
        Me.MenuItem72.Text = "-"
        '
        'mnuItemPriceList
        '
        Me.mnuItemPriceList.Index = 7
        Me.mnuItemPriceList.Text = "Item Price List"
        '
        'mnuCopyItems
        '
        Me.mnuCopyItems.Index = 8
        Me.mnuCopyItems.Text = "Copy Item to Site"
        '
        'mnuItemAllocationView
        '
        Me.mnuItemAllocationView.Index = 9
        Me.mnuItemAllocationView.Text = "Item Allocation View"
        '
        'MenuItem121
        '
        Me.MenuItem121.Index = 10
        Me.MenuItem121.Text = "-"
        '
        'mnuDefaultInvoiceItems
        '
        Me.mnuDefaultInvoiceItems.Index = 11
        Me.mnuDefaultInvoiceItems.Text = "Default Invoice Items"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 4
        Me.MenuItem25.Text = "-"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 5
        Me.MenuItem15.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddCompany, Me.mnuEditCompany})
        Me.MenuItem15.Text = "Company"
        '
        'mnuAddCompany
        '
        Me.mnuAddCompany.Index = 0
        Me.mnuAddCompany.Text = "Add Company"
        '
        'mnuEditCompany
        '
        Me.mnuEditCompany.Index = 1
        Me.mnuEditCompany.Text = "Edit Company"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 6
        Me.MenuItem11.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddLocation, Me.mnuEditLocation, Me.MenuItem93, Me.mnuLocalMarket, Me.MenuItem122, Me.mnuViewCountry, Me.mnuViewCity})
        Me.MenuItem11.Text = "Location"
        '
        'mnuAddLocation
        '
        Me.mnuAddLocation.Index = 0
        Me.mnuAddLocation.Text = "Add Location"
        '
        'mnuEditLocation
        '
        Me.mnuEditLocation.Index = 1
        Me.mnuEditLocation.Text = "Edit  Location"
        '
        'MenuItem93
        '
        Me.MenuItem93.Index = 2
        Me.MenuItem93.Text = "-"
        '
        'mnuLocalMarket
        '
        Me.mnuLocalMarket.Index = 3
        Me.mnuLocalMarket.Text = "Local Market"
        '
        'MenuItem122
        '
        Me.MenuItem122.Index = 4
        Me.MenuItem122.Text = "-"
        '
        'mnuViewCountry
        '
        Me.mnuViewCountry.Index = 5
        Me.mnuViewCountry.Text = "View Country"
        '
        'mnuViewCity
        '
        Me.mnuViewCity.Index = 6
        Me.mnuViewCity.Text = "View City"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 7
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddSite, Me.mnuEditSite, Me.MenuItem95, Me.mnuPeriodStatus, Me.mnuSelectSiteEmail, Me.MenuItem119, Me.mnuSiteContent})
        Me.MenuItem8.Text = "Site"
        '
        'mnuAddSite
        '
        Me.mnuAddSite.Index = 0
        Me.mnuAddSite.Text = "Add Site"
        '
        'mnuEditSite
        '
        Me.mnuEditSite.Index = 1
        Me.mnuEditSite.Text = "Edit Site"
        '
        'MenuItem95
        '
        Me.MenuItem95.Index = 2
        Me.MenuItem95.Text = "-"
        '
        'mnuPeriodStatus
        '
        Me.mnuPeriodStatus.Index = 3
        Me.mnuPeriodStatus.Text = "Period Status"
        '
        'mnuSelectSiteEmail
        '
        Me.mnuSelectSiteEmail.Index = 4
        Me.mnuSelectSiteEmail.Text = "Email Distribution"
        '
        'MenuItem119
        '
        Me.MenuItem119.Index = 5
        Me.MenuItem119.Text = "-"
        '
        'mnuSiteContent
        '
        Me.mnuSiteContent.Index = 6
        Me.mnuSiteContent.Text = "Site Web Content"
        '
        'MenuItem32
        '
        Me.MenuItem32.Index = 8
        Me.MenuItem32.Text = "-"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 9
        Me.MenuItem31.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddSuite, Me.mnuEditSuite, Me.MenuItem99, Me.mnuViewSuite})
        Me.MenuItem31.Text = "Suite"
        '
        'mnuAddSuite
        '
        Me.mnuAddSuite.Index = 0
        Me.mnuAddSuite.Text = "Add Suite"
        '
        'mnuEditSuite
        '
        Me.mnuEditSuite.Index = 1
        Me.mnuEditSuite.Text = "Edit Suite"
        '
        'MenuItem99
        '
        Me.MenuItem99.Index = 2
        Me.MenuItem99.Text = "-"
        '
        'mnuViewSuite
        '
        Me.mnuViewSuite.Index = 3
        Me.mnuViewSuite.Text = "View Suite"
        '
        'MenuItem36
        '
        Me.MenuItem36.Index = 10
        Me.MenuItem36.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddVirtual, Me.mnuEditVirtual, Me.MenuItem28, Me.mnuSetUpVirtual, Me.MenuItem105, Me.mnuSelectProduct, Me.mnuViewVirtualPackage, Me.mnuSelectPromotion, Me.MenuItem117, Me.mnuVirtualSetUpFee})
        Me.MenuItem36.Text = "Virtual Office"
        '
        'mnuAddVirtual
        '
        Me.mnuAddVirtual.Index = 0
        Me.mnuAddVirtual.Text = "Add Virtual Office"
        '
        'mnuEditVirtual
        '
        Me.mnuEditVirtual.Index = 1
        Me.mnuEditVirtual.Text = "Edit Virtual Office"
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 2
        Me.MenuItem28.Text = "-"
        '
        'mnuSetUpVirtual
        '
        Me.mnuSetUpVirtual.Index = 3
        Me.mnuSetUpVirtual.Text = "Set Up Virtual Office"
        '
        'MenuItem105
        '
        Me.MenuItem105.Index = 4
        Me.MenuItem105.Text = "-"
        '
        'mnuSelectProduct
        '
        Me.mnuSelectProduct.Index = 5
        Me.mnuSelectProduct.Text = "View Online Product"
        '
        'mnuViewVirtualPackage
        '
        Me.mnuViewVirtualPackage.Index = 6
        Me.mnuViewVirtualPackage.Text = "View Packaged Product"
        '
        'mnuSelectPromotion
        '
        Me.mnuSelectPromotion.Index = 7
        Me.mnuSelectPromotion.Text = "View Current Promotion"
        '
        'MenuItem117
        '
        Me.MenuItem117.Index = 8
        Me.MenuItem117.Text = "-"
        '
        'mnuVirtualSetUpFee
        '
        Me.mnuVirtualSetUpFee.Index = 9
        Me.mnuVirtualSetUpFee.Text = "View Online Set Up Fee"
        '
        'MenuItem34
        '
        Me.MenuItem34.Index = 11
        Me.MenuItem34.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEditExtension, Me.mnuExtensionPool})
        Me.MenuItem34.Text = "Extension"
        '
        'mnuEditExtension
        '
        Me.mnuEditExtension.Index = 0
        Me.mnuEditExtension.Text = "Update Extension"
        '
        'mnuExtensionPool
        '
        Me.mnuExtensionPool.Index = 1
        Me.mnuExtensionPool.Text = "Online Extension Pool"
        '
        'mnuVLAN
        '
        Me.mnuVLAN.Index = 12
        Me.mnuVLAN.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuVLANUpdate})
        Me.mnuVLAN.Text = "VLAN"
        '
        'mnuVLANUpdate
        '
        Me.mnuVLANUpdate.Index = 0
        Me.mnuVLANUpdate.Text = "VLAN Update"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 13
        Me.MenuItem21.Text = "-"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 14
        Me.MenuItem20.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddTaskGroup, Me.mnuEditTaskGroup, Me.MenuItem30, Me.mnuSetTaskOffset, Me.MenuItem35, Me.mnuStandardCode, Me.mnuViewStandardDescription})
        Me.MenuItem20.Text = "Task Timer"
        '
        'mnuAddTaskGroup
        '
        Me.mnuAddTaskGroup.Index = 0
        Me.mnuAddTaskGroup.Text = "Add Task Timer Group"
        '
        'mnuEditTaskGroup
        '
        Me.mnuEditTaskGroup.Index = 1
        Me.mnuEditTaskGroup.Text = "Edit Task Timer Group"
        '
        'MenuItem30
        '
        Me.MenuItem30.Index = 2
        Me.MenuItem30.Text = "-"
        '
        'mnuSetTaskOffset
        '
        Me.mnuSetTaskOffset.Index = 3
        Me.mnuSetTaskOffset.Text = "Task Timer Pricing Offset"
        '
        'MenuItem35
        '
        Me.MenuItem35.Index = 4
        Me.MenuItem35.Text = "-"
        '
        'mnuStandardCode
        '
        Me.mnuStandardCode.Index = 5
        Me.mnuStandardCode.Text = "New Standard Code"
        '
        'mnuViewStandardDescription
        '
        Me.mnuViewStandardDescription.Index = 6
        Me.mnuViewStandardDescription.Text = "Standard Description"
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 15
        Me.MenuItem26.Text = "-"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 16
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddTax, Me.mnuEditTax, Me.MenuItem38, Me.mnuViewTaxRate, Me.MenuItem19, Me.mnuAddWithHoldingTax, Me.mnuEditWithHoldingTax, Me.MenuItem70, Me.mnuWithHoldingTax, Me.MenuItem106, Me.mnuSelectServiceTax, Me.mnuViewServiceTaxRate, Me.MenuItem123, Me.mnuTaxRegion, Me.mnuRegionalTax, Me.mnuRegionalTaxRate, Me.mnuSetRegionalTaxRateForItems, Me.MenuItem124, Me.mnuTaxAdjustment})
        Me.MenuItem6.Text = "Tax"
        '
        'mnuAddTax
        '
        Me.mnuAddTax.Index = 0
        Me.mnuAddTax.Text = "Add Tax Code"
        '
        'mnuEditTax
        '
        Me.mnuEditTax.Index = 1
        Me.mnuEditTax.Text = "Edit Tax Code"
        '
        'MenuItem38
        '
        Me.MenuItem38.Index = 2
        Me.MenuItem38.Text = "-"
        '
        'mnuViewTaxRate
        '
        Me.mnuViewTaxRate.Index = 3
        Me.mnuViewTaxRate.Text = "Tax Rate"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 4
        Me.MenuItem19.Text = "-"
        '
        'mnuAddWithHoldingTax
        '
        Me.mnuAddWithHoldingTax.Index = 5
        Me.mnuAddWithHoldingTax.Text = "Add Withholding Tax Code"
        '
        'mnuEditWithHoldingTax
        '
        Me.mnuEditWithHoldingTax.Index = 6
        Me.mnuEditWithHoldingTax.Text = "Edit Withholding Tax Code"
        '
        'MenuItem70
        '
        Me.MenuItem70.Index = 7
        Me.MenuItem70.Text = "-"
        '
        'mnuWithHoldingTax
        '
        Me.mnuWithHoldingTax.Index = 8
        Me.mnuWithHoldingTax.Text = "With Holding Tax Rate"
        '
        'MenuItem106
        '
        Me.MenuItem106.Index = 9
        Me.MenuItem106.Text = "-"
        '
        'mnuSelectServiceTax
        '
        Me.mnuSelectServiceTax.Index = 10
        Me.mnuSelectServiceTax.Text = "View Service Tax"
        '
        'mnuViewServiceTaxRate
        '
        Me.mnuViewServiceTaxRate.Index = 11
        Me.mnuViewServiceTaxRate.Text = "View Service Tax Rate"
        '
        'MenuItem123
        '
        Me.MenuItem123.Index = 12
        Me.MenuItem123.Text = "-"
        '
        'mnuTaxRegion
        '
        Me.mnuTaxRegion.Index = 13
        Me.mnuTaxRegion.Text = "Tax Region"
        '
        'mnuRegionalTax
        '
        Me.mnuRegionalTax.Index = 14
        Me.mnuRegionalTax.Text = "Regional Tax Code"
        '
        'mnuRegionalTaxRate
        '
        Me.mnuRegionalTaxRate.Index = 15
        Me.mnuRegionalTaxRate.Text = "Regional Tax Rate"
        '
        'mnuSetRegionalTaxRateForItems
        '
        Me.mnuSetRegionalTaxRateForItems.Index = 16
        Me.mnuSetRegionalTaxRateForItems.Text = "Set Tax Rate For Regional Items"
        '
        'MenuItem124
        '
        Me.MenuItem124.Index = 17
        Me.MenuItem124.Text = "-"
        '
        'mnuTaxAdjustment
        '
        Me.mnuTaxAdjustment.Index = 18
        Me.mnuTaxAdjustment.Text = "Tax Adjustment"
        '
        'MenuItem42
        '
        Me.MenuItem42.Index = 17
        Me.MenuItem42.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInterestRate})
        Me.MenuItem42.Text = "Interest Charge"
        '
        'mnuInterestRate
        '
        Me.mnuInterestRate.Index = 0
        Me.mnuInterestRate.Text = "Set Interest Rate"
        '
        'MenuItem49
        '
        Me.MenuItem49.Index = 18
        Me.MenuItem49.Text = "-"
        '
        'MenuItem45
        '
        Me.MenuItem45.Index = 19
        Me.MenuItem45.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddCourier, Me.mnuEditCourier, Me.MenuItem48, Me.mnuZone, Me.mnuWeight})
        Me.MenuItem45.Text = "Courier Matrix"
        '
        'mnuAddCourier
        '
        Me.mnuAddCourier.Index = 0
        Me.mnuAddCourier.Text = "Add Courier"
        '
        'mnuEditCourier
        '
        Me.mnuEditCourier.Index = 1
        Me.mnuEditCourier.Text = "Edit Courier"
        '
        'MenuItem48
        '
        Me.MenuItem48.Index = 2
        Me.MenuItem48.Text = "-"
        '
        'mnuZone
        '
        Me.mnuZone.Index = 3
        Me.mnuZone.Text = "Courier Zone"
        '
        'mnuWeight
        '
        Me.mnuWeight.Index = 4
        Me.mnuWeight.Text = "Courier Weight"
        '
        'MenuItem57
        '
        Me.MenuItem57.Index = 20
        Me.MenuItem57.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExchangeRate, Me.mnuSubmitExchageRate, Me.MenuItem104, Me.mnuExchangeHistory})
        Me.MenuItem57.Text = "Exchange Rate"
        '
        'mnuExchangeRate
        '
        Me.mnuExchangeRate.Index = 0
        Me.mnuExchangeRate.Text = "View Exchange Rate"
        '
        'mnuSubmitExchageRate
        '
        Me.mnuSubmitExchageRate.Index = 1
        Me.mnuSubmitExchageRate.Text = "Upload Current Rate"
        '
        'MenuItem104
        '
        Me.MenuItem104.Index = 2
        Me.MenuItem104.Text = "-"
        '
        'mnuExchangeHistory
        '
        Me.mnuExchangeHistory.Index = 3
        Me.mnuExchangeHistory.Text = "View Past Exchange Rate"
        '
        'MenuItem73
        '
        Me.MenuItem73.Index = 21
        Me.MenuItem73.Text = "-"
        '
        'mnuInternetUsage
        '
        Me.mnuInternetUsage.Index = 22
        Me.mnuInternetUsage.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSelectBillingPeriod, Me.mnuPostNetTransaction})
        Me.mnuInternetUsage.Text = "Internet Billing"
        '
        'mnuSelectBillingPeriod
        '
        Me.mnuSelectBillingPeriod.Index = 0
        Me.mnuSelectBillingPeriod.Text = "Billing Period"
        '
        'mnuPostNetTransaction
        '
        Me.mnuPostNetTransaction.Index = 1
        Me.mnuPostNetTransaction.Text = "Post Transactions"
        '
        'MenuItem84
        '
        Me.MenuItem84.Index = 23
        Me.MenuItem84.Text = "-"
        '
        'mnuHottdesk
        '
        Me.mnuHottdesk.Index = 24
        Me.mnuHottdesk.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuViewBookingRules, Me.MenuItem94, Me.mnuHottdeskService, Me.mnuHottdeskPackage, Me.MenuItem92, Me.mnuUpdateDataVer})
        Me.mnuHottdesk.Text = "Obretro Online"
        '
        'mnuViewBookingRules
        '
        Me.mnuViewBookingRules.Index = 0
        Me.mnuViewBookingRules.Text = "View Booking Rules"
        '
        'MenuItem94
        '
        Me.MenuItem94.Index = 1
        Me.MenuItem94.Text = "-"
        '
        'mnuHottdeskService
        '
        Me.mnuHottdeskService.Index = 2
        Me.mnuHottdeskService.Text = "View Hottdesk Services"
        '
        'mnuHottdeskPackage
        '
        Me.mnuHottdeskPackage.Index = 3
        Me.mnuHottdeskPackage.Text = "View Hottdesk Packages"
        '
        'MenuItem92
        '
        Me.MenuItem92.Index = 4
        Me.MenuItem92.Text = "-"
        '
        'mnuUpdateDataVer
        '
        Me.mnuUpdateDataVer.Index = 5
        Me.mnuUpdateDataVer.ShowShortcut = False
        Me.mnuUpdateDataVer.Text = "Update cache version"
        '
        'MenuItem115
        '
        Me.MenuItem115.Index = 25
        Me.MenuItem115.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLoadDebtorsFile, Me.mnuBuildCompasion})
        Me.MenuItem115.Text = "Group Comparison"
        '
        'mnuLoadDebtorsFile
        '
        Me.mnuLoadDebtorsFile.Index = 0
        Me.mnuLoadDebtorsFile.Text = "Load Debtors File"
        '
        'mnuBuildCompasion
        '
        Me.mnuBuildCompasion.Index = 1
        Me.mnuBuildCompasion.Text = "Build Comparison Data"
        '
        'mnuOfficePreApproval
        '
        Me.mnuOfficePreApproval.Index = 26
        Me.mnuOfficePreApproval.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRegisterOfficeDiscountCode, Me.mnuViewOfficeDiscountCode})
        Me.mnuOfficePreApproval.Text = "Discount Code"
        '
        'mnuRegisterOfficeDiscountCode
        '
        Me.mnuRegisterOfficeDiscountCode.Index = 0
        Me.mnuRegisterOfficeDiscountCode.Text = "Register Office Discount Code"
        '
        'mnuViewOfficeDiscountCode
        '
        Me.mnuViewOfficeDiscountCode.Index = 1
        Me.mnuViewOfficeDiscountCode.Text = "View Office Discount Code"
        '
        'mnuUserManagement
        '
        Me.mnuUserManagement.Index = 2
        Me.mnuUserManagement.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddUser, Me.mnuEditUser, Me.MenuItem14, Me.mnuAllocateUser})
        Me.mnuUserManagement.Text = "User Management"
        '
        'mnuAddUser
        '
        Me.mnuAddUser.Index = 0
        Me.mnuAddUser.Text = "Add User"
        '
        'mnuEditUser
        '
        Me.mnuEditUser.Index = 1
        Me.mnuEditUser.Text = "Edit User"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 2
        Me.MenuItem14.Text = "-"
        '
        'mnuAllocateUser
        '
        Me.mnuAllocateUser.Index = 3
        Me.mnuAllocateUser.Text = "Allocate User"
        '
        'mnuClientManagement
        '
        Me.mnuClientManagement.Index = 3
        Me.mnuClientManagement.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem40, Me.mnuClient, Me.MenuItem50, Me.MenuItem7, Me.MenuItem54, Me.MenuItem44, Me.MenuItem51, Me.MenuItem53, Me.MenuItem64, Me.menuItem62, Me.MenuItem82, Me.mnuVirtualAllocation, Me.MenuItem101, Me.MenuItem103})
        Me.mnuClientManagement.Text = "Client Management"
        '
        'MenuItem40
        '
        Me.MenuItem40.Index = 0
        Me.MenuItem40.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNewProspect, Me.mnuViewProspect, Me.MenuItem87, Me.mnuProposalItem, Me.MenuItem109, Me.mnuViewOnlineEnquiry, Me.MenuItem118, Me.MenuItem125, Me.mnuViewFreeTrial, Me.MenuItem120, Me.mnuProposedTenancy})
        Me.MenuItem40.Text = "Opportunity"
        '
        'mnuNewProspect
        '
        Me.mnuNewProspect.Index = 0
        Me.mnuNewProspect.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.mnuNewProspect.Text = "New &Opportunity"
        Me.mnuNewProspect.Visible = False
        '
        'mnuViewProspect
        '
        Me.mnuViewProspect.Index = 1
        Me.mnuViewProspect.Text = "View Opportunities"
        '
        'MenuItem87
        '
        Me.MenuItem87.Index = 2
        Me.MenuItem87.Text = "-"
        '
        'mnuProposalItem
        '
        Me.mnuProposalItem.Index = 3
        Me.mnuProposalItem.Text = "Set Proposal Item"
        '
        'MenuItem109
        '
        Me.MenuItem109.Index = 4
        Me.MenuItem109.Text = "-"
        '
        'mnuViewOnlineEnquiry
        '
        Me.mnuViewOnlineEnquiry.Index = 5
        Me.mnuViewOnlineEnquiry.Text = "View Internet Leads"
        '
        'MenuItem118
        '
        Me.MenuItem118.Index = 6
        Me.MenuItem118.Text = "-"
        '
        'MenuItem125
        '
        Me.MenuItem125.Index = 7
        Me.MenuItem125.Text = "-"
        Me.MenuItem125.Visible = False
        '
        'mnuViewFreeTrial
        '
        Me.mnuViewFreeTrial.Index = 8
        Me.mnuViewFreeTrial.Text = "View Free Trials"
        '
        'MenuItem120
        '
        Me.MenuItem120.Index = 9
        Me.MenuItem120.Text = "-"
        '
        'mnuProposedTenancy
        '
        Me.mnuProposedTenancy.Index = 10
        Me.mnuProposedTenancy.Text = "View Proposed Tenancy"
        '
        'mnuClient
        '
        Me.mnuClient.Index = 1
        Me.mnuClient.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddClient, Me.mnuClientWizard, Me.MenuItem39, Me.mnuViewClient, Me.mnuTerminate, Me.MenuItem55, Me.mnuTravellingClient, Me.mnuDeliveryOption, Me.MenuItem80, Me.mnuArchiveClient, Me.mnuMarkUpExempt, Me.MenuItem102, Me.mnuGlobalClientSearch, Me.MenuItem116, Me.mnuViewGlobalClientLink, Me.mnuViewContact})
        Me.mnuClient.Text = "Client"
        '
        'mnuAddClient
        '
        Me.mnuAddClient.Index = 0
        Me.mnuAddClient.Shortcut = System.Windows.Forms.Shortcut.CtrlL
        Me.mnuAddClient.Text = "New C&lient"
        Me.mnuAddClient.Visible = False
        '
        'mnuClientWizard
        '
        Me.mnuClientWizard.Index = 1
        Me.mnuClientWizard.Text = "Client Set Up Wizard"
        Me.mnuClientWizard.Visible = False
        '
        'MenuItem39
        '
        Me.MenuItem39.Index = 2
        Me.MenuItem39.Text = "-"
        Me.MenuItem39.Visible = False
        '
        'mnuViewClient
        '
        Me.mnuViewClient.Index = 3
        Me.mnuViewClient.Text = "View Client"
        '
        'mnuTerminate
        '
        Me.mnuTerminate.Index = 4
        Me.mnuTerminate.Text = "Terminate Recurring Charge"
        '
        'MenuItem55
        '
        Me.MenuItem55.Index = 5
        Me.MenuItem55.Text = "-"
        '
        'mnuTravellingClient
        '
        Me.mnuTravellingClient.Index = 6
        Me.mnuTravellingClient.Text = "View Traveling Clients"
        '
        'mnuDeliveryOption
        '
        Me.mnuDeliveryOption.Index = 7
        Me.mnuDeliveryOption.Text = "Invoice Delivery Matrix"
        '
        'MenuItem80
        '
        Me.MenuItem80.Index = 8
        Me.MenuItem80.Text = "-"
        '
        'mnuArchiveClient
        '
        Me.mnuArchiveClient.Index = 9
        Me.mnuArchiveClient.Text = "View Archived Client"
        '
        'mnuMarkUpExempt
        '
        Me.mnuMarkUpExempt.Index = 10
        Me.mnuMarkUpExempt.Text = "View Exempted Clients"
        '
        'MenuItem102
        '
        Me.MenuItem102.Index = 11
        Me.MenuItem102.Text = "-"
        '
        'mnuGlobalClientSearch
        '
        Me.mnuGlobalClientSearch.Index = 12
        Me.mnuGlobalClientSearch.Text = "Global Client Search"
        '
        'MenuItem116
        '
        Me.MenuItem116.Index = 13
        Me.MenuItem116.Text = "-"
        '
        'mnuViewGlobalClientLink
        '
        Me.mnuViewGlobalClientLink.Index = 14
        Me.mnuViewGlobalClientLink.Text = "View Global Client "
        '
        'mnuViewContact
        '
        Me.mnuViewContact.Index = 15
        Me.mnuViewContact.Text = "View Contact (VCLS)"
        '
        'MenuItem50
        '
        Me.MenuItem50.Index = 2
        Me.MenuItem50.Text = "-"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 3
        Me.MenuItem7.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuViewAddress, Me.mnuAddressFile})
        Me.MenuItem7.Text = "Address Master"
        '
        'mnuViewAddress
        '
        Me.mnuViewAddress.Index = 0
        Me.mnuViewAddress.Text = "View &Address"
        '
        'mnuAddressFile
        '
        Me.mnuAddressFile.Index = 1
        Me.mnuAddressFile.Text = "Export Address Master"
        '
        'MenuItem54
        '
        Me.MenuItem54.Index = 4
        Me.MenuItem54.Text = "-"
        '
        'MenuItem44
        '
        Me.MenuItem44.Index = 5
        Me.MenuItem44.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuViewAllocation, Me.mnuActiveExtension, Me.MenuItem78, Me.mnuTeamExtension, Me.MenuItem110, Me.mnuRegExt, Me.mnuRemovePhone, Me.MenuItem113, Me.mnuDashboard, Me.mnuDial1, Me.mnuCallForward})
        Me.MenuItem44.Text = "Phone Extension"
        '
        'mnuViewAllocation
        '
        Me.mnuViewAllocation.Index = 0
        Me.mnuViewAllocation.Text = "Extension Allocation"
        '
        'mnuActiveExtension
        '
        Me.mnuActiveExtension.Index = 1
        Me.mnuActiveExtension.Text = "Active Extension"
        '
        'MenuItem78
        '
        Me.MenuItem78.Index = 2
        Me.MenuItem78.Text = "-"
        '
        'mnuTeamExtension
        '
        Me.mnuTeamExtension.Index = 3
        Me.mnuTeamExtension.Text = "Team Extensions"
        '
        'MenuItem110
        '
        Me.MenuItem110.Index = 4
        Me.MenuItem110.Text = "-"
        '
        'mnuRegExt
        '
        Me.mnuRegExt.Index = 5
        Me.mnuRegExt.Text = "Register Virtual Phone"
        '
        'mnuRemovePhone
        '
        Me.mnuRemovePhone.Index = 6
        Me.mnuRemovePhone.Text = "Clear from Call Manager"
        '
        'MenuItem113
        '
        Me.MenuItem113.Index = 7
        Me.MenuItem113.Text = "-"
        '
        'mnuDashboard
        '
        Me.mnuDashboard.Index = 8
        Me.mnuDashboard.Text = "View WorkSmart"
        '
        'mnuDial1
        '
        Me.mnuDial1.Index = 9
        Me.mnuDial1.Text = "View Dial 1"
        '
        'mnuCallForward
        '
        Me.mnuCallForward.Index = 10
        Me.mnuCallForward.Text = "Set Call Forward All"
        '
        'MenuItem51
        '
        Me.MenuItem51.Index = 6
        Me.MenuItem51.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSuiteAllocation, Me.mnuActiveSuite, Me.MenuItem65, Me.mnuReviewLease})
        Me.MenuItem51.Text = "Suite "
        '
        'mnuSuiteAllocation
        '
        Me.mnuSuiteAllocation.Index = 0
        Me.mnuSuiteAllocation.Text = "Suite Allocation"
        '
        'mnuActiveSuite
        '
        Me.mnuActiveSuite.Index = 1
        Me.mnuActiveSuite.Text = "Active Suite"
        '
        'MenuItem65
        '
        Me.MenuItem65.Index = 2
        Me.MenuItem65.Text = "-"
        '
        'mnuReviewLease
        '
        Me.mnuReviewLease.Index = 3
        Me.mnuReviewLease.Text = "Review Rent"
        '
        'MenuItem53
        '
        Me.MenuItem53.Index = 7
        Me.MenuItem53.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuVLANAllocation, Me.mnuActiveVLAN, Me.MenuItem77, Me.mnuBillingInfo, Me.MenuItem98, Me.mnuViewWirelessUser})
        Me.MenuItem53.Text = "Internet"
        '
        'mnuVLANAllocation
        '
        Me.mnuVLANAllocation.Index = 0
        Me.mnuVLANAllocation.Text = "Internet Allocation"
        '
        'mnuActiveVLAN
        '
        Me.mnuActiveVLAN.Index = 1
        Me.mnuActiveVLAN.Text = "Active VLAN"
        '
        'MenuItem77
        '
        Me.MenuItem77.Index = 2
        Me.MenuItem77.Text = "-"
        '
        'mnuBillingInfo
        '
        Me.mnuBillingInfo.Index = 3
        Me.mnuBillingInfo.Text = "Billing Rates"
        '
        'MenuItem98
        '
        Me.MenuItem98.Index = 4
        Me.MenuItem98.Text = "-"
        '
        'mnuViewWirelessUser
        '
        Me.mnuViewWirelessUser.Index = 5
        Me.mnuViewWirelessUser.Text = "Wireless Service"
        '
        'MenuItem64
        '
        Me.MenuItem64.Index = 8
        Me.MenuItem64.Text = "-"
        '
        'menuItem62
        '
        Me.menuItem62.Index = 9
        Me.menuItem62.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHottdeskAllocation, Me.mnuHottdeskAccount, Me.MenuItem83, Me.mnuFAXPINCode, Me.MenuItem85, Me.mnuObretroTeam, Me.MenuItem91, Me.mnuViewResource, Me.mnuAfterHourCharge, Me.mnuBookingRule, Me.MenuItem100, Me.mnuGlobalUserSearch, Me.MenuItem111, Me.mnuClientDiskUsage, Me.mnuSMS})
        Me.menuItem62.Text = "Obretro Online"
        '
        'mnuHottdeskAllocation
        '
        Me.mnuHottdeskAllocation.Index = 0
        Me.mnuHottdeskAllocation.Text = "Recurring Allocation"
        '
        'mnuHottdeskAccount
        '
        Me.mnuHottdeskAccount.Index = 1
        Me.mnuHottdeskAccount.Text = "Obretro Online Account"
        '
        'MenuItem83
        '
        Me.MenuItem83.Index = 2
        Me.MenuItem83.Text = "-"
        '
        'mnuFAXPINCode
        '
        Me.mnuFAXPINCode.Index = 3
        Me.mnuFAXPINCode.Text = "FAX and PIN Code"
        '
        'MenuItem85
        '
        Me.MenuItem85.Index = 4
        Me.MenuItem85.Text = "-"
        '
        'mnuObretroTeam
        '
        Me.mnuObretroTeam.Index = 5
        Me.mnuObretroTeam.Text = "Your Obretro Team "
        '
        'MenuItem91
        '
        Me.MenuItem91.Index = 6
        Me.MenuItem91.Text = "-"
        '
        'mnuViewResource
        '
        Me.mnuViewResource.Index = 7
        Me.mnuViewResource.Text = "View Resource"
        '
        'mnuAfterHourCharge
        '
        Me.mnuAfterHourCharge.Index = 8
        Me.mnuAfterHourCharge.Text = "View Charge Rule"
        '
        'mnuBookingRule
        '
        Me.mnuBookingRule.Index = 9
        Me.mnuBookingRule.Text = "View Booking Rules"
        '
        'MenuItem100
        '
        Me.MenuItem100.Index = 10
        Me.MenuItem100.Text = "-"
        '
        'mnuGlobalUserSearch
        '
        Me.mnuGlobalUserSearch.Index = 11
        Me.mnuGlobalUserSearch.Text = "Global User Search"
        '
        'MenuItem111
        '
        Me.MenuItem111.Index = 12
        Me.MenuItem111.Text = "-"
        '
        'mnuClientDiskUsage
        '
        Me.mnuClientDiskUsage.Index = 13
        Me.mnuClientDiskUsage.Text = "Disk Usage Billing Rate"
        '
        'mnuSMS
        '
        Me.mnuSMS.Index = 14
        Me.mnuSMS.Text = "SMS Service"
        '
        'MenuItem82
        '
        Me.MenuItem82.Index = 10
        Me.MenuItem82.Text = "-"
        '
        'mnuVirtualAllocation
        '
        Me.mnuVirtualAllocation.Index = 11
        Me.mnuVirtualAllocation.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuVirtualOfficeAllocation, Me.MenuItem90, Me.mnuSelectVirtualSales, Me.mnuLoyaltyCredit, Me.MenuItem107, Me.mnuOnlineSale})
        Me.mnuVirtualAllocation.Text = "Virtual Office"
        '
        'mnuVirtualOfficeAllocation
        '
        Me.mnuVirtualOfficeAllocation.Index = 0
        Me.mnuVirtualOfficeAllocation.Text = "Virtual Office Allocation"
        '
        'MenuItem90
        '
        Me.MenuItem90.Index = 1
        Me.MenuItem90.Text = "-"
        '
        'mnuSelectVirtualSales
        '
        Me.mnuSelectVirtualSales.Index = 2
        Me.mnuSelectVirtualSales.Text = "Virtual Sales Records"
        '
        'mnuLoyaltyCredit
        '
        Me.mnuLoyaltyCredit.Index = 3
        Me.mnuLoyaltyCredit.Text = "View Loyalty Credit"
        '
        'MenuItem107
        '
        Me.MenuItem107.Index = 4
        Me.MenuItem107.Text = "-"
        Me.MenuItem107.Visible = False
        '
        'mnuOnlineSale
        '
        Me.mnuOnlineSale.Index = 5
        Me.mnuOnlineSale.Text = "View Online Sales"
        Me.mnuOnlineSale.Visible = False
        '
        'MenuItem101
        '
        Me.MenuItem101.Index = 12
        Me.MenuItem101.Text = "-"
        '
        'MenuItem103
        '
        Me.MenuItem103.Index = 13
        Me.MenuItem103.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBookingView, Me.mnuOnlineBookingView})
        Me.MenuItem103.Text = "Online Booking "
        '
        'mnuBookingView
        '
        Me.mnuBookingView.Index = 0
        Me.mnuBookingView.Text = "View Bookings"
        '
        'mnuOnlineBookingView
        '
        Me.mnuOnlineBookingView.Index = 1
        Me.mnuOnlineBookingView.Text = "New Bookings Form TEST"
        '
        'mnuDebtors
        '
        Me.mnuDebtors.Index = 4
        Me.mnuDebtors.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem33, Me.MenuItem2, Me.MenuItem41, Me.mnuTaskTimer, Me.MenuItem12, Me.MenuItem58, Me.MenuItem46, Me.MenuItem47, Me.MenuItem60, Me.MenuItem18, Me.MenuItem43, Me.MenuItem66, Me.mnuInvoice, Me.mnuJournalLine, Me.mnuJournal, Me.MenuItem89, Me.mnuMaintainance})
        Me.mnuDebtors.Text = "Debtors"
        '
        'MenuItem33
        '
        Me.MenuItem33.Index = 0
        Me.MenuItem33.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTransaction, Me.mnuCourierTransaction, Me.MenuItem56, Me.mnuTravelTransaction, Me.MenuItem68, Me.mnuBatchTransaction, Me.mnuViewTransaction, Me.MenuItem88, Me.mnuBookingTransaction})
        Me.MenuItem33.Text = "Transaction"
        '
        'mnuTransaction
        '
        Me.mnuTransaction.Index = 0
        Me.mnuTransaction.Shortcut = System.Windows.Forms.Shortcut.CtrlT
        Me.mnuTransaction.Text = "Enter &Transaction"
        '
        'mnuCourierTransaction
        '
        Me.mnuCourierTransaction.Index = 1
        Me.mnuCourierTransaction.Text = "Courier Transaction"
        '
        'MenuItem56
        '
        Me.MenuItem56.Index = 2
        Me.MenuItem56.Text = "-"
        '
        'mnuTravelTransaction
        '
        Me.mnuTravelTransaction.Index = 3
        Me.mnuTravelTransaction.Text = "Travelling Client Transaction"
        '
        'MenuItem68
        '
        Me.MenuItem68.Index = 4
        Me.MenuItem68.Text = "-"
        '
        'mnuBatchTransaction
        '
        Me.mnuBatchTransaction.Index = 5
        Me.mnuBatchTransaction.Text = "Batch Transaction"
        '
        'mnuViewTransaction
        '
        Me.mnuViewTransaction.Index = 6
        Me.mnuViewTransaction.Text = "Transactions Enquiry"
        '
        'MenuItem88
        '
        Me.MenuItem88.Index = 7
        Me.MenuItem88.Text = "-"
        '
        'mnuBookingTransaction
        '
        Me.mnuBookingTransaction.Index = 8
        Me.mnuBookingTransaction.Text = "Booking Transaction"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProcessRec, Me.mnuViewRecurringCharge, Me.MenuItem81, Me.mnuGlobalMarkup, Me.mnuViewMarkUp})
        Me.MenuItem2.Text = "Recurring Charge"
        '
        'mnuProcessRec
        '
        Me.mnuProcessRec.Index = 0
        Me.mnuProcessRec.Text = "Process Recurring Charge"
        '
        'mnuViewRecurringCharge
        '
        Me.mnuViewRecurringCharge.Index = 1
        Me.mnuViewRecurringCharge.Text = "View Recurring Charge"
        '
        'MenuItem81
        '
        Me.MenuItem81.Index = 2
        Me.MenuItem81.Text = "-"
        '
        'mnuGlobalMarkup
        '
        Me.mnuGlobalMarkup.Index = 3
        Me.mnuGlobalMarkup.Text = "Mark Up for Recurring Items"
        '
        'mnuViewMarkUp
        '
        Me.mnuViewMarkUp.Index = 4
        Me.mnuViewMarkUp.Text = "View Mark Up Exemption"
        '
        'MenuItem41
        '
        Me.MenuItem41.Index = 2
        Me.MenuItem41.Text = "-"
        '
        'mnuTaskTimer
        '
        Me.mnuTaskTimer.Index = 3
        Me.mnuTaskTimer.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRunTaskTimer, Me.MenuItem23, Me.mnuSelectTaskRecord})
        Me.mnuTaskTimer.Text = "Task Timer"
        '
        'mnuRunTaskTimer
        '
        Me.mnuRunTaskTimer.Index = 0
        Me.mnuRunTaskTimer.Text = "Run Task Timer"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 1
        Me.MenuItem23.Text = "-"
        '
        'mnuSelectTaskRecord
        '
        Me.mnuSelectTaskRecord.Index = 2
        Me.mnuSelectTaskRecord.Text = "View Task Records"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 4
        Me.MenuItem12.Text = "-"
        '
        'MenuItem58
        '
        Me.MenuItem58.Index = 5
        Me.MenuItem58.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddReceipt, Me.mnuEditReceipt, Me.MenuItem17, Me.mnuDishonour, Me.MenuItem69, Me.mnuPaymentCSV, Me.mnuBatchReceipt, Me.mnuBatchWithHoldingTax, Me.MenuItem114, Me.mnuCurrentCreditCardPayment, Me.mnuNewClientCCPayment, Me.mnuEndOfMonthCCPayment, Me.mnuViewCreditCardPaymentResult})
        Me.MenuItem58.Text = "Receipt"
        '
        'mnuAddReceipt
        '
        Me.mnuAddReceipt.Index = 0
        Me.mnuAddReceipt.Shortcut = System.Windows.Forms.Shortcut.CtrlR
        Me.mnuAddReceipt.Text = "Enter &Receipt"
        '
        'mnuEditReceipt
        '
        Me.mnuEditReceipt.Index = 1
        Me.mnuEditReceipt.Text = "View Receipt"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 2
        Me.MenuItem17.Text = "-"
        '
        'mnuDishonour
        '
        Me.mnuDishonour.Index = 3
        Me.mnuDishonour.Text = "Negative Receipt"
        '
        'MenuItem69
        '
        Me.MenuItem69.Index = 4
        Me.MenuItem69.Text = "-"
        '
        'mnuPaymentCSV
        '
        Me.mnuPaymentCSV.Index = 5
        Me.mnuPaymentCSV.Text = "Export Proposed Payment "
        '
        'mnuBatchReceipt
        '
        Me.mnuBatchReceipt.Index = 6
        Me.mnuBatchReceipt.Text = "Batch Receipting "
        '
        'mnuBatchWithHoldingTax
        '
        Me.mnuBatchWithHoldingTax.Index = 7
        Me.mnuBatchWithHoldingTax.Text = "Batch W/H Tax Receipting"
        '
        'MenuItem114
        '
        Me.MenuItem114.Index = 8
        Me.MenuItem114.Text = "-"
        '
        'mnuCurrentCreditCardPayment
        '
        Me.mnuCurrentCreditCardPayment.Index = 9
        Me.mnuCurrentCreditCardPayment.Text = "Current Client CC Payment"
        '
        'mnuNewClientCCPayment
        '
        Me.mnuNewClientCCPayment.Index = 10
        Me.mnuNewClientCCPayment.Text = "New Client CC Payment"
        Me.mnuNewClientCCPayment.Visible = False
        '
        'mnuEndOfMonthCCPayment
        '
        Me.mnuEndOfMonthCCPayment.Index = 11
        Me.mnuEndOfMonthCCPayment.Text = "Batch Credit Card Processing"
        '
        'mnuViewCreditCardPaymentResult
        '
        Me.mnuViewCreditCardPaymentResult.Index = 12
        Me.mnuViewCreditCardPaymentResult.Text = "View CC Payment Result"
        '
        'MenuItem46
        '
        Me.MenuItem46.Index = 6
        Me.MenuItem46.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddCreditNote, Me.mnuEditCreditNote, Me.MenuItem16, Me.mnuTransferCredit})
        Me.MenuItem46.Text = "Credit Note"
        '
        'mnuAddCreditNote
        '
        Me.mnuAddCreditNote.Index = 0
        Me.mnuAddCreditNote.Text = "Enter Credit Note"
        '
        'mnuEditCreditNote
        '
        Me.mnuEditCreditNote.Index = 1
        Me.mnuEditCreditNote.Text = "View Credit Note"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 2
        Me.MenuItem16.Text = "-"
        '
        'mnuTransferCredit
        '
        Me.mnuTransferCredit.Index = 3
        Me.mnuTransferCredit.Text = "Transfer Loyalty Credit"
        '
        'MenuItem47
        '
        Me.MenuItem47.Index = 7
        Me.MenuItem47.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBillDeposit, Me.mnuRefundLine, Me.mnuViewSecurityDeposit, Me.mnuRefund, Me.MenuItem97, Me.mnuDepositIncrease_})
        Me.MenuItem47.Text = "Security Deposit"
        '
        'mnuBillDeposit
        '
        Me.mnuBillDeposit.Index = 0
        Me.mnuBillDeposit.Text = "Bill Security Deposit"
        '
        'mnuRefundLine
        '
        Me.mnuRefundLine.Index = 1
        Me.mnuRefundLine.Text = "-"
        '
        'mnuViewSecurityDeposit
        '
        Me.mnuViewSecurityDeposit.Index = 2
        Me.mnuViewSecurityDeposit.Text = "View Security Deposit Held"
        '
        'mnuRefund
        '
        Me.mnuRefund.Index = 3
        Me.mnuRefund.Text = "Refund Security Deposit"
        '
        'MenuItem97
        '
        Me.MenuItem97.Index = 4
        Me.MenuItem97.Text = "-"
        '
        'mnuDepositIncrease_
        '
        Me.mnuDepositIncrease_.Index = 5
        Me.mnuDepositIncrease_.Text = "View Deposit Increase List"
        '
        'MenuItem60
        '
        Me.MenuItem60.Index = 8
        Me.MenuItem60.Text = "-"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 9
        Me.MenuItem18.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPreviewInvoice, Me.MenuItem67, Me.mnuRequestPreview, Me.mnuPrintPreviewInvoice, Me.MenuItem75, Me.mnuViewComments, Me.mnuViewOutstandingComments})
        Me.MenuItem18.Text = "Preview Invoice"
        '
        'mnuPreviewInvoice
        '
        Me.mnuPreviewInvoice.Index = 0
        Me.mnuPreviewInvoice.Text = "View Preview Data"
        '
        'MenuItem67
        '
        Me.MenuItem67.Index = 1
        Me.MenuItem67.Text = "-"
        '
        'mnuRequestPreview
        '
        Me.mnuRequestPreview.Index = 2
        Me.mnuRequestPreview.Text = "Request Preview Invoice"
        '
        'mnuPrintPreviewInvoice
        '
        Me.mnuPrintPreviewInvoice.Index = 3
        Me.mnuPrintPreviewInvoice.Text = "Download / Print Preview Invoice"
        '
        'MenuItem75
        '
        Me.MenuItem75.Index = 4
        Me.MenuItem75.Text = "-"
        '
        'mnuViewComments
        '
        Me.mnuViewComments.Index = 5
        Me.mnuViewComments.Text = "View Comments for Variation"
        '
        'mnuViewOutstandingComments
        '
        Me.mnuViewOutstandingComments.Index = 6
        Me.mnuViewOutstandingComments.Text = "View Comments for Outstanding"
        '
        'MenuItem43
        '
        Me.MenuItem43.Index = 10
        Me.MenuItem43.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuClosePeriod, Me.MenuItem71, Me.mnuCallBilling, Me.mnuInternetBilling})
        Me.MenuItem43.Text = "End of Month"
        '
        'mnuClosePeriod
        '
        Me.mnuClosePeriod.Index = 0
        Me.mnuClosePeriod.Text = "Close Period"
        '
        'MenuItem71
        '
        Me.MenuItem71.Index = 1
        Me.MenuItem71.Text = "-"
        '
        'mnuCallBilling
        '
        Me.mnuCallBilling.Index = 2
        Me.mnuCallBilling.Text = "View Call Charge"
        '
        'mnuInternetBilling
        '
        Me.mnuInternetBilling.Index = 3
        Me.mnuInternetBilling.Text = "View Internet Charge"
        '
        'MenuItem66
        '
        Me.MenuItem66.Index = 11
        Me.MenuItem66.Text = "-"
        '
        'mnuInvoice
        '
        Me.mnuInvoice.Index = 12
        Me.mnuInvoice.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRequestInvoice, Me.mnuPrintInvoice, Me.MenuItem13, Me.mnuSortInvoice, Me.MenuItem79, Me.mnuArchiveInvoiceData})
        Me.mnuInvoice.Text = "Invoice"
        '
        'mnuRequestInvoice
        '
        Me.mnuRequestInvoice.Index = 0
        Me.mnuRequestInvoice.Text = "Request Invoice"
        '
        'mnuPrintInvoice
        '
        Me.mnuPrintInvoice.Index = 1
        Me.mnuPrintInvoice.Text = "Download / Print Invoice"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 2
        Me.MenuItem13.Text = "-"
        '
        'mnuSortInvoice
        '
        Me.mnuSortInvoice.Index = 3
        Me.mnuSortInvoice.Text = "Sort Invoice Files"
        '
        'MenuItem79
        '
        Me.MenuItem79.Index = 4
        Me.MenuItem79.Text = "-"
        '
        'mnuArchiveInvoiceData
        '
        Me.mnuArchiveInvoiceData.Index = 5
        Me.mnuArchiveInvoiceData.Text = "Archive Invoice Data"
        '
        'mnuJournalLine
        '
        Me.mnuJournalLine.Index = 13
        Me.mnuJournalLine.Text = "-"
        '
        'mnuJournal
        '
        Me.mnuJournal.Index = 14
        Me.mnuJournal.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNewJournal, Me.mnuSelectJournal})
        Me.mnuJournal.Text = "Journal"
        '
        'mnuNewJournal
        '
        Me.mnuNewJournal.Index = 0
        Me.mnuNewJournal.Text = "Enter Journal"
        '
        'mnuSelectJournal
        '
        Me.mnuSelectJournal.Index = 1
        Me.mnuSelectJournal.Text = "View Journal"
        '
        'MenuItem89
        '
        Me.MenuItem89.Index = 15
        Me.MenuItem89.Text = "-"
        '
        'mnuMaintainance
        '
        Me.mnuMaintainance.Index = 16
        Me.mnuMaintainance.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuArchiveAll})
        Me.mnuMaintainance.Text = "Maintenance"
        '
        'mnuArchiveAll
        '
        Me.mnuArchiveAll.Index = 0
        Me.mnuArchiveAll.Text = "Archive Data"
        '
        'mnuDocument
        '
        Me.mnuDocument.Index = 5
        Me.mnuDocument.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem59, Me.MenuItem61, Me.MenuItem52, Me.mnuRequestList})
        Me.mnuDocument.Text = "Document/Report"
        '
        'MenuItem59
        '
        Me.MenuItem59.Index = 0
        Me.MenuItem59.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRequestEnqDoc, Me.mnuRequestDoc, Me.mnuRequestSiteDoc, Me.MenuItem96, Me.mnuDTManualItem, Me.mnuCopyDTManualItem})
        Me.MenuItem59.Text = "Document"
        '
        'mnuRequestEnqDoc
        '
        Me.mnuRequestEnqDoc.Index = 0
        Me.mnuRequestEnqDoc.Text = "Request Document (Enquiry book)"
        '
        'mnuRequestDoc
        '
        Me.mnuRequestDoc.Index = 1
        Me.mnuRequestDoc.Text = "Request Document (Client)"
        '
        'mnuRequestSiteDoc
        '
        Me.mnuRequestSiteDoc.Index = 2
        Me.mnuRequestSiteDoc.Text = "Request Document (Site)"
        '
        'MenuItem96
        '
        Me.MenuItem96.Index = 3
        Me.MenuItem96.Text = "-"
        '
        'mnuDTManualItem
        '
        Me.mnuDTManualItem.Index = 4
        Me.mnuDTManualItem.Text = "Set D&&T Manual Item "
        '
        'mnuCopyDTManualItem
        '
        Me.mnuCopyDTManualItem.Index = 5
        Me.mnuCopyDTManualItem.Text = "Copy D&&T Items to Site"
        '
        'MenuItem61
        '
        Me.MenuItem61.Index = 1
        Me.MenuItem61.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRequestReport, Me.mnuBatchReport, Me.MenuItem86, Me.mnuViewRequest})
        Me.MenuItem61.Text = "Report"
        '
        'mnuRequestReport
        '
        Me.mnuRequestReport.Index = 0
        Me.mnuRequestReport.Text = "Request Single Report"
        '
        'mnuBatchReport
        '
        Me.mnuBatchReport.Index = 1
        Me.mnuBatchReport.Text = "Request Batch Report"
        '
        'MenuItem86
        '
        Me.MenuItem86.Index = 2
        Me.MenuItem86.Text = "-"
        '
        'mnuViewRequest
        '
        Me.mnuViewRequest.Index = 3
        Me.mnuViewRequest.Text = "Cancel Request"
        '
        'MenuItem52
        '
        Me.MenuItem52.Index = 2
        Me.MenuItem52.Text = "-"
        '
        'mnuRequestList
        '
        Me.mnuRequestList.Index = 3
        Me.mnuRequestList.Text = "Request List"
        '
        'mnuSecurity
        '
        Me.mnuSecurity.Index = 6
        Me.mnuSecurity.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAddGroup, Me.mnuEditGroup, Me.MenuItem74, Me.mnuPassword, Me.MenuItem76, Me.mnuSecurityMatrix})
        Me.mnuSecurity.Text = "Security"
        '
        'mnuAddGroup
        '
        Me.mnuAddGroup.Index = 0
        Me.mnuAddGroup.Text = "Add Security Group"
        '
        'mnuEditGroup
        '
        Me.mnuEditGroup.Index = 1
        Me.mnuEditGroup.Text = "Edit Security Group"
        '
        'MenuItem74
        '
        Me.MenuItem74.Index = 2
        Me.MenuItem74.Text = "-"
        '
        'mnuPassword
        '
        Me.mnuPassword.Index = 3
        Me.mnuPassword.Text = "Change Password"
        '
        'MenuItem76
        '
        Me.MenuItem76.Index = 4
        Me.MenuItem76.Text = "-"
        '
        'mnuSecurityMatrix
        '
        Me.mnuSecurityMatrix.Index = 5
        Me.mnuSecurityMatrix.Text = "Security Matrix"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 7
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHide, Me.mnuCascade, Me.mnuTest})
        Me.MenuItem9.Text = "Window"
        '
        'mnuHide
        '
        Me.mnuHide.Index = 0
        Me.mnuHide.Shortcut = System.Windows.Forms.Shortcut.CtrlH
        Me.mnuHide.Text = "Hide"
        '
        'mnuCascade
        '
        Me.mnuCascade.Index = 1
        Me.mnuCascade.Text = "Cascade"
        '
        'mnuTest
        '
        Me.mnuTest.Index = 2
        Me.mnuTest.Text = "Test"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 8
        Me.MenuItem10.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout, Me.mnuSysInfo})
        Me.MenuItem10.Text = "Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Text = "About O.T.I.I.S"
        '
        'mnuSysInfo
        '
        Me.mnuSysInfo.Index = 1
        Me.mnuSysInfo.Text = "System Information"
        '
        'mnuTESTFORM
        '
        Me.mnuTESTFORM.Index = 9
        Me.mnuTESTFORM.Text = "TESTFORM"
        Me.mnuTESTFORM.Visible = False
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 233)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(792, 20)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 46
        Me.StatusBar1.Text = "StatusBar1"
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Text = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 502
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel2.MinWidth = 170
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.ToolTipText = "Local Setting on this PC"
        Me.StatusBarPanel2.Width = 170
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.StatusBarPanel3.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel3.Icon = CType(resources.GetObject("StatusBarPanel3.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Text = "StatusBarPanel3"
        Me.StatusBarPanel3.ToolTipText = "OTIIS Master Clock Time"
        Me.StatusBarPanel3.Width = 120
        '
        'OTIISToolBar
        '
        Me.OTIISToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarbtnSave, Me.ToolBarbtnRefresh, Me.ToolBarbtnEnquiry, Me.ToolBarbtnClient, Me.ToolBarbtnPhone, Me.ToolBarbtnTransactio, Me.ToolBarbtnReceipt, Me.ToolBarbtnTimer, Me.ToolBarbtnRequest, Me.ToolBarbtnTravel, Me.ToolBarbtnPreview})
        Me.OTIISToolBar.ButtonSize = New System.Drawing.Size(22, 22)
        Me.OTIISToolBar.DropDownArrows = True
        Me.OTIISToolBar.ImageList = Me.ToolBarImageList
        Me.OTIISToolBar.Location = New System.Drawing.Point(0, 0)
        Me.OTIISToolBar.Name = "OTIISToolBar"
        Me.OTIISToolBar.ShowToolTips = True
        Me.OTIISToolBar.Size = New System.Drawing.Size(792, 44)
        Me.OTIISToolBar.TabIndex = 48
        '
        'ToolBarbtnSave
        '
        Me.ToolBarbtnSave.ImageIndex = 2
        Me.ToolBarbtnSave.Name = "ToolBarbtnSave"
        Me.ToolBarbtnSave.Tag = "SAVE"
        Me.ToolBarbtnSave.ToolTipText = "Save all data to O.T.I.I.S Server"
        '
        'ToolBarbtnRefresh
        '
        Me.ToolBarbtnRefresh.ImageIndex = 0
        Me.ToolBarbtnRefresh.Name = "ToolBarbtnRefresh"
        Me.ToolBarbtnRefresh.Tag = "REFRESH"
        Me.ToolBarbtnRefresh.ToolTipText = "Refresh data from O.T.I.I.S Server"
        '
        'ToolBarbtnEnquiry
        '
        Me.ToolBarbtnEnquiry.ImageIndex = 4
        Me.ToolBarbtnEnquiry.Name = "ToolBarbtnEnquiry"
        Me.ToolBarbtnEnquiry.Tag = "ENQUIRY"
        Me.ToolBarbtnEnquiry.ToolTipText = "Launch New Enquiry Form"
        '
        'ToolBarbtnClient
        '
        Me.ToolBarbtnClient.ImageIndex = 1
        Me.ToolBarbtnClient.Name = "ToolBarbtnClient"
        Me.ToolBarbtnClient.Tag = "CLIENT"
        Me.ToolBarbtnClient.ToolTipText = "Launch O.T.I.I.S Client List"
        '
        'ToolBarbtnPhone
        '
        Me.ToolBarbtnPhone.ImageIndex = 8
        Me.ToolBarbtnPhone.Name = "ToolBarbtnPhone"
        Me.ToolBarbtnPhone.Tag = "PHONE"
        Me.ToolBarbtnPhone.ToolTipText = "Allocate Extension and call diversion number"
        '
        'ToolBarbtnTransactio
        '
        Me.ToolBarbtnTransactio.ImageIndex = 3
        Me.ToolBarbtnTransactio.Name = "ToolBarbtnTransactio"
        Me.ToolBarbtnTransactio.Tag = "TRANSACTION"
        Me.ToolBarbtnTransactio.ToolTipText = "Launch Transaction form"
        '
        'ToolBarbtnReceipt
        '
        Me.ToolBarbtnReceipt.ImageIndex = 6
        Me.ToolBarbtnReceipt.Name = "ToolBarbtnReceipt"
        Me.ToolBarbtnReceipt.Tag = "RECEIPT"
        Me.ToolBarbtnReceipt.ToolTipText = "Launch Receipt form"
        '
        'ToolBarbtnTimer
        '
        Me.ToolBarbtnTimer.ImageIndex = 9
        Me.ToolBarbtnTimer.Name = "ToolBarbtnTimer"
        Me.ToolBarbtnTimer.Tag = "TIMER"
        Me.ToolBarbtnTimer.ToolTipText = "Launch Task Timer"
        '
        'ToolBarbtnRequest
        '
        Me.ToolBarbtnRequest.ImageIndex = 5
        Me.ToolBarbtnRequest.Name = "ToolBarbtnRequest"
        Me.ToolBarbtnRequest.Tag = "REQUEST"
        Me.ToolBarbtnRequest.ToolTipText = "Launch Doc Gen Listener to view all reqests for document/report generation"
        '
        'ToolBarbtnTravel
        '
        Me.ToolBarbtnTravel.ImageIndex = 10
        Me.ToolBarbtnTravel.Name = "ToolBarbtnTravel"
        Me.ToolBarbtnTravel.Tag = "TRAVEL"
        Me.ToolBarbtnTravel.ToolTipText = "Special Transaction form for Travelling clients"
        '
        'ToolBarbtnPreview
        '
        Me.ToolBarbtnPreview.ImageIndex = 11
        Me.ToolBarbtnPreview.Name = "ToolBarbtnPreview"
        Me.ToolBarbtnPreview.Tag = "PREVIEW"
        Me.ToolBarbtnPreview.ToolTipText = "Generate Preview Data"
        '
        'ToolBarImageList
        '
        Me.ToolBarImageList.ImageStream = CType(resources.GetObject("ToolBarImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ToolBarImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ToolBarImageList.Images.SetKeyName(0, "")
        Me.ToolBarImageList.Images.SetKeyName(1, "")
        Me.ToolBarImageList.Images.SetKeyName(2, "")
        Me.ToolBarImageList.Images.SetKeyName(3, "")
        Me.ToolBarImageList.Images.SetKeyName(4, "")
        Me.ToolBarImageList.Images.SetKeyName(5, "")
        Me.ToolBarImageList.Images.SetKeyName(6, "")
        Me.ToolBarImageList.Images.SetKeyName(7, "")
        Me.ToolBarImageList.Images.SetKeyName(8, "")
        Me.ToolBarImageList.Images.SetKeyName(9, "")
        Me.ToolBarImageList.Images.SetKeyName(10, "")
        Me.ToolBarImageList.Images.SetKeyName(11, "")
        '
        'OTIISTIcon
        '
        Me.OTIISTIcon.Icon = CType(resources.GetObject("OTIISTIcon.Icon"), System.Drawing.Icon)
        Me.OTIISTIcon.Text = "Obretro O.T.I.I.S Client"
        Me.OTIISTIcon.Visible = True
        '
        'tmrLock
        '
        Me.tmrLock.Enabled = True
        Me.tmrLock.Interval = 10000
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 253)
        Me.Controls.Add(Me.OTIISToolBar)
        Me.Controls.Add(Me.StatusBar1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Menu = Me.OTIISMainMenu
        Me.Name = "frmMain"
        Me.Text = "Obretro O.T.I.I.S"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
