' Declares the controls and state of a Windows Forms dialog for a client record. A TabControl
' holds pages of text boxes, combo boxes, check boxes, buttons and DataGrid controls, and the
' class also has fields for the client object, a mode value and several DataViews. Every field in
' the designer region except components is declared WithEvents, so handler methods can attach to
' it through Handles clauses. Each grid's column fields are declared beside a DataGridTableStyle.
' The Imports let workstation, utility, registry and custom-control types be named unqualified, as
' DataGridUnSelectableTextBoxColumn is here.
Imports OTIISSystemLib.Workstation
Imports OTIISSystemLib.Utilities
Imports Microsoft.Win32
Imports ValbeRel.CustomControl
Imports ValbeRel.CustomControl.DataGridFormat

Partial Public Class frmClient
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields can be reached from anywhere in the assembly, and methods declared
    ''' with Handles on these names receive the controls' events. Assigning a different control to
    ''' one of these fields moves those handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpClient As System.Windows.Forms.TabPage
    Friend WithEvents tbpWorkSmart As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents label19 As System.Windows.Forms.Label
    Friend WithEvents txtContactFax As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboClientType As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtClientCode As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtAltCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents txtContactPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtRegisteredNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAltAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents label20 As System.Windows.Forms.Label
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAltLastname As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtProfile As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtNightSwitch As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtPartition As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtConNightSwitch As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtWSEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents tbpContact As System.Windows.Forms.TabPage
    Friend WithEvents btnEditContact As System.Windows.Forms.Button
    Friend WithEvents btnAddContact As System.Windows.Forms.Button
    Friend WithEvents txtAltFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtWSWebPage As System.Windows.Forms.TextBox
    Friend WithEvents cboNightMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtWSMainAddr As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtWSBillingAddr As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtWSAltAddr As System.Windows.Forms.TextBox
    Friend WithEvents btnConNSwitch As System.Windows.Forms.Button
    Friend WithEvents btnNSwitch As System.Windows.Forms.Button
    Friend WithEvents btnPartition As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtIntercept As System.Windows.Forms.TextBox
    Friend WithEvents btnIntercept As System.Windows.Forms.Button
    ''' <summary>
    ''' DGContact is a System.Windows.Forms.DataGrid, not a DataGridView, so its columns come from a
    ''' DataGridTableStyle whose MappingName matches the name of the bound table or list. If no
    ''' style matches, the grid falls back to generating default columns for every field of the
    ''' source.
    ''' </summary>
    Friend WithEvents DGContact As System.Windows.Forms.DataGrid
    Friend WithEvents tbpLease As System.Windows.Forms.TabPage
    Friend WithEvents btnViewLease As System.Windows.Forms.Button
    Friend WithEvents btnVAdd As System.Windows.Forms.Button
    Friend WithEvents btnVselect As System.Windows.Forms.Button
    Friend WithEvents tbpVirtual As System.Windows.Forms.TabPage
    Friend WithEvents tbpRecurring As System.Windows.Forms.TabPage
    Friend WithEvents btnRecurringAdd As System.Windows.Forms.Button
    Friend WithEvents brnRecurringSelect As System.Windows.Forms.Button
    ''' <summary>
    ''' Column fields are declared next to a table style, but declaration order alone attaches no
    ''' column to any style; only adding a column to a style's GridColumnStyles collection does. The
    ''' style numbering also does not follow declaration order, since DataGridTableStyle1 with
    ''' columns 1 to 6 comes after style 4.
    ''' </summary>
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' The column type resolves through the ValbeRel.CustomControl.DataGridFormat import. Any
    ''' column added to a table style's GridColumnStyles must derive from DataGridColumnStyle.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn7 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn8 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn9 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn10 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn11 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnViewSubClient As System.Windows.Forms.Button
    Friend WithEvents btnAddSubClient As System.Windows.Forms.Button
    Friend WithEvents tbpSubClient As System.Windows.Forms.TabPage
    Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn12 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn13 As DataGridUnSelectableTextBoxColumn
    ''' <summary>
    ''' A StatusBar shows its StatusBarPanel entries, such as the two declared next, only while its
    ''' ShowPanels property is True. Otherwise it displays only its own Text.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents tbpImage As System.Windows.Forms.TabPage
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnUploadFile As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle4 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn14 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn15 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn16 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn17 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents tbpPayment As System.Windows.Forms.TabPage
    Friend WithEvents chkSuspend As System.Windows.Forms.CheckBox
    Friend WithEvents tbpVLAN As System.Windows.Forms.TabPage
    Friend WithEvents btnAddVLAN As System.Windows.Forms.Button
    Friend WithEvents btnSelectVLAN As System.Windows.Forms.Button
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents chkExcludeInterest As System.Windows.Forms.CheckBox
    Friend WithEvents dgVirtual As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle6 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn23 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn24 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn25 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn26 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn27 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgLease As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle7 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn28 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn29 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn30 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn31 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn32 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn33 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgSubClient As System.Windows.Forms.DataGrid
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents cboPaymentType As System.Windows.Forms.ComboBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents chkPayInvoiceAmt As System.Windows.Forms.CheckBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtBankName As System.Windows.Forms.TextBox
    Friend WithEvents txtBSBNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents chkApplyPayment As System.Windows.Forms.CheckBox
    Friend WithEvents gbCreditCard As System.Windows.Forms.GroupBox
    Friend WithEvents gbDirectDebit As System.Windows.Forms.GroupBox
    Friend WithEvents gbPayment As System.Windows.Forms.GroupBox
    Friend WithEvents txtWithHoldingID As System.Windows.Forms.TextBox
    Friend WithEvents chkApplyWithHolding As System.Windows.Forms.CheckBox
    Friend WithEvents lblWithHoldingID As System.Windows.Forms.Label
    Friend WithEvents btnWizard As System.Windows.Forms.Button
    Friend WithEvents btnRecurringRemove As System.Windows.Forms.Button
    Friend WithEvents dgRecurringAllocation As System.Windows.Forms.DataGrid
    Friend WithEvents btnVDelete As System.Windows.Forms.Button
    Friend WithEvents btnDeleteVLAN As System.Windows.Forms.Button
    Friend WithEvents dgVLAN As System.Windows.Forms.DataGrid
    Friend WithEvents btnNewSuite As System.Windows.Forms.Button
    Friend WithEvents btnSuiteDelete As System.Windows.Forms.Button
    Friend WithEvents btnVirtualWizard As System.Windows.Forms.Button
    Friend WithEvents tbpGuarantor As System.Windows.Forms.TabPage
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtCCAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCCAddress3 As System.Windows.Forms.TextBox
    Friend WithEvents btnWsPackage As System.Windows.Forms.Button
    Friend WithEvents chkBadDebt As System.Windows.Forms.CheckBox

