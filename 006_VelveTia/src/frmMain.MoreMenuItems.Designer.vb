Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuSelectSiteEmail As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCallForward As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientDiskUsage As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem111 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem115 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLoadDebtorsFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBuildCompasion As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewGlobalClientLink As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem116 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSMS As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem114 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewCreditCardPaymentResult As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEndOfMonthCCPayment As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCurrentCreditCardPayment As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewFreeTrial As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVirtualSetUpFee As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem117 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewContact As System.Windows.Forms.MenuItem
    Friend WithEvents mnuItemAllocationView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOfficePreApproval As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegisterOfficeDiscountCode As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewProspect As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewOfficeDiscountCode As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem119 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSiteContent As System.Windows.Forms.MenuItem
    Friend WithEvents mnuProposedTenancy As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNewClientCCPayment As System.Windows.Forms.MenuItem
End Class
