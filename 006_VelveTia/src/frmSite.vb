' A form for creating a new site or editing an existing one, moving values between its controls
' and an OTIISSystemLib.Site object. A caller opens it with ShowAdd or ShowEdit. Each sets the
' current mode, and for editing the site, before filling the company, location, site type, service
' split and version controls, because those loaders read both. The company, location and site type
' combo boxes list entries in the same order as the global system's lists, so a selected index is
' later used to fetch the matching object back. On OK, ValidateEntry checks the entries in order
' and stops at the first problem, which it reports in the status bar. Only then are values written
' onto the site, a new site added to its location, and the service split rate set or removed;
' Cancel closes without touching the site object.
Imports OTIISSystemLib.Site
Imports OTIISSystemLib.Company
Imports OTIISSystemLib.Location
Imports OTIISSystemLib.SiteType
Imports OTIISSystemLib.ItemMaster

Public Class frmSite

    ''' <summary>
    ''' Builds the designer controls, so the form must be constructed before ShowAdd or ShowEdit
    ''' fill those controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The site being edited: set by ShowEdit, or created in btnOK_Click in add mode, and Nothing
    ''' until then; the loaders read it only in edit mode.
    ''' </summary>
    Private _Site As OTIISSystemLib.Site

#Region "Modular Variables"
    'Modular to Track Current Mode
    Private Enum Mode
        Add
        Edit
    End Enum


    Private CurrentMode As Mode
#End Region

#Region "Display Mode"
    ''' <summary>
    ''' Mode is set first because every loader called below branches on it; then all entry fields
    ''' are blanked and each combo box is filled with its first entry selected.
    ''' </summary>
    Friend Sub ShowAdd()
        Me.CurrentMode = Mode.Add
        Me.Text = "O.T.I.I.S - Set up new site -"

        Me.txtSiteName.Text = ""
        Me.txtDescription.Text = ""
        Me.txtWebPage.Text = ""
        Me.txtEmail.Text = ""
        Me.txtPhone.Text = ""
        Me.txtFax.Text = ""
        Me.txtAltDescription.Text = ""

        Me.txtAddressLine1.Text = ""
        Me.txtAddressLine2.Text = ""
        Me.txtAddressLine3.Text = ""
        Me.txtPostCode.Text = ""

        Me.txtAltName.Text = ""
        Me.txtAltAddressLine1.Text = ""
        Me.txtAltAddressLine2.Text = ""
        Me.txtAltAddressLine3.Text = ""

        Me.txtBankName.Text = ""
        Me.txtAltBankName.Text = ""
        Me.txtAccountName.Text = ""
        Me.txtAltAccountName.Text = ""
        Me.txtBranchName.Text = ""
        Me.txtAltBranchName.Text = ""
        Me.txtBranchNumber.Text = ""
        Me.txtAccountType.Text = ""
        Me.txtAltAccountType.Text = ""
        Me.txtBSBNumber.Text = ""
        Me.txtAccountNo.Text = ""
        Me.txtSwiftCode.Text = ""
        Me.txtMerchantID.Text = ""
        Me.txtTerminalID.Text = ""

        Me.txtObretroSpace.Text = ""
        Me.txtCommonSpace.Text = ""

        ' Assigning the number 0 puts the text 0 in both limit boxes, so an untouched add form
        ' passes the limit checks in ValidateEntry.
        Me.txtNetLimit.Text = 0
        Me.txtCallLimit.Text = 0
        ' The currency labels are cleared here and refilled by cboLocation_SelectedIndexChanged
        ' once LoadLocation selects the first location.
        Me.lblCurrency.Text = ""
        Me.lblNetCurrency.Text = ""

        Me.txtInvoiceNote.Text = ""
        Me.txtAltInvoiceNote.Text = ""

        Me.StatusBarPanel1.Text = "Enter Obretro Site Details"

        Me.LoadCompany()
        Me.LoadLocation()
        Me.LoadSiteType()
        Me.LoadServiceSplit()
        Me.LoadHottdeskVersion()

        ' Show opens the form without blocking; values only reach a site object when the user
        ' presses OK.
        Me.Show()

        Me.txtSiteName.Focus()
    End Sub

    ''' <summary>
    ''' Mode and _Site are stored before anything else because the loaders use both to select the
    ''' site's current company, location, site type, split rate and version.
    ''' </summary>
    Friend Sub ShowEdit(ByVal aSite As OTIISSystemLib.Site)
        Me.CurrentMode = Mode.Edit
        Me._Site = aSite

        Me.Text = "O.T.I.I.S - Site Set Up <" & aSite.SiteID & "> -"

        ' The location cannot be changed while editing, but the combo still gets the site's
        ' location selected so btnOK_Click can fetch it by index.
        Me.cboLocation.Enabled = False

        'display value
        Me.txtSiteName.Text = Me._Site.SiteName
        Me.txtDescription.Text = Me._Site.Description
        Me.txtWebPage.Text = Me._Site.WebPage
        Me.txtEmail.Text = Me._Site.Email
        Me.txtPhone.Text = Me._Site.Phone
        Me.txtFax.Text = Me._Site.Fax

        Me.txtAddressLine1.Text = Me._Site.AddressLine1
        Me.txtAddressLine2.Text = Me._Site.AddressLine2
        Me.txtAddressLine3.Text = Me._Site.AddressLine3
        Me.txtPostCode.Text = Me._Site.PostCode

        Me.txtAltName.Text = Me._Site.AltSiteName
        Me.txtAltDescription.Text = Me._Site.AltDescription

        Me.txtAltAddressLine1.Text = Me._Site.AltAddressLine1
        Me.txtAltAddressLine2.Text = Me._Site.AltAddressLine2
        Me.txtAltAddressLine3.Text = Me._Site.AltAddressLine3

        Me.StatusBarPanel1.Text = "Enter Obretro Site Details"

        ' The check box is on only for the Franchise report type; any other type shows unchecked
        ' and is saved back as Company on OK.
        Me.chkReportType.Checked = Me._Site.ReportType = OTIISSystemLib.OTIISSiteReportType.Franchise

        'Bank Account
        Me.txtBankName.Text = Me._Site.BankName
        Me.txtAltBankName.Text = Me._Site.AltBankName
        Me.txtAccountName.Text = Me._Site.AccountName
        Me.txtAltAccountName.Text = Me._Site.AltAccountName
        Me.txtBranchName.Text = Me._Site.BranchName
        Me.txtAltBranchName.Text = Me._Site.AltBranchName
        Me.txtBranchNumber.Text = Me._Site.BranchNumber
        Me.txtAccountType.Text = Me._Site.AccountType
        Me.txtAltAccountType.Text = Me._Site.AltAccountType
        Me.txtBSBNumber.Text = Me._Site.BSBNumber
        Me.txtAccountNo.Text = Me._Site.AccountNo
        Me.txtSwiftCode.Text = Me._Site.SwiftCode
        Me.txtObretroSpace.Text = Me._Site.ObretroSpace
        Me.txtCommonSpace.Text = Me._Site.CommonSpace
        Me.txtMerchantID.Text = Me._Site.MerchantID
        Me.txtTerminalID.Text = Me._Site.TerminalID


        Me.txtObretroSpace.Text = Me._Site.ObretroSpace
        Me.txtCommonSpace.Text = Me._Site.CommonSpace
        Me.txtCallLimit.Text = Me._Site.CallTransactionLimit
        Me.txtNetLimit.Text = Me._Site.InternetUsageTransactionLimit

        Me.txtInvoiceNote.Text = Me._Site.InvoiceNote
        Me.txtAltInvoiceNote.Text = Me._Site.AltInvoiceNote

        Me.chkAccountSummary.Checked = Me._Site.ActiveSite
        Me.chkCallBilling.Checked = Me._Site.ChargeCallBilling
        Me.chkInternetBilling.Checked = Me._Site.ChargeInternetBilling

        Me.chkWorkstationPackageEnabled.Checked = Me._Site.WorkstationPackagesEnabled

        ' Loaded after the text fields; the selection LoadLocation makes raises
        ' cboLocation_SelectedIndexChanged, which fills the currency labels from the chosen
        ' location.
        Me.LoadCompany()
        Me.LoadLocation()
        Me.LoadSiteType()
        Me.LoadServiceSplit()
        Me.LoadHottdeskVersion()

        Me.Show()

        Me.txtSiteName.Focus()
    End Sub
#End Region

#Region "Load Data Source"
    ''' <summary>
    ''' Company names are added in the same order as the global company list, so the combo index
    ''' equals the index btnOK_Click passes to GetCompany. In edit mode the entry whose CompanyID
    ''' matches the site's company is selected; if none matches or the site has no company,
    ''' vSelectedIndex keeps its default of 0 and the first company is selected.
    ''' </summary>
    Private Sub LoadCompany()
        'load combobox
        Me.cboCompany.Items.Clear()

        Dim vCount As Integer
        Dim vCompany As OTIISSystemLib.Company
        Dim vSelectedIndex As Integer


        For vCount = 0 To Globals.theSystem.CompanyCount - 1
            vCompany = Globals.theSystem.GetCompany(vCount)
            cboCompany.Items.Add(vCompany.CompanyName)
            If Me.CurrentMode = Mode.Edit Then
                If Not (Me._Site.Company Is Nothing) Then
                    If Me._Site.Company.CompanyID = vCompany.CompanyID Then
                        vSelectedIndex = vCount
                    End If
                End If
            End If
        Next

        If Me.CurrentMode = Mode.Edit Then
            Me.cboCompany.SelectedIndex = vSelectedIndex
        Else
            If Me.cboCompany.Items.Count > 0 Then
                Me.cboCompany.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like LoadCompany but matches on LocationCode. Example: with three locations where the
    ''' site's code equals the second one's, vSelectedIndex becomes 1.
    ''' </summary>
    Private Sub LoadLocation()
        'load combobox
        Me.cboLocation.Items.Clear()

        Dim vCount As Integer
        Dim vLocation As OTIISSystemLib.Location
        Dim vSelectedIndex As Integer

        For vCount = 0 To Globals.theSystem.LocationCount - 1
            vLocation = Globals.theSystem.GetLocation(vCount)
            cboLocation.Items.Add(vLocation.Description)
            If Me.CurrentMode = Mode.Edit Then
                If Me._Site.Location.LocationCode = vLocation.LocationCode Then
                    vSelectedIndex = vCount
                End If
            End If
        Next

        If Me.CurrentMode = Mode.Edit Then
            Me.cboLocation.SelectedIndex = vSelectedIndex
        Else
            If Me.cboLocation.Items.Count > 0 Then
                Me.cboLocation.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both currency labels show the selected location's currency, reached through its city and
    ''' country. The combo index goes straight to GetLocation, relying on the order LoadLocation
    ''' kept; -1 means nothing is selected and is ignored.
    ''' </summary>
    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        If Me.cboLocation.SelectedIndex > -1 Then
            Dim vLocation As OTIISSystemLib.Location = Globals.theSystem.GetLocation(Me.cboLocation.SelectedIndex)
            Me.lblCurrency.Text = vLocation.City.Country.Currency.CurrencyCode
            Me.lblNetCurrency.Text = vLocation.City.Country.Currency.CurrencyCode
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as LoadCompany, matching the site's SiteType by SiteTypeID; btnOK_Click later
    ''' passes the index to GetSiteType.
    ''' </summary>
    Private Sub LoadSiteType()
        'load combobox
        Me.cboSiteType.Items.Clear()

        Dim vCount As Integer
        Dim vSiteType As OTIISSystemLib.SiteType
        Dim vSelectedIndex As Integer

        For vCount = 0 To Globals.theSystem.SiteTypeCount - 1
            vSiteType = Globals.theSystem.GetSiteType(vCount)
            cboSiteType.Items.Add(vSiteType.Description)
            If Me.CurrentMode = Mode.Edit Then
                If Me._Site.SiteType.SiteTypeID = vSiteType.SiteTypeID Then
                    vSelectedIndex = vCount
                End If
            End If
        Next

        If Me.CurrentMode = Mode.Edit Then
            Me.cboSiteType.SelectedIndex = vSelectedIndex
        Else
            If Me.cboSiteType.Items.Count > 0 Then
                Me.cboSiteType.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' In edit mode the rate and item code appear only when the site uses a split rate; otherwise
    ''' the rate shows 0 and the item is blank. The enabled state of the split controls is set here
    ''' only in edit mode.
    ''' </summary>
    Private Sub LoadServiceSplit()
        If Me.CurrentMode = Mode.Add Then
            Me.txtServiceRate.Text = 0
            Me.txtItem.Text = String.Empty
            Me.chkUseServiceSplit.Checked = False
        Else
            If Me._Site.UseServiceSplitRate Then
                Me.txtServiceRate.Text = Me._Site.ServiceAllocRate
                Me.txtItem.Text = Me._Site.ServiceSplitItemCode
                Me.chkUseServiceSplit.Checked = True
            Else
                Me.txtServiceRate.Text = 0
                Me.txtItem.Text = String.Empty
                Me.chkUseServiceSplit.Checked = False
            End If

            Me.txtServiceRate.Enabled = Me.chkUseServiceSplit.Checked
            Me.txtItem.Enabled = Me.chkUseServiceSplit.Checked
            Me.btnSearchItem.Enabled = Me.chkUseServiceSplit.Checked
        End If
    End Sub

    ''' <summary>
    ''' Unchecking wipes the rate and item and greys the item box by copying the rate box's colour,
    ''' while checking makes it white. The rate box, item box and search button follow the check
    ''' box, and the item box is read-only while unchecked.
    ''' </summary>
    Private Sub chkUseServiceSplit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseServiceSplit.CheckedChanged
        If Not Me.chkUseServiceSplit.Checked Then
            Me.txtServiceRate.Text = 0
            Me.txtItem.Text = String.Empty
            Me.txtItem.BackColor = Me.txtServiceRate.BackColor
        Else
            Me.txtItem.BackColor = System.Drawing.Color.White
        End If
        Me.txtServiceRate.Enabled = Me.chkUseServiceSplit.Checked
        Me.txtItem.Enabled = Me.chkUseServiceSplit.Checked
        Me.btnSearchItem.Enabled = Me.chkUseServiceSplit.Checked

        Me.txtItem.ReadOnly = Not Me.chkUseServiceSplit.Checked
    End Sub

    ''' <summary>
    ''' The code is upper-cased and trimmed exactly as ValidateEntry does, so a code that passed
    ''' validation returns the same item here.
    ''' </summary>
    Private ReadOnly Property ServiceSplitItem() As OTIISSystemLib.ItemMaster
        Get
            Return Globals.theSystem.GetItemMasterByCode(Me.txtItem.Text.ToUpper.Trim)
        End Get
    End Property

    ''' <summary>
    ''' The item picker is modal; only an OK result copies the chosen item's code into the item box,
    ''' and the picker is disposed either way.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim vFrm As New frmSelectItemMaster

        vFrm.ShowAllDialog()
        If vFrm.DialogResult = DialogResult.OK Then
            Me.txtItem.Text = vFrm.ItemMaster.ItemCode
        End If

        vFrm.Dispose()
    End Sub

    ''' <summary>
    ''' In edit mode, selects the entry whose number (by Val) equals the site's HottdeskVersion. If
    ''' several match, the last wins; if none match, the first entry is chosen. In add mode the
    ''' selection is left unchanged.
    ''' </summary>
    Private Sub LoadHottdeskVersion()
        If Me.CurrentMode = Mode.Edit Then
            Dim vCount As Integer
            Dim vIndex As Integer = -1

            For vCount = 0 To Me.cboHottdeskVersion.Items.Count - 1
                If Val(CStr(cboHottdeskVersion.Items(vCount))) = Me._Site.HottdeskVersion Then
                    vIndex = vCount
                End If
            Next

            If vIndex > -1 Then
                Me.cboHottdeskVersion.SelectedIndex = vIndex
            Else
                Me.cboHottdeskVersion.SelectedIndex = 0
            End If
        End If
    End Sub
