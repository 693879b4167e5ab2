' Drives a modal wizard that turns an online virtual-office application into a client record.
' ShowWizard keeps the application, fills every page's controls from it, then leaves only the
' welcome page in TabControl1. Next appends the following page from _PageList once ValidatePage
' accepts the current one, and Back removes the current page, so the tab control always holds the
' pages from the welcome page up to the current one, in order. On the end page, btnCreateLease
' runs FiniliseWizard, which builds and adds the client and then applies contact, address,
' extension, office and receipt data to it in a fixed sequence.
Imports otiissystemlib
Imports elmezo
Imports System.Web.Services.Protocols

Partial Public Class frmOnlineVirtualSetUpWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The current page is whichever tab is selected; since pages are only appended in order and
    ''' tab clicks are refused, it is also the last tab.
    ''' </summary>
    Private ReadOnly Property CurrentPage() As System.Windows.Forms.TabPage
        Get
            Return TabControl1.SelectedTab
        End Get
    End Property

    ''' <summary>
    ''' Returns the application passed to ShowWizard; it is Nothing until ShowWizard runs, so every
    ''' Load method and FiniliseWizard depends on that call coming first.
    ''' </summary>
    Private ReadOnly Property MyApplication() As VirtualApplication
        Get
            Return _MyVirtualApp
        End Get

    End Property

    ''' <summary>
    ''' LoadActiveExtension runs before LoadExtensionPage reads the application's extension, and
    ''' FormatDataGrid sets column formats before LoadOnlinePurchase binds the grid. All pages are
    ''' filled before SetUpTabPages strips them from the tab control, and ShowDialog blocks until
    ''' the wizard closes.
    ''' </summary>
    Friend Sub ShowWizard(ByVal MyVirtualApp As VirtualApplication)
        _MyVirtualApp = MyVirtualApp
        MyVirtualApp.LoadActiveExtension()
        FormatDataGrid()
        LoadClientCodePage() 
        LoadPrimaryContact() 
        LoadContactDetails() 
        LoadAddress() 
        LoadOnlinePurchase()
        LoadExtensionPage()
        LoadReceiptPage() 
        SetUpTabPages()
        Me.ShowDialog()
    End Sub

    Private Sub SetUpTabPages()
        ' _PageList fixes the page order; a page's position here is the index navigation uses to
        ' find its neighbours.
        _PageList = New ArrayList
        _PageList.Add(tbpWelcome)
        _PageList.Add(tbpClientCode)
        _PageList.Add(tbpPrimaryContact)
        _PageList.Add(tbpContact)
        _PageList.Add(tbpAddress)
        _PageList.Add(tbpVirtualOffice)
        _PageList.Add(tbpExtension)
        _PageList.Add(tbpReceipt)
        _PageList.Add(tbpEnd)

        ' Only the welcome page stays in the tab control; later pages are added one at a time by
        ' btnNext_Click, so no page past the current one is reachable.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(DirectCast(_PageList(0), Control))
        btnBackTo.Enabled = False
        TabControl1.SelectedTab = tbpWelcome
    End Sub

    Private Sub LoadClientCodePage()
        txtCompanyName.Text = MyApplication.CompanyName
        txtAltCompanyName.Text = MyApplication.AltCompanyName
        txtCode.Text = MyApplication.ProspectiveClientCode
        ' The registered number has no source on the application and starts blank.
        txtRegisteredNumber.Text = String.Empty
    End Sub

    Private Sub LoadPrimaryContact()
        txtFirstname.Text = MyApplication.Firstname
        txtLastname.Text = MyApplication.Lastname
        ' The alternative name fields start as copies of the main names and can then be edited
        ' separately.
        txtAltFirstname.Text = MyApplication.Firstname
        txtAltLastname.Text = MyApplication.Lastname
        txtTitle.Text = MyApplication.Salutation
        txtTitlePosition.Text = String.Empty
    End Sub

    Private Sub LoadContactDetails()
        txtEmail.Text = MyApplication.Email
        txtPhone.Text = MyApplication.Phone
        txtMobile.Text = MyApplication.Mobile
        txtFax.Text = String.Empty 
        txtWebAddress.Text = String.Empty 
    End Sub

    Private Sub LoadAddress()
        txtPostCode.Text = MyApplication.PostCode
        txtAddressLine1.Text = MyApplication.Address
        txtAddressLine2.Text = MyApplication.City
        txtAddressLine3.Text = MyApplication.Country

        txtAltAddressLine1.Text = MyApplication.Address
        txtAltAddressLine2.Text = MyApplication.City
        txtAltAddressLine3.Text = MyApplication.Country
    End Sub

    Private Sub FormatDataGrid()
        Dim Temp As DataGridTableStyle
        ' Every text column of every table style formats its values with the current site's
        ' culture, so amounts in the purchase grid follow the site's locale.
        For Each Temp In dgOnlinePurchase.TableStyles
            Dim TempColumn As DataGridTextBoxColumn
            For Each TempColumn In Temp.GridColumnStyles
                TempColumn.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub LoadOnlinePurchase()
        With MyApplication
            dgOnlinePurchase.DataSource = .AllPurcharses
            ' The set-up fee is shown followed by a space and the site's currency code, e.g. a fee
            ' of 50 becomes "50 " plus that code.
            lblSetUpFee.Text = CStr(.SetUpFee) & " " & Globals.CurrentSite.Country.Currency.CurrencyCode

            ' The label starts empty and is visible for any rate up to 1; a rate of 1 or more, or
            ' of 0 or less, leaves it empty and stops here.
            lblDiscount.Text = String.Empty
            lblDiscount.Visible = (.GetDiscountRate <= 1)
            If .GetDiscountRate >= 1 Or .GetDiscountRate <= 0 Then Exit Sub
            ' The period picks the wording: 0 or less leaves the label blank, exactly 1 uses the
            ' singular, 2 or more the plural, and a fraction between 1 and 2 matches no branch and
            ' also leaves it blank. With rate 0.15 and period 3 the text is "Discount:3 Months at
            ' 15% Off".
            Dim theDiscountPeriod As Decimal = .GetDiscountPeriod
            If theDiscountPeriod <= 0 Then
                lblDiscount.Text = String.Empty
            ElseIf theDiscountPeriod = 1 Then
                lblDiscount.Text = "Discount: 1 Month at " & Format(.GetDiscountRate * 100, "#0") & "% Off"
            ElseIf theDiscountPeriod >= 2 Then
                lblDiscount.Text = "Discount:" & .GetDiscountPeriod & " Months at " & Format(.GetDiscountRate * 100, "#0") & "% Off"
            End If
        End With
    End Sub

    Private Sub dgOnlinePurchase_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgOnlinePurchase.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row; otherwise the whole row is
        ' highlighted whenever a cell in it becomes current.
        If dgOnlinePurchase.CurrentRowIndex <= -1 Then Exit Sub
        dgOnlinePurchase.Select(dgOnlinePurchase.CurrentRowIndex)
    End Sub

 
