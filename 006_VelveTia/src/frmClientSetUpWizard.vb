' Declares the controls and private state of a Windows Forms dialog whose pages are TabPage fields
' on a single TabControl, with Cancel and Next buttons and text boxes, combo boxes, check boxes,
' rich text and labels placed on those pages. Every control is a Friend WithEvents field, so a
' method in this class can attach to its events with a Handles clause, and other code in the same
' assembly can read or set it directly. The Declaration region adds constants and fields that hold
' domain objects, several ArrayList collections, the current page and a mode value.
Imports System.Configuration.ConfigurationManager
Imports OTIISSystemLib
Imports ElmeZo.ElmeZo
Imports SASPExceptionLib.SASPExceptionLib
Imports MindFusion.Common
Imports MindFusion.Scheduling
Imports VelveTia.CommonViewClass
Imports Xceed.Validation
Imports VelveTia.OTIISLicenseValidation

Partial Public Class frmClientSetUpWizard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this field is WithEvents, assigning a new Button to it detaches handlers from the
    ''' old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    ''' <summary>
    ''' Every TabPage field below has the type a TabControl hosts, so these pages can be shown
    ''' through this control.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpPrimaryContact As System.Windows.Forms.TabPage
    Friend WithEvents tbpClientCode As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbpEnquiry As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtLastname As System.Windows.Forms.TextBox
    Friend WithEvents txtAltFirstname As System.Windows.Forms.TextBox
    Friend WithEvents txtAltLastname As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox

    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox

    Friend WithEvents txtAltAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtAltAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents cboClientType As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtAltCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtRegisteredNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstname As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A TabPage like those prefixed tbp, even though its name lacks that prefix.
    ''' </summary>
    Friend WithEvents Welcome As System.Windows.Forms.TabPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtExtension As System.Windows.Forms.TextBox
    Friend WithEvents btnExtension As System.Windows.Forms.Button
    Friend WithEvents btnBackTo As System.Windows.Forms.Button
    Friend WithEvents btnViewExtList As System.Windows.Forms.Button
    Friend WithEvents lblNoOfExt As System.Windows.Forms.Label
    Friend WithEvents lblNoOfSmartOffice As System.Windows.Forms.Label
    Friend WithEvents btnViewSmartOfficeList As System.Windows.Forms.Button
    Friend WithEvents lblNoOfVPN As System.Windows.Forms.Label
    Friend WithEvents chkExtMarkUp As System.Windows.Forms.CheckBox
    Friend WithEvents chkSOMarkUp As System.Windows.Forms.CheckBox
    Friend WithEvents chkVirtualMarkUp As System.Windows.Forms.CheckBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents txtExtItem As System.Windows.Forms.TextBox
    Friend WithEvents btnSearchExtItem As System.Windows.Forms.Button
    ''' <summary>
    ''' RichTextBox rather than TextBox, so this field can hold formatted text.
    ''' </summary>
    Friend WithEvents rtxtLeaseNote As System.Windows.Forms.RichTextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents txtCredentialUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each CheckBox exposes Checked as a Boolean, which any code in the class can read as an on or
    ''' off flag for its page.
    ''' </summary>
    Friend WithEvents chkSkipCredential As System.Windows.Forms.CheckBox
    Friend WithEvents lblDefaultEmail As System.Windows.Forms.Label
    ''' <summary>
    ''' These TabPage fields are ordinary members, so removing a page from the TabControl does not
    ''' clear the field that refers to it.
    ''' </summary>
    Friend WithEvents tbpContactDetails As System.Windows.Forms.TabPage
    Friend WithEvents tbpClientType As System.Windows.Forms.TabPage
    Friend WithEvents tbpExtension As System.Windows.Forms.TabPage
    Friend WithEvents tbpTerm As System.Windows.Forms.TabPage
    Friend WithEvents tbpDeposit As System.Windows.Forms.TabPage
    Friend WithEvents tbpDeal As System.Windows.Forms.TabPage
    Friend WithEvents tbpSmartOffice As System.Windows.Forms.TabPage
    Friend WithEvents tbpSuite As System.Windows.Forms.TabPage
    Friend WithEvents tbpAddress As System.Windows.Forms.TabPage
    Friend WithEvents tbpCredential As System.Windows.Forms.TabPage
    Friend WithEvents txtDefaultEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblDefaultPWMsg As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents chkSkipHottdesk As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents txtHottdeskPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents txtHottdeskListPrice As System.Windows.Forms.TextBox
    Friend WithEvents chkHDAcceptMarkup As System.Windows.Forms.CheckBox
    Friend WithEvents gbHottdesk As System.Windows.Forms.GroupBox
    Friend WithEvents chkApplyVODeal As System.Windows.Forms.CheckBox
    Friend WithEvents tbpEnd As System.Windows.Forms.TabPage
    Friend WithEvents tbpWithholdingTax As System.Windows.Forms.TabPage
    Friend WithEvents tbpHottdesk As System.Windows.Forms.TabPage
    Friend WithEvents tbpImage As System.Windows.Forms.TabPage
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents lblExtension2 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label

#Region "Declaration"
    ''' <summary>
    ''' Private Int32 constant fixed at 3. It cannot be changed at run time, and only code in this
    ''' class can use it.
    ''' </summary>
    Private Const MAXBREAKDOWN As Int32 = 3
    ''' <summary>
    ''' Private string constant holding the literal "Month". Code that compares against it must use
    ''' exactly that spelling and case.
    ''' </summary>
    Private Const UNITDESCMONTH As String = "Month"

    ''' <summary>
    ''' Fields declared with Dim at class level are Private in Visual Basic. They stay Nothing until
    ''' some code in the class assigns them.
    ''' </summary>
    Dim _Client As Client
    Dim _Department As Department
    Dim _Suite As Suite
    Dim _SmartOfficeItem As AvailableItem
    ''' <summary>
    ''' ArrayList stores its items as Object, so each item read from these lists has to be cast to
    ''' its real type before its members can be used. The lists also start as Nothing, so each needs
    ''' a New ArrayList before Add is called.
    ''' </summary>
    Dim _VirtualItems As ArrayList
    Dim _ExtensionAllocList As ArrayList
    Dim _SmartOfficeAllocList As ArrayList
    Dim _ContactList As ArrayList
    Dim _HottdeskAllocList As ArrayList
    ''' <summary>
    ''' Unlike the fields around it, this name has no leading underscore, but it is still Private
    ''' because it is declared with Dim.
    ''' </summary>
    Dim ListSuiteArray As ArrayList
    Dim ListSuiteAllocationArray As ArrayList
    Dim _MyPageList As ArrayList
    ''' <summary>
    ''' Typed as TabPage, so it can hold any one of the pages declared above, such as the value of
    ''' TabControl1.SelectedTab.
    ''' </summary>
    Dim _CurrentPage As TabPage
    Dim _MyProspect As Prospect
    ''' <summary>
    ''' Holds a value of type Mode. Until it is assigned, it keeps the default value of that type.
    ''' </summary>
    Dim CurrentMode As Mode
    ''' <summary>
    ''' Holds a value of type DiscountType. Like the other fields here, it keeps its default until
    ''' code in the class sets it.
    ''' </summary>
    Dim _SelectedDiscountType As DiscountType
    Dim _VirtualItem As AvailableItem
    Dim _DeafaultPackage As HottdeskPackage
    ''' <summary>
    ''' Private string constant placed between the instance fields. Like the constants at the top of
    ''' the region, it is fixed, and only this class can use it.
    ''' </summary>
    Private Const NoteForFirstMonth As String = "First Month Charge"

#End Region


End Class
