' Declares the controls of a Windows Forms form that holds a ProposedTenancy and a language
' setting. The controls are labels for several address, contact, identity and bank account blocks,
' one Cancel button, panels, and two DataGrids with their table and column styles. Because the
' class is Partial, these fields merge at compile time with every other Partial
' frmPreviewProposedTenancy declaration into one Form subclass, so all of its members share them.
' WithEvents lets methods in the class bind to control events through Handles clauses, and those
' bindings follow whatever object the field currently holds.
Imports ValbeRel.CustomControl.DataGridFormat
Imports System.Drawing.Printing
Imports OTIISSystemLib
Imports System.Web.Services
Imports System.Text.RegularExpressions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPreviewProposedTenancy
    Inherits System.Windows.Forms.Form

#Region "Designer - Window Form"

    ''' <summary>
    ''' Designer-generated forms use this container to track components that are disposed with the
    ''' form; it stays Nothing until something assigns it, so disposal code has to allow for
    ''' Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field can be named in Handles clauses, so renaming a control means renaming
    ''' every such clause and every reference to it as well.
    ''' </summary>
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblCompanyName, the three lblAddressLine labels and lblPostCode form one address block; the
    ''' number suffixes order the lines by name only, since on-screen position comes from each
    ''' control's Location.
    ''' </summary>
    Friend WithEvents lblAddressLine2 As System.Windows.Forms.Label
    Friend WithEvents lblAddressLine1 As System.Windows.Forms.Label
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblAddressLine3 As System.Windows.Forms.Label
    Friend WithEvents lblPostCode As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblBusinessNumber As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblContactNumber As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblGr labels repeat an address block with a name and email; lblGrAddressLine1 is
    ''' declared further down, so this block's three address lines are not next to each other in the
    ''' field list.
    ''' </summary>
    Friend WithEvents lblGrAddressLine3 As System.Windows.Forms.Label
    Friend WithEvents lblGrAddressLine2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblGrName As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblGrPostCode As System.Windows.Forms.Label
    Friend WithEvents lblGrEmail As System.Windows.Forms.Label
    Friend WithEvents lblPlaceIssued As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDateIssued As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblIDType and lblIDNumber sit with lblPlaceIssued and lblDateIssued above as one set of
    ''' identity document fields.
    ''' </summary>
    Friend WithEvents lblIDNumber As System.Windows.Forms.Label
    Friend WithEvents lblIDType As System.Windows.Forms.Label
    ''' <summary>
    ''' btnCancel is the only Button declared in this class.
    ''' </summary>
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblWebAddress As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblHO labels make a further address block: contact name, three address lines, post code,
    ''' phone number and email.
    ''' </summary>
    Friend WithEvents lblHOPhoneNo As System.Windows.Forms.Label
    Friend WithEvents lblHOEmail As System.Windows.Forms.Label
    Friend WithEvents lblHOPostCode As System.Windows.Forms.Label
    Friend WithEvents lblHOContactName As System.Windows.Forms.Label
    Friend WithEvents lblHOAddressLine3 As System.Windows.Forms.Label
    Friend WithEvents lblHOAddressLine2 As System.Windows.Forms.Label
    Friend WithEvents lblHOAddressLine1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' One set of bank account labels (bank name, account name, account number, BSB, Swift), joined
    ''' by lblIBAN declared further down.
    ''' </summary>
    Friend WithEvents lblSwift As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblBSB As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblAccountNo As System.Windows.Forms.Label
    Friend WithEvents lblAccountName As System.Windows.Forms.Label
    Friend WithEvents lblBankName As System.Windows.Forms.Label
    ''' <summary>
    ''' A second account set with the TELTELIN prefix, which also includes lblSRVBSB, lblSRVIBAN and
    ''' lblTELTELINContactNumber declared elsewhere in this list.
    ''' </summary>
    Friend WithEvents lblTELTELINSwift As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblTELTELINAccountNo As System.Windows.Forms.Label
    Friend WithEvents lblTELTELINAccountName As System.Windows.Forms.Label
    Friend WithEvents lblTELTELINBranchName As System.Windows.Forms.Label
    Friend WithEvents lblSRVBSB As System.Windows.Forms.Label
    Friend WithEvents lblTELTELINBankName As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cr labels come in pairs numbered 1 and 2, each pair giving a company name, contact name
    ''' and contact number; adding a third entry needs another such trio.
    ''' </summary>
    Friend WithEvents lblCrContactNumber2 As System.Windows.Forms.Label
    Friend WithEvents lblCrCompanyName2 As System.Windows.Forms.Label
    Friend WithEvents lblCrContactNumber1 As System.Windows.Forms.Label
    Friend WithEvents lblCrCompanyName1 As System.Windows.Forms.Label
    Friend WithEvents lblCrContactName2 As System.Windows.Forms.Label
    Friend WithEvents lblCrContactName1 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' These columns use the ValbeRel DataGridUnSelectableTextBoxColumn type instead of the
    ''' standard text box column.
    ''' </summary>
    Private WithEvents DataGridTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Private WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Private WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Private WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    ''' <summary>
    ''' A DataGridTableStyle applies to a grid only when its MappingName matches the bound table's
    ''' name. The order of its GridColumnStyles, not the number in a column field's name, sets the
    ''' display order, so DataGridTextBoxColumn11, declared after 19, could still show first.
    ''' </summary>
    Private WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Private WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Private WithEvents DataGridTextBoxColumn6 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataGrid is the older Windows Forms grid, which lays out its columns through
    ''' DataGridTableStyle objects rather than a Columns collection.
    ''' </summary>
    Friend WithEvents dgInoviceConsumableItems As System.Windows.Forms.DataGrid
    Private WithEvents DataGridTextBoxColumn10 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Private WithEvents DataGridTextBoxColumn9 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Private WithEvents DataGridTextBoxColumn8 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Private WithEvents DataGridTextBoxColumn7 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgInoviceRecurringItems As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Three table style fields exist for the two grids; a grid can hold several styles and uses
    ''' the one whose MappingName matches the table it is showing.
    ''' </summary>
    Private WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' These columns use the standard DataGridTextBoxColumn type rather than the ValbeRel column
    ''' type declared for the other grid columns. Moving a column from one set to the other means
    ''' changing its declared type as well.
    ''' </summary>
    Private WithEvents DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
    Private WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
    Private WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
    Private WithEvents DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
    Private WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Private WithEvents DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn
    Private WithEvents DataGridTextBoxColumn17 As System.Windows.Forms.DataGridTextBoxColumn
    Private WithEvents DataGridTextBoxColumn18 As System.Windows.Forms.DataGridTextBoxColumn
    Private WithEvents DataGridTextBoxColumn19 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on, the short names Panel and Label are used; they bind through whatever namespace
    ''' imports are in effect, so an imported type with the same name would change what these fields
    ''' are.
    ''' </summary>
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Label69 As Label
    ''' <summary>
    ''' The tenancy terms shown as labels: number of people, initial term and end date.
    ''' </summary>
    Friend WithEvents lblNoOfPeople As Label
    Friend WithEvents lblInitialTerm As Label
    Friend WithEvents lblEndDate As Label
    ''' <summary>
    ''' Like the columns declared above, this uses the standard DataGridTextBoxColumn type rather
    ''' than the ValbeRel column type.
    ''' </summary>
    Private WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents lblTELTELINContactNumber As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents lblGrAddressLine1 As Label
    Friend WithEvents Panel11 As Panel
    ''' <summary>
    ''' lblIBAN joins the first bank account set and lblSRVIBAN the TELTELIN set, each with its
    ''' numbered caption label.
    ''' </summary>
    Friend WithEvents lblIBAN As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents lblSRVIBAN As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents lblForUnderLine2 As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label81 As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label79 As Label
    ''' <summary>
    ''' A further standard DataGridTextBoxColumn; it appears in a grid only once it is added to some
    ''' table style's GridColumnStyles.
    ''' </summary>
    Private WithEvents DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn
#End Region

#Region "Group Constructors and private variables and private variables"


    ''' <summary>
    ''' Holds the OTIISLanguage for the form; until assigned, it keeps the type's default value, so
    ''' code reading it before assignment has to allow for that.
    ''' </summary>
    Private _SelectedLangauge As OTIISLanguage
    ''' <summary>
    ''' Holds the ProposedTenancy the form works with; being Private, it can be set only from
    ''' members of this class, across all its Partial declarations.
    ''' </summary>
    Private _MyTenancyAgreement As ProposedTenancy

#End Region

End Class
