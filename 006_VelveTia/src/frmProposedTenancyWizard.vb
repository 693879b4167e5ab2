' Holds the state of a multi-page wizard form, built on Windows Forms, that works with prospect,
' proposed tenancy and online proposal objects from OTIISSystemLib. Every field here is an
' instance field, so each open wizard keeps its own copy. Alongside a list of pages, the current
' page and a data view of proposals, it keeps one Boolean flag per page plus the lists and totals
' those pages use.
Imports System.Data.SqlClient
Imports OTIISSystemLib.Helper
Imports ValbeRel.CustomControl.DataGridFormat

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProposedTenancyWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's working mode and starts at the default value of the Mode type until
    ''' something assigns it.
    ''' </summary>
    Private CurrentMode As Mode

    ''' <summary>
    ''' ArrayList stores untyped Object items, so entries read back from this page list need a cast;
    ''' the field is Nothing until a list is created.
    ''' </summary>
    Private _MyPageList As ArrayList
    ''' <summary>
    ''' Tracks the page currently in use; reading it before any assignment yields Nothing.
    ''' </summary>
    Private _CurrentPage As TabPage

    Private _Prospect As OTIISSystemLib.Prospect
    Private _TenancyAgreement As OTIISSystemLib.ProposedTenancy
    ''' <summary>
    ''' A DataView filters and sorts a DataTable without copying its rows, so edits to the
    ''' underlying table show through this view.
    ''' </summary>
    Private _view_Proposal As DataView

    Private _SelectedProposal As OTIISSystemLib.OnlineProposal

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle each control's events through Handles clauses,
    ''' and Friend makes the controls reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents lblMsg6 As System.Windows.Forms.Label
    Friend WithEvents lblMsg5 As System.Windows.Forms.Label
    Friend WithEvents lblMsg4 As System.Windows.Forms.Label
    Friend WithEvents lblMsg3 As System.Windows.Forms.Label
    Friend WithEvents lblConfirmationMsg As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents chkShowDirectDebit As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridTextBoxColumn27 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnSelectInvoiceLine As System.Windows.Forms.Button
    Friend WithEvents btnNewInvoiceLine As System.Windows.Forms.Button
    Friend WithEvents btnRemoveInvoiceLine As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSelectSuite As System.Windows.Forms.Button
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txtListPriceView As System.Windows.Forms.TextBox
    Friend WithEvents rbtnRentUpToFeasibilityPrice As System.Windows.Forms.RadioButton
    Friend WithEvents txtDealDefined As System.Windows.Forms.TextBox
    Friend WithEvents chkShowOnTenancyAgreement As System.Windows.Forms.CheckBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents txtIBAN As System.Windows.Forms.TextBox
    Friend WithEvents cboSecurityDeposit As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents txtInitialNoOfPeople As System.Windows.Forms.TextBox
    Friend WithEvents txtNoOfExt As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtNoOfInternet As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label

#End Region

    ''' <summary>
    ''' Like every Boolean field in Visual Basic, these page flags start False.
    ''' </summary>
    Private _IsTenantPageLoaded As Boolean
    Private _IsGuarantorPageLoaded As Boolean
    Private _IsBankPageLoaded As Boolean

    Private _MySuiteList As OTIISSystemLib.SuiteSelectionView
    Private _IsSuitePageLoaded As Boolean


    Private _IsDealPageLoaded As Boolean
    ''' <summary>
    ''' Decimal keeps money amounts exact in base ten and starts at 0 until a total is stored.
    ''' </summary>
    Private _TotalDefaultDepositPrice As Decimal
    Private _RentAllocationList As ArrayList

    Private _IsRentPageLoaded As Boolean

    Private _MyDefaultItems As ArrayList
    Private _IsInvoiceItemPageLoaded As Boolean

    ''' <summary>
    ''' Has the same ProposedTenancy type as _TenancyAgreement but is a separate reference, so the
    ''' two may point at different objects.
    ''' </summary>
    Private _MyProposedTenancy As OTIISSystemLib.ProposedTenancy
    ''' <summary>
    ''' The template parameter's field that receives the proposal number, as in frmSelectProposedTenancy.
    ''' </summary>
    Private DBFieldNameTenancyProposalNo As String = "TenancyProposalNo"

    ''' <summary>
    ''' Another untyped ArrayList, so its items carry no compile-time type and start as Nothing
    ''' until the list is built.
    ''' </summary>
    Private _MyReportTemplates As ArrayList
    Friend WithEvents sbpProposedTenancyWizard As ValbeRel.CustomControl.ColorPanel
End Class
