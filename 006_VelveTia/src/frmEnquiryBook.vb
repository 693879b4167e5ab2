' Declares the controls and working state of a Windows Forms form for recording enquiries. The
' controls sit on tab pages for the enquiry, an address, a service pack, an image and a guarantor,
' alongside a follow-up grid. That grid's column fields use DataGridUnSelectableTextBoxColumn and
' DataGridUnSelectableBoolColumn from the imported ValbeRel.CustomControl.DataGridFormat
' namespace. Controls are Friend WithEvents fields, so any method of the class can attach to their
' events with a Handles clause. Private fields hold an EnquiryBook, two DataViews, the current
' Mode and three constants, and being a partial class, these declarations merge with every other
' declaration of frmEnquiryBook into one type.
Imports OTIISSystemLib
Imports ValbeRel
Imports OTIISDBLib
Imports System.Data.SqlClient
Imports ValbeRel.CustomControl.DataGridFormat

Partial Public Class frmEnquiryBook
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Because each control field is WithEvents, assigning a different control to it moves any
    ''' Handles-clause handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpEnquiry As System.Windows.Forms.TabPage
    Friend WithEvents tbpAddress As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' Several fields come in a plain and an Alt form (first and last name, company name, the
    ''' address lines); each of a pair is its own TextBox with its own Text.
    ''' </summary>
    Friend WithEvents txtAltAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAd As System.Windows.Forms.TextBox
    Friend WithEvents txtAgent As System.Windows.Forms.TextBox
    Friend WithEvents txtReferedBy As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' StatusBar1 is the older StatusBar control; a StatusBarPanel such as StatusBarPanel1 is shown
    ''' only while the bar's ShowPanels is True, otherwise the bar shows its own Text.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents txtAltLastname As System.Windows.Forms.TextBox
    Friend WithEvents txtAltFirstname As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstname As System.Windows.Forms.TextBox
    ''' <summary>
    ''' For cboEnquiryType, cboEnquirySource and cboEnquiryStatus, SelectedIndex is -1 while nothing
    ''' is chosen, and SelectedItem is then Nothing.
    ''' </summary>
    Friend WithEvents cboEnquiryType As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboEnquirySource As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value is always a DateTime, defaulting to the current date and time, so
    ''' an untouched enquiry or start date cannot be told from a chosen one by Value alone.
    ''' </summary>
    Friend WithEvents DTEnquiryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAltCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents DTStartDate As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' txtNoOfPeople, like the size, rent, total and furniture counts further down, is a TextBox,
    ''' so its Text is a string that may be empty or non-numeric and must be parsed before use as a
    ''' number.
    ''' </summary>
    Friend WithEvents txtNoOfPeople As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    ''' <summary>
    ''' components is Private and not WithEvents, so no Handles clause can attach to it, unlike the
    ''' controls around it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents tbpServicePack As System.Windows.Forms.TabPage
    Friend WithEvents tbpImage As System.Windows.Forms.TabPage
    Friend WithEvents txtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btnLoadFile As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents cboEnquiryStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fields ending in 1 and 2 form two parallel package lines of size, description, rent and
    ''' package total; the suffix ties each value to its line.
    ''' </summary>
    Friend WithEvents txtSize1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRent1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPackageTotal1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPackageTotal2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRent2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc2 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtVisitorChair As System.Windows.Forms.TextBox
    Friend WithEvents txtSuiteDesk As System.Windows.Forms.TextBox
    Friend WithEvents txtChairs As System.Windows.Forms.TextBox
    Friend WithEvents txtCabinet As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtNoOfHottdesk As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtExtension As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtSmartOffice As System.Windows.Forms.TextBox
    Friend WithEvents txtSize2 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridTextBoxColumn6 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn7 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn8 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn9 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn10 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn11 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblLogo As System.Windows.Forms.Label
    Friend WithEvents lblFilePath As System.Windows.Forms.Label
    Friend WithEvents lblMsg2 As System.Windows.Forms.Label
    Friend WithEvents lblMsg1 As System.Windows.Forms.Label
    ''' <summary>
    ''' dgFollowUpItem is the legacy System.Windows.Forms.DataGrid, the control that
    ''' DataGridTableStyle and DataGrid column styles work with, not a DataGridView.
    ''' </summary>
    Friend WithEvents dgFollowUpItem As System.Windows.Forms.DataGrid
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtPosition As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn1 As DataGridUnSelectableTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As DataGridUnSelectableTextBoxColumn
    ''' <summary>
    ''' A DataGridBoolColumn can show a third, null state while its AllowNull is True.
    ''' </summary>
    Friend WithEvents DataGridBoolColumn2 As DataGridUnSelectableBoolColumn
    ''' <summary>
    ''' The guarantor fields also come in plain and Alt forms, except the contact number, which has
    ''' a single box.
    ''' </summary>
    Friend WithEvents tbpGuarantor As System.Windows.Forms.TabPage
    Friend WithEvents txtAltGuarantorAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtAltGuarantorName As System.Windows.Forms.TextBox
    Friend WithEvents txtGuarantorAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtGuarantorContactNo As System.Windows.Forms.TextBox
    Friend WithEvents txtGuarantorName As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label

#End Region

#Region "Local Declaration"

    Private _EnquiryBook As EnquiryBook
    ''' <summary>
    ''' theView and theSuiteSelectionView are separate DataView objects, each with its own Sort and
    ''' RowFilter, so filtering one leaves the rows visible through the other as they were; both
    ''' start as Nothing.
    ''' </summary>
    Private theView As DataView
    Private theSuiteSelectionView As DataView

    Private CurrentMode As Mode
    ''' <summary>
    ''' MAXBREAKDOWN is a compile-time constant of 3; each use is replaced by the value when
    ''' compiled, so a change needs a rebuild of the code using it.
    ''' </summary>
    Private Const MAXBREAKDOWN As Integer = 3
    ''' <summary>
    ''' UNITDESCMONTH and ZERO have no access modifier, which makes class-level constants Private in
    ''' Visual Basic.
    ''' </summary>
    Const UNITDESCMONTH As String = "Month"
    ''' <summary>
    ''' ZERO is the string "0", not a number, so comparing it with a TextBox Text is an exact string
    ''' match: "0.00" or " 0" would not equal it.
    ''' </summary>
    Const ZERO As String = "0"

#End Region
End Class