#Region " Extension Page "
    Private Sub LoadExtensionPage()
        ' The item fields are cleared and the price set to 0 before defaults are applied, so a
        ' site with no available phone item leaves the item code and list price blank.
        txtExtItem.Text = String.Empty
        txtExtListPrice.Text = String.Empty
        txtExtPrice.Text = CStr(0)

        ' Shows the extension the application holds, read after ShowWizard has called
        ' LoadActiveExtension.
        txtExtension.Text = MyApplication.GetExtension()

        LoadDepartment()

        ' The site's available phone item becomes the default; _ExtItem holds the chosen item for
        ' the rest of the wizard and is replaced by the search button or by typing a code.
        _ExtItem = Globals.CurrentSite.GetAvailableItemByType(OTIISItemType.Phone)
        If _ExtItem Is Nothing = False Then
            txtExtItem.Text = _ExtItem.ItemCode
            txtExtListPrice.Text = CStr(_ExtItem.CurrentPrice)
        End If
    End Sub

    Private Sub btnSearchExtItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchExtItem.Click
        Dim theSearchForm As New frmSearchItem
        theSearchForm.ShowAllPhoneItems()
        ' Only an OK result changes the item, and an OK with no selection clears both fields.
        ' Focus returns to the code box in every case, so its Validating handler runs when the
        ' user moves on.
        If theSearchForm.DialogResult = DialogResult.OK Then
            _ExtItem = theSearchForm.SelectedItem
            If _ExtItem IsNot Nothing Then
                txtExtItem.Text = _ExtItem.ItemCode
                txtExtListPrice.Text = CStr(_ExtItem.CurrentPrice)
            Else
                txtExtItem.Text = ""
                txtExtListPrice.Text = ""
            End If
        End If
        txtExtItem.Focus()
    End Sub

    Private Sub txtExtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtExtItem.Validating
        ' An empty code drops the held item and leaves the list price text as it was.
        If txtExtItem.Text.Trim.Length = 0 Then
            _ExtItem = Nothing
            Exit Sub
        End If

        ' The typed code is looked up when no item is held or it differs from the held item's code.
        If _ExtItem Is Nothing OrElse _ExtItem.ItemCode <> txtExtItem.Text.Trim Then _ExtItem = Globals.CurrentSite.GetAvailableItemByCode(txtExtItem.Text.Trim)
        ' When the lookup finds nothing, _ExtItem becomes Nothing but the previous list price
        ' stays on screen; this handler never cancels validation.
        If _ExtItem IsNot Nothing Then txtExtListPrice.Text = CStr(_ExtItem.CurrentPrice)
    End Sub

    Private Sub btnExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtension.Click
        ' The picker is shown through ShowExtensions and its DialogResult read afterwards; on OK
        ' the chosen number replaces the text, which txtExtension_Validating checks when focus
        ' leaves. The form is disposed whether or not a number was picked.
        Dim theForm As New frmSelectAvailableExtension
        theForm.StartPosition = FormStartPosition.CenterScreen
        theForm.ShowExtensions()
        If theForm.DialogResult = DialogResult.OK Then
            txtExtension.Text = theForm.Extension.ExtensionNo
        End If
        theForm.Dispose()
    End Sub

    Private Sub txtExtension_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtExtension.Validating
        ' An empty extension is accepted. Setting e.Cancel keeps focus in the box until a valid
        ' number is entered. An extension already linked to this prospect is accepted even when
        ' marked in use; one linked elsewhere is rejected only if IsInUse is set.
        If txtExtension.Text.Trim.Length = 0 Then Exit Sub
        Dim theExtensionNo As Extension = Globals.CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        If theExtensionNo Is Nothing Then
            OTIISMessageBox.Show("This is not a valid extension number", "Invalid Extension Number", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            txtExtension.SelectAll()
            e.Cancel = True
        ElseIf theExtensionNo.VOProspectID <> MyApplication.ProspectID Then 
            If theExtensionNo.IsInUse = True Then
                OTIISMessageBox.Show(theExtensionNo.ExtensionNo + " is already allocated to the other client", "Allocated Extension Number", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtExtension.SelectAll()
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub txtExtension_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExtension.KeyDown
        ' Alt+Z and F5 both open the extension picker as if its button had been clicked.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnExtension_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnExtension_Click(sender, e)
        End If
    End Sub

    Private Sub LoadDepartment()
        ' Entries are added in theSystem's department order, so a combo index equals a department
        ' index, which SelectedDepartment relies on. Items are appended without clearing, so this
        ' expects to run once per wizard.
        Dim i As Integer
        Dim DefaultDepartIndex As Integer = -1
        For i = 0 To theSystem.DepartmentCount - 1
            cboDepartment.Items.Add(theSystem.GetDepartment(i).DepartmentCode)
            If theSystem.GetDepartment(i).DepartmentCode = "VCLIENTS" Then
                DefaultDepartIndex = i
            End If
        Next

        ' VCLIENTS is preselected when present (the last match wins if the code repeats);
        ' otherwise the first department is selected, and with no departments nothing is.
        If DefaultDepartIndex > -1 Then
            cboDepartment.SelectedIndex = DefaultDepartIndex
        Else
            If cboDepartment.Items.Count > 0 Then cboDepartment.SelectedIndex = 0
        End If
    End Sub

    Private ReadOnly Property SelectedDepartment() As Department
        Get
            ' With nothing selected, the first department flagged IsDefault is used; if none is
            ' flagged, the value cached in _Department by an earlier read is returned, which may
            ' be Nothing. A selection maps straight to the department at the same index.
            If cboDepartment.SelectedIndex <= -1 Then
                Dim i As Integer
                For i = 0 To theSystem.DepartmentCount - 1
                    If theSystem.GetDepartment(i).IsDefault = True Then
                        _Department = theSystem.GetDepartment(i)
                        Exit For
                    End If
                Next
            Else
                _Department = theSystem.GetDepartment(cboDepartment.SelectedIndex)
            End If
            Return _Department
        End Get
    End Property

#End Region

#Region " Receipt page "
    Private Sub LoadReceiptPage()
        With MyApplication
            txtOrderNo.Text = .OrderNo
            ' PCI countries get a separate panel with the amounts only; other countries also show
            ' the card holder, card type, verification number and expiry.
            If Globals.CurrentSite.Country.IsPCICountry Then
                pnlPCIReceipt.Visible = True
                txtPCITotal.Text = CStr(.AmountPaid)
                txtPCIDepositResult.Text = CStr(.Deposit)
                txtPCISetUpFee.Text = CStr(.SetUpFee)
                txtPCITax.Text = CStr(.GetTax)
                txtPCISubTotal.Text = CStr(.SubTotal)
            Else
                pnlPCIReceipt.Visible = False
                txtNameOnCard.Text = .CardHolder
                txtCreditCardType.Text = .CreditCardType.Description
                txtTotal.Text = CStr(.AmountPaid)
                txtDepositResult.Text = CStr(.Deposit)
                txtCVC.Text = .CardVerifyNo
                txtSetUpFee.Text = CStr(.SetUpFee)
                txtTax.Text = CStr(.GetTax)
                txtSubTotal.Text = CStr(.SubTotal)
                ' Each expiry combo gets a single entry holding the stored value, which is then
                ' selected, so it offers no other choice.
                cboMonth.Items.Add(.ExpiryMonth)
                cboMonth.SelectedIndex = 0
                cboYear.Items.Add(.ExpiryYear)
                cboYear.SelectedIndex = 0
            End If
        End With
    End Sub
#End Region

#Region " Navigation "

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' On the end page Next carries the Finish caption, so it only closes the form.
        If TabControl1.SelectedTab Is tbpEnd Then Me.Close() : Exit Sub

        ' Nothing moves unless ValidatePage accepts the current page. Because the tab control
        ' holds the pages up to the current one in _PageList order, SelectedIndex + 1 is the next
        ' page's position.
        If ValidatePage(CurrentPage) Then
            Dim theNextPage As System.Windows.Forms.TabPage = GetTabPage(TabControl1.SelectedIndex + 1)
            If theNextPage IsNot Nothing Then
                TabControl1.TabPages.Add(theNextPage)
                TabControl1.SelectedTab = theNextPage
                btnBackTo.Enabled = True
            End If
            ' Reaching the end page disables Finish until btnCreateLease_Click has created the
            ' client and enabled it again.
            If TabControl1.SelectedTab Is tbpEnd Then
                lblCreateLease.Visible = True
                lblEnd1.Visible = False
                lblEnd2.Visible = False
                lblEnd3.Visible = False
                btnNext.Enabled = False
                btnNext.Text = "Finish"
                Exit Sub
            End If
            btnNext.Enabled = True
        End If

    End Sub

    Private Sub btnBackTo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackTo.Click
        ' The previous page comes from the current page's Tag, which must hold its position in
        ' _PageList. It is looked up before the current page is removed, because the removal
        ' changes which tab is selected.
        Dim thePreviousPage As System.Windows.Forms.TabPage = GetTabPage(CInt(CurrentPage.Tag) - 1)

        TabControl1.TabPages.Remove(CurrentPage)
        If thePreviousPage IsNot Nothing Then
            TabControl1.SelectedTab = thePreviousPage
            ' Stepping back from any page, including the end page where Next was disabled and
            ' captioned Finish, restores the Next caption and enables the button.
            btnNext.Enabled = True
            btnNext.Text = "Next>"
        End If

        ' Back on the welcome page, the tab control is rebuilt with only that page and Back is
        ' disabled, matching the state SetUpTabPages creates.
        If TabControl1.SelectedTab Is tbpWelcome Then
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add(_PageList(0))
            TabControl1.SelectedTab = _PageList(0)
            btnBackTo.Enabled = False
        Else
            btnBackTo.Enabled = True
        End If
    End Sub

    Private Function GetTabPage(ByVal TagNo As Integer) As System.Windows.Forms.TabPage
        ' A negative position yields Nothing, so stepping back from a page tagged 0 selects no
        ' previous page.
        If TagNo < 0 Or TagNo > _PageList.Count Then Return Nothing
        Return DirectCast(_PageList(TagNo), System.Windows.Forms.TabPage)
    End Function

    Private Sub TabControl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseDown
        ' Clicking any tab header brings up a prompt to use the buttons, so pages change only
        ' through btnNext_Click and btnBackTo_Click.
        OTIISMessageBox.Show("Please use navigate buttons", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        ' The current wizard page is always the last shown tab.
        TabControl1.SelectedIndex = TabControl1.TabCount - 1
    End Sub

#End Region

#Region " Fine-tuning the client "

    Private Sub btnCreateLease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateLease.Click
        
        ' If FiniliseWizard throws, none of the layout changes below run and the end page stays as
        ' it was.
        FiniliseWizard()

        ' change the layout
        lblCreateLease.Visible = False
        ' After creation, the end labels replace the create prompt and the create button is
        ' hidden. Only Next, captioned Finish, stays usable, so the wizard can no longer be
        ' cancelled or stepped back.
        lblEnd1.Visible = True
        lblEnd2.Visible = True
        lblEnd3.Visible = True
        btnCreateLease.Visible = False
        btnNext.Enabled = True
        btnCancel.Enabled = False
        btnBackTo.Enabled = False
    End Sub

    Private Sub FiniliseWizard()

        ' The client code is upper-cased before the site creates the client object from it.
        _Client = Globals.CurrentSite.GetNewClientObject(txtCode.Text.ToUpper)
        _Client.RegisteredNumber = txtRegisteredNumber.Text
        _Client.CompanyName = txtCompanyName.Text

        ' An empty or whitespace-only alternative company name falls back to the main company
        ' name.
        If txtAltCompanyName.Text.Trim.Length = 0 Then
            _Client.AltCompanyName = txtCompanyName.Text
        Else
            _Client.AltCompanyName = txtAltCompanyName.Text
        End If

        _Client.Phone = txtPhone.Text.Trim
        _Client.Fax = txtFax.Text.Trim
        _Client.ContactMobile = txtMobile.Text.Trim
        _Client.Email = txtEmail.Text
        _Client.WebAddress = txtWebAddress.Text
        ' A new client starts with an empty scratch pad, interest not excluded, no loyalty credit
        ' and not suspended.
        _Client.ScratchPad = String.Empty 
        _Client.ExcludeInterest = False 
        _Client.LoyaltyCredit = 0 
        _Client.Suspend = False 
        ' The language is found by the application's language ID, and the client type is the
        ' virtual type, both through theSystem lookups.
        _Client.DefaultLanguage = theSystem.GetLanguageByID(MyApplication.LanguageID)

        _Client.ClientType = theSystem.GetClientType(ClientType.Virtual)

        ' The client is added to the site before the follow-up steps below run against _Client.
        Globals.CurrentSite.AddClient(_Client)

        ' UpdateCredential runs after UpdatePrimaryContact, which supplies a primary contact when
        ' the client had none. An exception in any step propagates to btnCreateLease_Click, and
        ' the client ID is then not copied back to the application.
        UpdatePaymentOption()
        UpdatePrimaryContact()
        UpdateCredential()
        UpdateAddress()
        UpdateExtension()
        CreateAllVirtualOffice()
        AddReceipt()
        MyApplication.ClientID = _Client.ClientID

        Globals.CurrentSite.ProcessVirtualOfficePackageCount()

        ' A credit card token is created only for PCI countries; failures there are reported and
        ' logged inside CreateClientProfile rather than thrown.
        If Globals.CurrentSite.Country.IsPCICountry Then
            CreateClientProfile()
        End If

        ShowRemainingExtensionPool()
       
    End Sub

    Private Sub ShowRemainingExtensionPool()
        ' A count of 0 or 1 gets its own warning; 2 to 9, or any negative count, gets the "less
        ' than 10" warning; 10 or more gets an information message. For example, 7 shows "Only 7
        ' extensions ...". The message text reads ExtensionPoolCount again rather than using the
        ' saved value.
        Dim SpareExtensionNo As Integer = Globals.CurrentSite.ExtensionPoolCount
        If SpareExtensionNo = 0 Then
            OTIISMessageBox.Show("Warning: There are no extensions allocated for Online Sales." & vbNewLine & _
                            "Please preserve more extensions for online sales immediately", "No extension number left in Pool", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

        ElseIf SpareExtensionNo = 1 Then
            OTIISMessageBox.Show("Warning: Only 1 extension allocated for Online Sales", "1 Extension left in Pool", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        ElseIf SpareExtensionNo < 10 Then
            OTIISMessageBox.Show("Only " & CStr(Globals.CurrentSite.ExtensionPoolCount) & " extensions are currenly allocated for Online Sales", "Less than 10 extensions in Pool", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        ElseIf SpareExtensionNo >= 10 Then
            OTIISMessageBox.Show(CStr(Globals.CurrentSite.ExtensionPoolCount) & " extensions are currenly allocated for Online Sales", "Extensions in Pool", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Sub ShowCreateClientProfile()
        ' Only Yes opens frmClientProfile for the current _Client.
        Dim theResult As DialogResult = OTIISMessageBox.Show("Do you want to register Tokenization Service Profile for this client now?", "Create Tokenization Service Profile", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If theResult = DialogResult.Yes Then
            Dim theForm As New frmClientProfile
            theForm.ShowCreateClientProfile(_Client, False)
        End If
    End Sub

    Private Sub CreateClientProfile()
        Try
            ' The user is told before the call because the profile is built from the prospect's
            ' payment history by the business object, whose service faults arrive as
            ' SoapException.
            OTIISMessageBox.Show("O.T.I.I.S will create a credit card token for this client now. It will take a few seconds.", "Create Credit Card Token", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            '>> Change pointer to 'WaitCursor' >>
            Cursor.Current = Cursors.WaitCursor

            '>> Proccess moved to the Business Object >>
            _Client.CreateClientProfileFromPaymentHistory(MyApplication.ProspectID)

            OTIISMessageBox.Show("Client's credit card token has been created successfully.", "Create Credit Card Token Success", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Catch SoapEx As SoapException
            ' A fault carrying a ResultCode is shown with its code and description. If the detail
            ' has no ResultCode, ExtractUpdateClientProfileException rethrows the fault. The inner
            ' Catch then takes it, the user sees the generic message, and the original fault is
            ' logged.
            Try
                '>> It is a new instance of soapexception object, the inner properties are not yet set to Null, so checking may return incorrect result,
                '           We'll have to check it with details
                Dim strExcepMsg() As String = ExtractUpdateClientProfileException(SoapEx)
                OTIISMessageBox.Show("Create credit card token request failed. Please try to create it later." + vbCr + vbCr + _
                                      "Error No," + strExcepMsg(0) + vbCr + strExcepMsg(1) + vbCr + _
                                      "(For further queries, please contact your local accounting team)", "Create Credit Card Token Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                OTIISMessageBox.Show("Create credit card token request failed. Please try to create it later.", "Create Credit Card Token Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                '>> Log Error >>
                ValbeRel.Logger.LogWriter.ErrLog(SoapEx.ToString)
            End Try

        Catch ex As Exception
            OTIISMessageBox.Show("Create credit card token request failed. Please try to create it later.", "Create Credit Card Token Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            '>> Log Error >>
            ValbeRel.Logger.LogWriter.ErrLog(ex.ToString)

        Finally
            '>> Restore Cursor to 'Default' >>
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function ExtractUpdateClientProfileException(ByVal SoapEX As System.Web.Services.Protocols.SoapException) As String()
        ' Index 0 receives ResultCode and index 1 ResultDesc. The declared bound gives a third
        ' slot that is never filled.
        Dim strDetail(2) As String
        strDetail(0) = String.Empty
        strDetail(1) = String.Empty

        ' Only direct children of the fault's Detail node are checked; if a name repeats, the last
        ' one wins.
        For i As Int32 = 0 To SoapEX.Detail.ChildNodes.Count - 1
            If SoapEX.Detail.ChildNodes(i).Name = "ResultCode" Then strDetail(0) = SoapEX.Detail.ChildNodes(i).InnerText
            If SoapEX.Detail.ChildNodes(i).Name = "ResultDesc" Then strDetail(1) = SoapEX.Detail.ChildNodes(i).InnerText
        Next

        '>> It is expected that SoapException raised by Item all have the needed DETAIL properties with it,
        '           otherwise, re-throw the exception as it will be a system error or unexpected behaviours >>
        If Not String.IsNullOrEmpty(strDetail(0)) Then Return strDetail
        Throw SoapEX
    End Function

    Private Sub UpdateCredential()
        ' Applies the application's personal credentials to the client's primary contact.
        _Client.GetPrimaryContact.UpdateProspectPersonalCredential(MyApplication)
    End Sub

    Private Sub UpdatePrimaryContact()
        ' Both branches write the same fields from the contact pages. A new contact is created and
        ' added to the client only when GetPrimaryContact returns Nothing; otherwise the existing
        ' one is changed in place.
        Dim thePrimaryContact As Contact = _Client.GetPrimaryContact
        If _Client.GetPrimaryContact() Is Nothing Then
            thePrimaryContact = _Client.GetNewContactObject
            thePrimaryContact.Email = txtEmail.Text
            thePrimaryContact.ContactMobile = txtMobile.Text.Trim
            thePrimaryContact.ContactPhone = txtPhone.Text.Trim
            thePrimaryContact.Firstname = txtFirstname.Text.Trim
            thePrimaryContact.Lastname = txtLastname.Text.Trim
            thePrimaryContact.AltFirstName = txtAltFirstname.Text.Trim
            thePrimaryContact.AltLastName = txtAltLastname.Text.Trim
            thePrimaryContact.Title = txtTitle.Text
            thePrimaryContact.PositionTitle = txtTitlePosition.Text
            _Client.AddContact(thePrimaryContact)
        Else
            thePrimaryContact.Email = txtEmail.Text
            thePrimaryContact.ContactMobile = txtMobile.Text.Trim
            thePrimaryContact.ContactPhone = txtPhone.Text.Trim
            thePrimaryContact.Firstname = txtFirstname.Text.Trim
            thePrimaryContact.Lastname = txtLastname.Text.Trim
            thePrimaryContact.AltFirstName = txtAltFirstname.Text.Trim
            thePrimaryContact.AltLastName = txtAltLastname.Text.Trim
            thePrimaryContact.Title = txtTitle.Text
            thePrimaryContact.PositionTitle = txtTitlePosition.Text
        End If
    End Sub

    Private Sub UpdateAddress()
        ' A client without a primary address gets one built from the address page; an existing one
        ' has every line and the trimmed post code overwritten.
        If _Client.PrimaryAddress Is Nothing Then
            _Client.AddPrimaryAddress(txtAddressLine1.Text, txtAddressLine2.Text, txtAddressLine3.Text, txtAltAddressLine1.Text, txtAltAddressLine2.Text, txtAltAddressLine3.Text, txtPostCode.Text.Trim.Trim)
        Else
            _Client.PrimaryAddress.AddressLine1 = txtAddressLine1.Text
            _Client.PrimaryAddress.AddressLine2 = txtAddressLine2.Text
            _Client.PrimaryAddress.AddressLine3 = txtAddressLine3.Text
            _Client.PrimaryAddress.PostCode = txtPostCode.Text.Trim
            _Client.PrimaryAddress.AltAddressLine1 = txtAltAddressLine1.Text
            _Client.PrimaryAddress.AltAddressLine2 = txtAltAddressLine2.Text
            _Client.PrimaryAddress.AltAddressLine3 = txtAltAddressLine3.Text
        End If
    End Sub

    Private ReadOnly Property StartDate() As Date
        Get
            ' Only the date part of the picker value is used, so the time of day never reaches
            ' membership start dates taken from this property.
            Return dtpStartDate.Value.Date
        End Get
    End Property

    Private Sub CreateOfficeRentalAllocation(ByVal temp As OnlinePurchase)

    End Sub

    Private Sub CreateVirtualOfficeAllocation(ByVal temp As OnlinePurchase)
        ' Without a discount, a start on the 1st creates a single membership from StartDate. Any
        ' other day first creates a first-month membership and then a regular one, both given
        ' StartDate.
        Dim theDiscountPeriod As Int32 = MyApplication.GetDiscountPeriod
        If theDiscountPeriod <= 0 Then
            If StartDate.Day = 1 Then
                _Client.CreateVirtualMemberShip(temp.AvailableItem, StartDate, temp.Price, temp.ListPrice, String.Empty, chkExtMarkUp.Checked)
            Else
                _Client.CreateFirstMonthVirtualMemberShip(temp.AvailableItem, StartDate, temp.Price, temp.ListPrice, String.Empty)
                _Client.CreateVirtualMemberShip(temp.AvailableItem, StartDate, temp.Price, temp.ListPrice, String.Empty, chkExtMarkUp.Checked)
            End If
        Else
            ' With a discount, the discounted price is Price minus HottdeskDiscoutnPrice, and the
            ' item's current price is passed as the list price. The discount lasts the period in
            ' months and ends the day before the same day of the month after that, e.g. 3 months
            ' from the 15th ends on the 14th three months later.
            Dim theDiscountStartDate As Date = dtpStartDate.Value
            Dim theOrginalStartDate As Date
            Dim theDiscountEndDate As Date = theDiscountStartDate.AddMonths(CInt(MyApplication.GetDiscountPeriod)).AddDays(-1)
            If StartDate.Day = 1 Then
                _Client.CreateVirtualMemberShip(temp.AvailableItem, theDiscountStartDate, theDiscountEndDate, (temp.Price - temp.HottdeskDiscoutnPrice), temp.AvailableItem.CurrentPrice, String.Empty, chkExtMarkUp.Checked)
            Else
                ' For a mid-month start, a period above 1 creates a first-month membership plus a
                ' regular discounted one running from one month after the start to the discount
                ' end. A period of exactly 1 is covered by the first-month membership alone.
                If theDiscountPeriod > 1 Then
                    _Client.CreateFirstMonthVirtualMemberShip(temp.AvailableItem, StartDate, (temp.Price - temp.HottdeskDiscoutnPrice), temp.AvailableItem.CurrentPrice, String.Empty)
                    _Client.CreateVirtualMemberShip(temp.AvailableItem, theDiscountStartDate.AddMonths(1), theDiscountEndDate, (temp.Price - temp.HottdeskDiscoutnPrice), temp.AvailableItem.CurrentPrice, String.Empty, chkExtMarkUp.Checked)
                Else
                    _Client.CreateFirstMonthVirtualMemberShip(temp.AvailableItem, StartDate, (temp.Price - temp.HottdeskDiscoutnPrice), temp.AvailableItem.CurrentPrice, String.Empty)
                End If
            End If
            ' The full-price membership, at ListPrice minus HottdeskPrice, starts the day after
            ' the discount ends, e.g. on the 15th after a discount ending on the 14th.
            theOrginalStartDate = theDiscountEndDate.AddDays(1)
            _Client.CreateVirtualMemberShip(temp.AvailableItem, theOrginalStartDate, (temp.ListPrice - temp.HottdeskPrice), temp.AvailableItem.CurrentPrice, String.Empty, chkExtMarkUp.Checked)
        End If

    End Sub
#End Region

End Class
