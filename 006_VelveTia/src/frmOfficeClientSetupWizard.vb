' Declares the controls and the private state of a Windows Forms wizard form: data grids built
' from table styles and custom text columns, and input controls for payment, credit card, direct
' debit, receipt and commission details. Below the controls sit fields that hold the form's
' working state: page list, current page and mode, selected records, data views, one loaded flag
' per page, a receipt total and start and end dates. Fields declared WithEvents can have their
' events handled through Handles clauses.
Imports System.Data.SqlClient
Imports OTIISSystemLib
Imports ElmeZo
Imports OTIISDBLib
Imports System.Windows.Forms.Control
Imports MindFusion

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmOfficeClientSetupWizard
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared Friend WithEvents, so any code in the same assembly can reach
    ''' it, and assigning a new instance re-attaches every Handles-bound handler to that instance.
    ''' </summary>
    Friend WithEvents btnEditTrans As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' The legacy DataGrid draws its columns from DataGridTableStyle objects, each holding column
    ''' styles mapped to data columns; adding a grid column means adding a column style to the
    ''' matching table style.
    ''' </summary>
    Friend WithEvents dgTransaction As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle6 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' Seven consecutive fields, numbered 30 to 36, share the custom column type from
    ''' ValbeRel.CustomControl.DataGridFormat instead of the standard DataGridTextBoxColumn.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn30 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn31 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn32 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn33 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn34 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn35 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn36 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents lblCreateClient As System.Windows.Forms.Label
    Friend WithEvents tbpPayment As System.Windows.Forms.TabPage
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents cboPaymentContact As System.Windows.Forms.ComboBox
    Friend WithEvents chkApplyPayment As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The credit card inputs are grouped in their own GroupBox, apart from the direct debit group,
    ''' so each group can be shown, hidden or enabled as a unit.
    ''' </summary>
    Friend WithEvents gbCreditCard As System.Windows.Forms.GroupBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtCardHolder As System.Windows.Forms.TextBox
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtCardID As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents cboCreditCardType As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboDebitDay As System.Windows.Forms.ComboBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents gbDirectDebit As System.Windows.Forms.GroupBox
    Friend WithEvents txtGuichet As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txtBankName As System.Windows.Forms.TextBox
    Friend WithEvents txtBSBNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents gbPayment As System.Windows.Forms.GroupBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents cboPaymentType As System.Windows.Forms.ComboBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents chkPayInvoiceAmt As System.Windows.Forms.CheckBox
    Friend WithEvents txtPaymentNote As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents txtOutgoingItem As System.Windows.Forms.TextBox
    Friend WithEvents btnSearchOutgoing As System.Windows.Forms.Button
    Friend WithEvents DataGridTableStyle7 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' A second run of six custom columns, numbered 37 to 42, declared after DataGridTableStyle7.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn37 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn38 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn39 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn40 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn41 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn42 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents pnlSuiteAllocation As System.Windows.Forms.Panel
    ''' <summary>
    ''' The suite allocation grid sits inside pnlSuiteAllocation, so hiding or disabling the panel
    ''' also affects the grid.
    ''' </summary>
    Friend WithEvents dgSuiteAllocation As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle4 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn22 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn21 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents lblReceipt As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblSecurityDeposit As System.Windows.Forms.Label
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents chkReceipt As System.Windows.Forms.CheckBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    ''' <summary>
    ''' The DateTimePicker's Value always holds a DateTime, even when the user has not changed it.
    ''' </summary>
    Friend WithEvents dtpReceiptDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboPaymentCreditCard As System.Windows.Forms.ComboBox
    Friend WithEvents txtReceiptAmt As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents cboPaymentMethod As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtCommissionPaidTo As System.Windows.Forms.TextBox
    Friend WithEvents txtCommissionAmount As System.Windows.Forms.TextBox
    Friend WithEvents dtpDateOfSale As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Unlike the other grid columns, this one uses the standard
    ''' System.Windows.Forms.DataGridTextBoxColumn type.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn56 As System.Windows.Forms.DataGridTextBoxColumn

#End Region

    ''' <summary>
    ''' As a Private Const, this note text is fixed at compile time and visible only inside this
    ''' class.
    ''' </summary>
    Private Const NoteForFirstMonth As String = "First Month Charge"
    ''' <summary>
    ''' ArrayList stores elements as Object, so each item must be cast back to its real type when
    ''' read.
    ''' </summary>
    Private _MyPageLists As System.Collections.ArrayList
    Private _CurrentPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' An Integer field starts at 0 until code assigns it, so 0 is the mode in effect before the
    ''' first assignment.
    ''' </summary>
    Private _CurrentMode As Integer
    ''' <summary>
    ''' A DataView gives a filtered and sorted view over a DataTable without copying its rows.
    ''' </summary>
    Private _MyProspectView As System.Data.DataView
    Private _SelectedProspect As OTIISSystemLib.Prospect
    Private _MyProposedTenancyView As OTIISSystemLib.ProposedTenancyView
    Private _SelectedTenancy As OTIISSystemLib.ProposedTenancy
    ''' <summary>
    ''' Each Is...PageLoaded flag starts as False, the default for a Boolean field, and stays False
    ''' until code sets it.
    ''' </summary>
    Private _IsTenancyPageLoaded As Boolean
    Private _IsClientPageLoaded As Boolean
    Private _MySuiteList As OTIISSystemLib.SuiteSelectionView
    Private _IsSuitePageLoaded As Boolean
    Private _IsDealPageLoaded As Boolean
    ''' <summary>
    ''' Unlike the other state fields, this one is Friend WithEvents, so events raised by the
    ''' ProposedContactView object can be handled in this class with Handles clauses.
    ''' </summary>
    Friend WithEvents _ProposedData As OTIISSystemLib.ProposedContactView
    Private _IsContactPageLoaded As Boolean
    Private _IsInternetPageLoaded As Boolean
    ''' <summary>
    ''' These DataView fields stay Nothing until assigned, so reading a property through one before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Private _MyVLANAllocationView As System.Data.DataView
    Private _IsRecurringAllocationPageLoaded As Boolean
    Private _MyRecurringAllocationView As System.Data.DataView
    Private _IsTransactionPageLoaded As Boolean
    Private _MyTransactionView As System.Data.DataView
    Private _IsPaymentPageLoaded As Boolean
    ''' <summary>
    ''' Decimal keeps base-10 fractions exact, so 0.10 added ten times gives exactly 1.00, where
    ''' Double would not; the field starts at 0.
    ''' </summary>
    Private receiptTotal As Decimal
    ''' <summary>
    ''' Starts at 0, like any Integer field, until code assigns it.
    ''' </summary>
    Private _InitialContractTerm As Integer
    ''' <summary>
    ''' An unassigned DateTime field holds DateTime.MinValue, so code that reads _StartDate or
    ''' _EndDate before setting them gets that value rather than Nothing.
    ''' </summary>
    Private _StartDate As System.DateTime
    Private _EndDate As System.DateTime
    ''' <summary>
    ''' A ValbeRel ColorPanel declared WithEvents, so its events can be handled like those of the
    ''' standard controls above.
    ''' </summary>
    Friend WithEvents sbpOfficeSetUpWizard As ValbeRel.CustomControl.ColorPanel

End Class
