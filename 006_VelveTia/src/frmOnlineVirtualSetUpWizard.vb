' Declares the fields of a Windows Forms wizard form: a TabControl, one TabPage field per step,
' the Back, Next and Cancel buttons, and the text boxes, labels, pickers and grid on those pages.
' It also declares private fields typed from OTIISSystemLib and an ArrayList. Since the class is
' Partial, every other declaration of frmOnlineVirtualSetUpWizard in the assembly shares these
' same fields. Each control is declared WithEvents, so any method in the class can handle its
' events through a Handles clause.
Imports System
Imports System.Data.SqlClient
Imports System.Collections
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Imports OTIISSystemLib
Imports OTIISDBLib
Imports DocGenLib
Imports DocGenDBLib

Imports Xceed.Editors
Imports Xceed.Validation
Imports SASPExceptionLib

Partial Public Class frmOnlineVirtualSetUpWizard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Properties"
    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not just this form.
    ''' WithEvents means assigning a new object to a field moves the Handles-bound handlers to the
    ''' new object, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBackTo As System.Windows.Forms.Button
    ''' <summary>
    ''' The TabPage fields below are separate objects; a page appears in a TabControl only once it
    ''' is added to that control's TabPages collection.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every entry field on the company, contact and address pages is a plain TextBox, so its Text
    ''' is a String that can be empty but is never a number or date.
    ''' </summary>
    Friend WithEvents txtAltCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRegisteredNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tbpClientCode As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbpWelcome As System.Windows.Forms.TabPage
    Friend WithEvents tbpPrimaryContact As System.Windows.Forms.TabPage
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtTitlePosition As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAltFirstname As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAltLastname As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFirstname As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbpEnd As System.Windows.Forms.TabPage
    Friend WithEvents btnCreateLease As System.Windows.Forms.Button
    Friend WithEvents lblCreateLease As System.Windows.Forms.Label
    Friend WithEvents lblEnd3 As System.Windows.Forms.Label
    Friend WithEvents lblEnd2 As System.Windows.Forms.Label
    Friend WithEvents lblEnd1 As System.Windows.Forms.Label
    Friend WithEvents tbpContact As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents tbpAddress As System.Windows.Forms.TabPage
    Friend WithEvents txtAltAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents tbpVirtualOffice As System.Windows.Forms.TabPage
    Friend WithEvents tbpExtension As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid shows columns through a DataGridTableStyle whose MappingName matches the bound
    ''' table's name; if the names differ, the grid falls back to its default columns.
    ''' </summary>
    Friend WithEvents dgOnlinePurchase As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' DateTimePicker.Value is a DateTime and always holds a date, so the picker itself cannot
    ''' represent "no start date".
    ''' </summary>
    Friend WithEvents dtpStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents btnSearchExtItem As System.Windows.Forms.Button
    Friend WithEvents txtExtItem As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents btnExtension As System.Windows.Forms.Button
    Friend WithEvents txtExtension As System.Windows.Forms.TextBox
    Friend WithEvents lblExtensionNumber As System.Windows.Forms.Label
    ''' <summary>
    ''' Checked is a Boolean read straight from the box, so it carries no third, undecided state
    ''' unless ThreeState is turned on.
    ''' </summary>
    Friend WithEvents chkExtMarkUp As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Items in a ComboBox are Objects, so code reading SelectedItem must cast it back to whatever
    ''' type was added.
    ''' </summary>
    Friend WithEvents cboDepartment As System.Windows.Forms.ComboBox
    Friend WithEvents lblDepartment As System.Windows.Forms.Label
    ''' <summary>
    ''' The extension list price and price are TextBoxes, so both values are strings; arithmetic on
    ''' them needs parsing, and empty or non-numeric text has to be handled first.
    ''' </summary>
    Friend WithEvents txtExtListPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtExtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblExtensionPrice As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' These five column fields use a column type from the ValbeRel.CustomControl.DataGridFormat
    ''' namespace rather than the standard DataGridTextBoxColumn. Each one is a column style object
    ''' that belongs to a table style such as DataGridTableStyle1.
    ''' </summary>
    Friend WithEvents DataGridTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As ValbeRel.CustomControl.DataGridFormat.DataGridUnSelectableTextBoxColumn
    Friend WithEvents btnViewOnlinePurchase As System.Windows.Forms.Button
    Friend WithEvents tbpSuite As System.Windows.Forms.TabPage
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' A RichTextBox keeps formatted content; Text returns only the plain characters, while Rtf
    ''' returns the markup with the formatting.
    ''' </summary>
    Friend WithEvents rtxtNote As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' This second DateTimePicker is independent of dtpStartDate; nothing in these declarations
    ''' keeps the two dates in any order.
    ''' </summary>
    Friend WithEvents dtpRenew As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtSuiteDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtListPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents btnSearchSuite As System.Windows.Forms.Button
    Friend WithEvents txtSuite As System.Windows.Forms.TextBox
    Friend WithEvents lblSetUpFee As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents tbpReceipt As System.Windows.Forms.TabPage
    Friend WithEvents txtCVC As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtCreditCardType As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtOrderNo As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The set-up fee, deposit, subtotal, tax and total fields are TextBoxes, so each amount is
    ''' stored as text; a computed figure must be formatted back into a string before it is shown
    ''' here.
    ''' </summary>
    Friend WithEvents txtSetUpFee As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtDepositResult As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtNameOnCard As System.Windows.Forms.TextBox
    ''' <summary>
    ''' An ArrayList stores its items as Object, so each item read back needs a cast; the field is
    ''' Nothing until it is assigned.
    ''' </summary>
    Private _PageList As ArrayList
    ''' <summary>
    ''' None of these four fields is WithEvents, so no Handles clause can bind to their events. Each
    ''' one starts as Nothing until code in the class assigns it, so reading a member before that
    ''' assignment raises a NullReferenceException.
    ''' </summary>
    Private _MyVirtualApp As OTIISSystemLib.VirtualApplication
    Private _ExtItem As OTIISSystemLib.AvailableItem
    Private _Department As OTIISSystemLib.Department
    Private _Client As OTIISSystemLib.Client
#End Region

End Class