#End Region

    'On Cancel
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing discards the entries; in edit mode the site object is unchanged because values
        ' are only copied onto it in btnOK_Click.
        Me.Close()
        Me.Dispose()
    End Sub

#Region "Validation"
    'On OK
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Nothing is written unless every check passes; the location is then fetched by combo
        ' index, which LoadLocation kept in step with the global list.
        If Me.ValidateEntry Then
            Dim vLocation As OTIISSystemLib.Location = Globals.theSystem.GetLocation(Me.cboLocation.SelectedIndex)

            If Me.CurrentMode = Mode.Add Then
                ' The new site is built from the chosen location and company, but it only joins
                ' the location further down, after its fields are filled.
                Me._Site = vLocation.GetNewSiteObject(theSystem.GetCompany(Me.cboCompany.SelectedIndex))
            End If

            ' Only the name, phone and merchant ID are trimmed; the other text fields are stored
            ' as typed.
            Me._Site.SiteName = Me.txtSiteName.Text.Trim
            Me._Site.Description = Me.txtDescription.Text
            Me._Site.WebPage = Me.txtWebPage.Text
            Me._Site.Email = Me.txtEmail.Text
            Me._Site.Phone = Me.txtPhone.Text.Trim
            Me._Site.Fax = Me.txtFax.Text

            Me._Site.AddressLine1 = Me.txtAddressLine1.Text
            Me._Site.AddressLine2 = Me.txtAddressLine2.Text
            Me._Site.AddressLine3 = Me.txtAddressLine3.Text
            Me._Site.PostCode = Me.txtPostCode.Text

            Me._Site.AltSiteName = Me.txtAltName.Text
            Me._Site.AltAddressLine1 = Me.txtAltAddressLine1.Text
            Me._Site.AltAddressLine2 = Me.txtAltAddressLine2.Text
            Me._Site.AltAddressLine3 = Me.txtAltAddressLine3.Text
            Me._Site.AltDescription = Me.txtAltDescription.Text

            Me._Site.SiteType = theSystem.GetSiteType(Me.cboSiteType.SelectedIndex)
            Me._Site.Company = theSystem.GetCompany(Me.cboCompany.SelectedIndex)

            Me._Site.BankName = Me.txtBankName.Text
            Me._Site.AltBankName = Me.txtAltBankName.Text
            Me._Site.AccountName = Me.txtAccountName.Text
            Me._Site.AltAccountName = Me.txtAltAccountName.Text
            Me._Site.BranchName = Me.txtBranchName.Text
            Me._Site.AltBranchName = Me.txtAltBranchName.Text
            Me._Site.BranchNumber = Me.txtBranchNumber.Text
            Me._Site.AccountType = Me.txtAccountType.Text
            Me._Site.AltAccountType = Me.txtAltAccountType.Text
            Me._Site.BSBNumber = Me.txtBSBNumber.Text
            Me._Site.AccountNo = Me.txtAccountNo.Text
            Me._Site.SwiftCode = Me.txtSwiftCode.Text

            Me._Site.ObretroSpace = Me.txtObretroSpace.Text
            Me._Site.CommonSpace = Me.txtCommonSpace.Text

            Me._Site.ActiveSite = Me.chkAccountSummary.Checked
            Me._Site.ChargeCallBilling = Me.chkCallBilling.Checked
            Me._Site.ChargeInternetBilling = Me.chkInternetBilling.Checked
            ' The limits were already confirmed numeric and not negative. CDbl turns the text into
            ' a number.
            Me._Site.CallTransactionLimit = CDbl(Me.txtCallLimit.Text)
            Me._Site.InternetUsageTransactionLimit = CDbl(Me.txtNetLimit.Text)

            ' Val turns the selected version entry into its number, the same conversion
            ' LoadHottdeskVersion uses when matching.
            Me._Site.HottdeskVersion = Val(Me.cboHottdeskVersion.SelectedItem)

            Me._Site.MerchantID = Me.txtMerchantID.Text.Trim

            Me._Site.InvoiceNote = Me.txtInvoiceNote.Text
            Me._Site.AltInvoiceNote = Me.txtAltInvoiceNote.Text

            Me._Site.TerminalID = Me.txtTerminalID.Text

            If Me.chkReportType.Checked Then
                Me._Site.ReportType = OTIISSystemLib.OTIISSiteReportType.Franchise
            Else
                Me._Site.ReportType = OTIISSystemLib.OTIISSiteReportType.Company
            End If

            Me._Site.WorkstationPackagesEnabled = Me.chkWorkstationPackageEnabled.Checked

            ' Only a new site is added to the location, and only once its fields are set; an
            ' edited site is changed in place.
            If Me.CurrentMode = Mode.Add Then
                vLocation.AddSite(Me._Site)
            End If

            ' The split rate is applied after the site is added. ServiceSplitItem is not Nothing
            ' here because ValidateEntry refuses unknown codes while the box is checked.
            ' Unchecking removes any split rate set earlier.
            If Me.chkUseServiceSplit.Checked Then
                Me._Site.AddServiceItemSplitRate(Me.ServiceSplitItem.ItemID, Val(Me.txtServiceRate.Text))
            Else
                Me._Site.RemoveServiceItemSplitRate()
            End If


            Me.Close()

            Me.Dispose()

        End If
    End Sub

    'On Ok
    Private Function ValidateEntry() As Boolean
        ' Checks run in a fixed order and stop at the first failure, which is shown in the status
        ' bar with focus moved to the field concerned. Branches that assign ValidateEntry instead
        ' of returning still end the function with False.
        If Me.txtSiteName.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Site name cannot be blank"
            txtSiteName.Focus()
            ValidateEntry = False
        ElseIf Me.txtAddressLine1.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Address Line 1 cannot be blank"
            Me.txtAddressLine1.Focus()
            Return False
        ElseIf Me.cboSiteType.SelectedIndex = -1 Then
            Me.StatusBarPanel1.Text = "Please select Site Type"
            Me.cboSiteType.Focus()
            Return False
        ElseIf Me.cboCompany.SelectedIndex = -1 Then
            Me.StatusBarPanel1.Text = "Please select Company"
            Me.cboCompany.Focus()
            Return False
        ElseIf Globals.theSystem.GetCompany(Me.cboCompany.SelectedIndex) Is Nothing Then
            Me.StatusBarPanel1.Text = "Company not found. Please report this problem to OTIIS Administrator"
            Me.cboCompany.Focus()
            Return False
        ElseIf Me.txtCallLimit.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter call billing transaction limit"
            Me.txtCallLimit.Focus()
            ValidateEntry = False
        ElseIf Me.txtNetLimit.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Internet usage transaction limit"
            Me.txtNetLimit.Focus()
            ValidateEntry = False
        ElseIf Not IsNumeric(Me.txtCallLimit.Text.Trim) OrElse CDbl(Me.txtCallLimit.Text) < 0 Then
            StatusBarPanel1.Text = "Please enter positive numeric value"
            Me.txtCallLimit.SelectAll()
            Me.txtCallLimit.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtNetLimit.Text.Trim) OrElse CDbl(Me.txtNetLimit.Text) < 0 Then
            StatusBarPanel1.Text = "Please enter positive numeric value"
            Me.txtNetLimit.SelectAll()
            Me.txtNetLimit.Focus()
            Return False
        Else
            ' Split checks apply only when the box is ticked. The rate must be numeric, not
            ' negative, and strictly between 0 and 100: 0 and 100 are rejected, while 12.5 is
            ' accepted.
            If Me.chkUseServiceSplit.Checked Then
                If Globals.theSystem.GetItemMasterByCode(Me.txtItem.Text.ToUpper.Trim) Is Nothing Then
                    Me.StatusBarPanel1.Text = "Please enter valid Item Code"
                    Me.txtItem.SelectAll()
                    Me.txtItem.Focus()
                    Return False
                ElseIf Not IsNumeric(Me.txtServiceRate.Text.Trim) Or Val(Me.txtServiceRate.Text) < 0 Then
                    Me.StatusBarPanel1.Text = "Please enter positive decimal value"
                    Me.txtServiceRate.SelectAll()
                    Me.txtServiceRate.Focus()
                    Return False
                ElseIf 0 >= Val(Me.txtServiceRate.Text.Trim) Or Val(Me.txtServiceRate.Text) >= 100 Then
                    Me.StatusBarPanel1.Text = "Value must be more than 0 and less than 100"
                    Me.txtServiceRate.SelectAll()
                    Me.txtServiceRate.Focus()
                    Return False
                End If
            End If
            Return True
        End If
    End Function

    ''' <summary>
    ''' Passes the key to ValidateIntegerKeyPress; when that marks it handled, the character is not
    ''' entered and the status bar asks for a number.
    ''' </summary>
    Private Sub txtHottdeskCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' Shared by the call limit, Internet limit and service rate boxes using the decimal key check;
    ''' a key marked handled is not entered and the status bar asks for a number.
    ''' </summary>
    Private Sub txtLoyaltyCredit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCallLimit.KeyPress, txtNetLimit.KeyPress, txtServiceRate.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

#End Region


End Class