#End Region

#Region "Variables"
    ''' <summary>
    ''' Because _Client is WithEvents, methods declared with Handles _Client.SomeEvent run whenever
    ''' the OTIISSystemLib.Client instance raises that event. Assigning another Client to the field
    ''' detaches those handlers from the old instance and attaches them to the new one. Setting the
    ''' field to Nothing leaves them attached to nothing.
    ''' </summary>
    Private WithEvents _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' CurrentMode starts at the default value of the Mode type until code assigns it, so code
    ''' reading it early sees that default rather than a chosen mode.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' Like every Boolean field, _ClosingWindow starts False and stays False until code sets it.
    ''' </summary>
    Private _ClosingWindow As Boolean
    ''' <summary>
    ''' These four DataViews are WithEvents, so Handles clauses can react to their events, such as
    ''' ListChanged when rows are added, removed, changed or re-sorted. A new view assigned to one
    ''' of these fields takes over its handlers, and the previous view stops raising into them.
    ''' </summary>
    Private WithEvents theView As DataView
    Private WithEvents theLeaseView As DataView
    Private WithEvents theVirtualView As DataView
    Private WithEvents theSmartOfficeView As DataView
    Private WithEvents theRecurringView As DataView
    ''' <summary>
    ''' theSubClientView is declared without WithEvents, unlike the views above, so no Handles
    ''' clause can name it. Reacting to its events would need AddHandler instead.
    ''' </summary>
    Private theSubClientView As DataView
    ''' <summary>
    ''' _IsPaymentOptionLoaded and _IsGuarantorLoaded both start False, and nothing in these
    ''' declarations sets them.
    ''' </summary>
    Private _IsPaymentOptionLoaded As Boolean

    Private _IsGuarantorLoaded As Boolean
#End Region

    ''' <summary>
    ''' sbpClient is declared outside both regions and typed as ColorPanel, a type that resolves
    ''' through the imported namespaces. Because it is WithEvents, Handles clauses can wire it to
    ''' handlers just like the controls above.
    ''' </summary>
    Private WithEvents sbpClient As ColorPanel

End Class
