' Declares the fields of the main window form: the menu commands, a status bar with three panel
' fields, a notification-area icon, two toolbar buttons and a Windows Forms timer, followed by a
' small block of run-time state. Every control field is declared WithEvents, so methods of this
' class can attach to its events with Handles clauses, and those attachments follow whatever
' object the field holds at the time. The run-time state covers a site reference, a clock object
' and an idle detector (each also WithEvents), a start time, and a lock flag and lock start time.
' The lock flag and lock start time are Shared across all instances of the form, alongside a
' constant of 30. The imports bring in the OTIISSystemLib and ValbeRel.Task namespaces and the
' ConfigurationManager type, whose shared members, such as AppSettings, can then be used without
' qualification.
Imports OTIISSystemLib
Imports ValbeRel.Task
Imports System.Configuration.ConfigurationManager

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Holds components that were created with a container reference, so they can be disposed as a
    ''' group when the container is disposed; like any reference field it is Nothing until something
    ''' assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each menu field is WithEvents, so a method here can handle its Click through a Handles
    ''' clause. Assigning a new MenuItem to the field moves those handlers to the new object, and
    ''' setting it to Nothing detaches them. Friend access lets any code in the same assembly reach
    ''' the item, for example to enable, check or hide it.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem50 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem58 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem60 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The named items from here on follow the same WithEvents pattern as the numbered ones above.
    ''' Only their field names differ, and a Handles clause binds to the field name, so renaming a
    ''' field means renaming it in every Handles clause that cites it.
    ''' </summary>
    Friend WithEvents mnuAddItemMaster As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditItemMaster As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetPrice As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRefresh As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddInvoiceGroup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditInvoiceGroup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddActivityGroup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditActivityGroup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddCompany As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditCompany As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditLocation As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddSite As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditSite As System.Windows.Forms.MenuItem
    Friend WithEvents mnuItemOnSite As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTaskTimer As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientManagement As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDebtors As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetOffset As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewTaxRate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTool As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddUser As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditUser As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAllocateUser As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDocument As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddSuite As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditExtension As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditSuite As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddClient As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewClient As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewAddress As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNewProspect As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSelectSite As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem63 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddVirtual As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditVirtual As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetUpVirtual As System.Windows.Forms.MenuItem
    Friend WithEvents mnuProcessRec As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewRecurringCharge As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWithHoldingTax As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddTax As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditTax As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTransaction As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClosePeriod As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddCreditNote As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditCreditNote As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBillDeposit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' StatusBarPanel objects are drawn only while the bar's ShowPanels property is True; otherwise
    ''' the bar shows its own Text instead of the panels.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents mnuClient As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddReceipt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditReceipt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDishonour As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHide As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A NotifyIcon appears in the notification area only while its Visible property is True, and
    ''' its image can stay drawn there until it is hidden or disposed.
    ''' </summary>
    Friend WithEvents OTIISTIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRefund As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRequestDoc As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddTaskGroup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditTaskGroup As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetTaskOffset As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A ToolBarButton has no Click event of its own: clicks arrive through the owning ToolBar's
    ''' ButtonClick event with the pressed button in e.Button, so a handler tells buttons apart by
    ''' comparing against this field. The button and mnuSave are separate objects, so one routine
    ''' serving both has to list both event sources in its Handles clause.
    ''' </summary>
    Friend WithEvents ToolBarbtnSave As System.Windows.Forms.ToolBarButton
    Friend WithEvents mnuExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBatchReport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRequestList As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem59 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem61 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClientWizard As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem64 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' This field and mnuHottdeskAllocation two lines below are separate objects, so a handler
    ''' bound to one does not fire for the other.
    ''' </summary>
    Friend WithEvents mnuHottdeskAllocaiton As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHottdeskAccount As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHottdeskAllocation As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRequestInvoice As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrintInvoice As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem66 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInvoice As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSuiteAllocation As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem65 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReviewLease As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, and only while Enabled is True. Its
    ''' Interval is in milliseconds, so a Tick handler can touch controls directly. A long Tick
    ''' handler delays further ticks, because the ticks share the UI message loop.
    ''' </summary>
    Friend WithEvents tmrLock As System.Windows.Forms.Timer
    Friend WithEvents mnuPreviewInvoice As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem67 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRequestPreview As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddWithHoldingTax As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditWithHoldingTax As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem70 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBatchTransaction As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem68 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddressFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrintPreviewInvoice As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPaymentCSV As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem69 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUserManagement As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBatchReceipt As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSortInvoice As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem72 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuItemPriceList As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem71 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCallBilling As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInternetBilling As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSelectJournal As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNewJournal As System.Windows.Forms.MenuItem
    Friend WithEvents mnuJournal As System.Windows.Forms.MenuItem
    Friend WithEvents mnuJournalLine As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewTransaction As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRefundLine As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTransferCredit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSysInfo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditGroup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPassword As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem74 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSecurityMatrix As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem76 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem73 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem77 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBillingInfo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInternetUsage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPostNetTransaction As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSelectBillingPeriod As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCascade As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem75 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewComments As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem78 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTeamExtension As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewSecurityDeposit As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Clicks on this button arrive through the owning ToolBar's ButtonClick event, as for
    ''' ToolBarbtnSave.
    ''' </summary>
    Friend WithEvents ToolBarbtnPreview As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem80 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuArchiveClient As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGlobalMarkup As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem81 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMarkUpExempt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewMarkUp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVirtualAllocation As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem82 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVirtualOfficeAllocation As System.Windows.Forms.MenuItem
    Friend WithEvents mnuArchiveInvoiceData As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSubmitExchageRate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBookingRule As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewResource As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem83 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem84 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHottdesk As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewBookingRules As System.Windows.Forms.MenuItem
    Friend WithEvents mnuObretroTeam As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem85 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFAXPINCode As System.Windows.Forms.MenuItem
    Friend WithEvents mnuProposalItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSelectVirtualSales As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem90 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem87 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem89 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMaintainance As System.Windows.Forms.MenuItem
    Friend WithEvents mnuArchiveAll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem79 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHottdeskPackage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHottdeskService As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem94 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem91 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLoyaltyCredit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewOutstandingComments As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem86 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewRequest As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem88 As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' The numbering of these item fields is not contiguous with the block above, and nothing in
    ''' the declarations ties a field's number to its place in the menu.
    ''' </summary>
    Friend WithEvents MenuItem121 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDefaultInvoiceItems As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewCity As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewCountry As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAddLocation As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem120 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem122 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTest As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem123 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTaxRegion As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegionalTax As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegionalTaxRate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSetRegionalTaxRateForItems As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTESTFORM As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem124 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTaxAdjustment As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem118 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem125 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOnlineBookingView As System.Windows.Forms.MenuItem
