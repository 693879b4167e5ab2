Imports OTIISSystemLib
Imports OTIISDBLib
Imports MindFusion.Scheduling
#If Not Debug Then
Imports ElmeZo.OTIISException
#End If
Imports VelveTia.SharedModule
Imports ValbeRel.CustomControl.DataGridFormat
Imports Xceed.Grid
Imports ValbeRel.CustomControl

Partial Public Class frmClient
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The controls in this region are maintained through the Windows Forms designer. Change them
    ''' in the designer so the generated setup code stays consistent with these declarations.
    ''' </summary>
    Friend WithEvents chkExcludeInterest As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' WithEvents lets methods in this class attach to a control's events through a Handles clause.
    ''' Removing it from a field makes any Handles clause that names that field fail to compile.
    ''' </summary>
    Friend WithEvents dgVirtual As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' A DataGridTableStyle affects a DataGrid only when its MappingName matches the table or list
    ''' the grid is bound to, so the five columns that follow show up only through this style.
    ''' </summary>
    Friend WithEvents DataGridTableStyle6 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' These columns use the custom column type from ValbeRel.CustomControl.DataGridFormat, which
    ''' is imported above. Changing the type of one field changes only that column, but the designer
    ''' setup code must create the same type.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn23 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn24 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn25 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn26 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn27 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgLease As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' DataGridTableStyle7 is followed by six columns, numbered 28 to 33, which go on from the
    ''' numbering of the previous style's columns. The numbers are designer defaults and don't give
    ''' any order to the grid.
    ''' </summary>
    Friend WithEvents DataGridTableStyle7 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn28 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn29 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn30 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn31 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn32 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn33 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents dgSubClient As System.Windows.Forms.DataGrid
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents cboPaymentType As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Because this is a TextBox, the amount is held as free text, and any calculation with it must
    ''' parse the value first.
    ''' </summary>
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckBox exposes both Checked and CheckState. If the designer sets ThreeState, a handler
    ''' that reads only Checked treats the indeterminate state as checked.
    ''' </summary>
    Friend WithEvents chkPayInvoiceAmt As System.Windows.Forms.CheckBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtBankName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BSB and account numbers are kept in TextBoxes rather than numeric controls, so any leading
    ''' zeros in what the user types stay in the text.
    ''' </summary>
    Friend WithEvents txtBSBNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents chkApplyPayment As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting Enabled or Visible on a GroupBox also applies to every control placed inside it. The
    ''' three group boxes declared here can therefore switch whole sets of fields on or off at once.
    ''' </summary>
    Friend WithEvents gbCreditCard As System.Windows.Forms.GroupBox
    Friend WithEvents gbDirectDebit As System.Windows.Forms.GroupBox
    Friend WithEvents gbPayment As System.Windows.Forms.GroupBox
    Friend WithEvents txtWithHoldingID As System.Windows.Forms.TextBox
    Friend WithEvents chkApplyWithHolding As System.Windows.Forms.CheckBox
    Friend WithEvents lblWithHoldingID As System.Windows.Forms.Label
    ''' <summary>
    ''' The buttons are declared WithEvents so that their Click handlers can be bound with Handles
    ''' clauses. Renaming a field here without renaming it in those clauses breaks compilation.
    ''' </summary>
    Friend WithEvents btnWizard As System.Windows.Forms.Button
    Friend WithEvents btnRecurringRemove As System.Windows.Forms.Button
    Friend WithEvents dgRecurringAllocation As System.Windows.Forms.DataGrid
    Friend WithEvents btnVDelete As System.Windows.Forms.Button
    Friend WithEvents btnDeleteVLAN As System.Windows.Forms.Button
    Friend WithEvents dgVLAN As System.Windows.Forms.DataGrid
    Friend WithEvents btnNewSuite As System.Windows.Forms.Button
    Friend WithEvents btnSuiteDelete As System.Windows.Forms.Button
    Friend WithEvents btnVirtualWizard As System.Windows.Forms.Button
    ''' <summary>
    ''' A TabPage holds its own child controls, and the labels declared next may be sited on it by
    ''' the designer code.
    ''' </summary>
    Friend WithEvents tbpGuarantor As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The gaps in the label numbering come from designer defaults and don't indicate controls that
    ''' are grouped together.
    ''' </summary>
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
#End Region

End Class