#End Region
    ''' <summary>
    ''' Starts False, as every Boolean field does, until code here sets it.
    ''' </summary>
    Private isPreviousSeparator As Boolean
    ''' <summary>
    ''' Nothing until a Site is assigned. Because the field is WithEvents, Handles clauses on
    ''' _ClosingSite fire for whichever Site object the field currently holds, and stop when the
    ''' field is cleared or reassigned.
    ''' </summary>
    Private WithEvents _ClosingSite As Site
    ''' <summary>
    ''' Protected rather than Private, so a form derived from frmMain can read it and attach its own
    ''' handlers to the clock's events. Like the other WithEvents fields, it raises nothing into
    ''' this class until an instance is assigned.
    ''' </summary>
    Protected WithEvents OTIISClock As OTIISSystemLib.OTIISClock
    ''' <summary>
    ''' Holds the Date type's default, its minimum value, until assigned. Any elapsed-time figure
    ''' taken from it before assignment would therefore be very large rather than zero.
    ''' </summary>
    Private _StartTime As Date
    ''' <summary>
    ''' Shared, so there is one value for the whole application domain rather than one per form
    ''' instance: every frmMain sees the same flag, and it starts False.
    ''' </summary>
    Private Shared _LockApplication As Boolean
    ''' <summary>
    ''' Shared in the same way as the flag above, so all instances read and write the same moment.
    ''' Like _StartTime, it holds the Date default until assigned.
    ''' </summary>
    Private Shared _LockStart As Date
    ''' <summary>
    ''' A private compile-time constant of 30. As a Const, its value is substituted wherever it is
    ''' used and cannot be changed at run time, so altering it means rebuilding.
    ''' </summary>
    Const LOCKINGDURATION As Integer = 30

    ''' <summary>
    ''' Dim at class level gives the field Private access. WithEvents lets methods here handle
    ''' IdleDetector events through Handles clauses once an instance is assigned; until then the
    ''' field is Nothing and no such handler runs.
    ''' </summary>
    Dim WithEvents Detector As IdleDetector

End Class
