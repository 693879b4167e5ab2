' Validates the pages of a multi-tab client set-up wizard and applies the side effects that follow
' when a page is accepted. ValidatePage maps a tab page's Tag to one page check, while
' ValidateEntry runs the same checks in wizard order and selects the tab of the first one that
' fails. Each page check shows a warning, focuses the offending control and returns False; on
' success many of them move focus to the first field of the next page. The client-type check
' rewrites labels and enables or hides controls on later pages for virtual, ordinary and other
' client types, and several later checks branch on that same type. UpdatePaymentOption and its two
' helpers copy the credit-card choices on the form into the _Client object.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports System.Text.RegularExpressions


Partial Public Class frmClientSetUpWizard
    Inherits System.Windows.Forms.Form


#Region "Validate Functions"


    ''' <summary>
    ''' The payment option is switched on only when the deposit is not billed, the selected type is
    ''' a virtual client and a card number was entered. Any other combination switches it off and
    ''' leaves the other payment fields on _Client untouched.
    ''' </summary>
    Private Sub UpdatePaymentOption()
        If (chkBillDeposit.Checked = False) AndAlso SelectedClientType.ID = OTIISClientType.VirtualClient Then
            If txtCardNumber.Text.Trim.Length = 0 Then
                _Client.ActivatePaymentOption = False
                Exit Sub
            Else
                _Client.ActivatePaymentOption = True
                ' The payment type is looked up by the code "CC". The card fields are copied
                ' exactly as typed, without trimming.
                _Client.PaymentType = theSystem.GetPaymentType("CC")
                _Client.PayInvoiceAmount = True
                _Client.DebitDay = GetDebitDate()
                _Client.CardNumber = txtCardNumber.Text
                _Client.CardID = txtCardID.Text
                _Client.CreditCardHolder = txtCardHolder.Text
                ' The card type is looked up by the combo's selected index, so the combo's item
                ' order must match the list that GetCreditCard indexes into.
                _Client.CreditCardType = theSystem.GetCreditCard(cboCreditCardType.SelectedIndex)

                _Client.CreditCardExpiryDate = GetExpiryDate()
                _Client.DebitDay = GetDebitDate()
            End If
        Else
            _Client.ActivatePaymentOption = False
        End If
    End Sub

    ''' <summary>
    ''' Parses the text of the selected debit-day item as an integer. An item must be selected,
    ''' because Items(-1) throws, and its text must be numeric.
    ''' </summary>
    Private Function GetDebitDate() As Integer
        Return Integer.Parse(CStr(cboDebitDay.Items(cboDebitDay.SelectedIndex)))
    End Function

#Region "Save and database Functions"

    ''' <summary>
    ''' Builds a four-character MMYY string: the month item formatted to two digits, then the last
    ''' two characters of the year item. For example, month item 3 and a year item ending in "29"
    ''' give "03" + "29" = "0329".
    ''' </summary>
    Private Function GetExpiryDate() As String
        Return Format(CInt(cboExpiryMonth.Items(cboExpiryMonth.SelectedIndex)), "00") + Microsoft.VisualBasic.Right(CStr(cboExpiryYear.Items(cboExpiryYear.SelectedIndex)), 2)
    End Function

#End Region

#Region "ValideEntry Functions"

    ''' <summary>
    ''' Runs the page checks in tab order and stops at the first failure, selecting that tab so the
    ''' user lands on it; the check has already shown its own warning. The term, suite/virtual, deal
    ''' and deposit checks run only when chkSkipLease is unchecked. The checks have side effects,
    ''' such as focus moves, label text, the generated username and the deposit checkbox default.
    ''' Running them all again here applies those effects again.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        'Validate Client Code Page
        If ValidateClientCodePage() = False Then
            Me.TabControl1.SelectedTab = Me.tbpClientCode
            Return False
        End If
        'Validate Primary Contact
        If ValidatePrimaryContactPage() = False Then
            TabControl1.SelectedTab = tbpPrimaryContact
            Return False
        End If
        'Validate Login Credential
        If ValidateCredentialPage() = False Then
            TabControl1.SelectedTab = tbpCredential
            Return False
        End If

        'Validate Primary Address
        If ValidateAddressPage() = False Then
            TabControl1.SelectedTab = tbpAddress
            Return False
        End If
        'Validate Primary Contact Details
        If ValidateContactPage() = False Then
            TabControl1.SelectedTab = tbpContactDetails
            Return False
        End If
        'Validate Client Type 
        If ValidateClientTypePage() = False Then
            TabControl1.SelectedTab = tbpClientType
            Return False
        End If
        'The test should not skip the lease 
        If chkSkipLease.Checked = False Then
            'Validate Lease Term 
            If ValidateLeaseTermPage() = False Then
                TabControl1.SelectedTab = tbpTerm
                Return False
            End If
            If ValidateSuiteOrVirtualPage() = False Then
                TabControl1.SelectedTab = tbpSuite
                Return False
            End If
            'Validate Deal
            If ValidateDealPage() = False Then
                TabControl1.SelectedTab = tbpDeal
                Return False
            End If
            'Validate Security Deposit
            If ValidateSecurityDepositPage() = False Then
                TabControl1.SelectedTab = tbpDeposit
                Return False
            End If
        End If
        'Validate Extension Page
        If ValidateExtensionPage() = False Then
            TabControl1.SelectedTab = tbpExtension
            Return False
        End If
        'Validate Smart Office 
        If ValidateSmartOfficePage() = False Then
            TabControl1.SelectedTab = tbpSmartOffice
            Return False
        End If
        'Validate Hottdesk Page
        If ValidateHottdeskPage() = False Then
            TabControl1.SelectedTab = tbpHottdesk
            Return False
        End If
        'Validate Company Logo
        If ValidateCompanyLogoPage() = False Then
            TabControl1.SelectedTab = tbpImage
            Return False
        End If
        'Validate Withholding ID
        If ValidateWithHoldingIDPage() = False Then
            TabControl1.SelectedTab = tbpWithholdingTax
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Dispatches on the page's Tag, read as a string, to the check for tags "1" to "16". Pages
    ''' with any other Tag, or no Tag, pass.
    ''' </summary>
    Private Function ValidatePage(ByVal Page As TabPage) As Boolean
        Select Case CStr(Page.Tag)
            ' Page "1" never fails. When the code box is empty, it fills the box with a code
            ' derived from the enquiry name, copies that name into the alternate company name and
            ' selects the code for editing.
            Case "1"
                If txtCode.Text.Trim.Length = 0 Then
                    txtCode.Text = GenerateDefaultClientCode(Me.txtEnqClientName.Text.Trim)
                    txtAltCompanyName.Text = txtEnqClientName.Text
                    Me.txtCode.SelectAll()
                    Me.txtCode.Focus()
                End If
                Return True

            Case "2"
                Return ValidateClientCodePage()

            Case "3"
                Return ValidatePrimaryContactPage()

            Case "4"
                Return ValidateCredentialPage()

            Case "5"
                Return ValidateAddressPage()

            Case "6"
                Return ValidateContactPage()

            Case "7"
                Return ValidateClientTypePage()

            Case "8"
                Return ValidateLeaseTermPage()

            Case "9"
                Return ValidateSuiteOrVirtualPage()

            Case "10"
                Return ValidateDealPage()

            Case "11"
                Return ValidateSecurityDepositPage()

            Case "12"
                Return ValidateExtensionPage()

            Case "13"
                Return ValidateSmartOfficePage()

            Case "14"
                Return ValidateHottdeskPage()

            Case "15"
                Return ValidateCompanyLogoPage()

            Case "16"
                Return ValidateWithHoldingIDPage()

            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' All page warnings go through this helper, so they share one caption, the OK button and the
    ''' exclamation icon. The dialog result is ignored.
    ''' </summary>
    Private Sub ShowWarningMessage(ByVal msg As String)
        OTIISMessageBox.Show(msg, "Client Set up Wizard", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
    End Sub

#End Region

#End Region

#Region "Page Validate functions"


    ''' <summary>
    ''' Keeps only ASCII letters and digits from the name, stops at six of them, pads with "X" up to
    ''' six and upper-cases the result. For example, "Ab &amp; Co" keeps A, b, C, o to give "AbCo",
    ''' which pads to "AbCoXX" and returns "ABCOXX". A name with no letters or digits yields
    ''' "XXXXXX", and a blank name returns an empty string.
    ''' </summary>
    Private Function GenerateDefaultClientCode(ByVal EnquiryName As String) As String
        If EnquiryName.Trim.Length = 0 Then
            Return ""
        End If

        Dim ptr As Integer = 0
        Dim result As String = String.Empty
        Dim clientCodeChars() As Char = EnquiryName.ToCharArray
        For ptr = 0 To clientCodeChars.Length - 1
            If ValidChar(clientCodeChars(ptr)) = True Then
                result &= clientCodeChars(ptr)
            End If

            ' The check runs after each append, so a long name keeps only its first six valid
            ' characters: "Harbour View" gives "Harbou" and returns "HARBOU".
            If result.Length >= 6 Then
                Exit For
            End If

        Next

        ' The guard skips the Do loop when six characters were already collected, because a
        ' Do...Loop While body always runs at least once.
        If result.Length < 6 Then
            Do
                result &= "X"
            Loop While result.Length < 6
        End If

        Return result.ToUpper
    End Function


#Region "Client Code Page"

    ''' <summary>
    ''' Accepts character codes 48–57, 65–90 and 97–122, which are the digits 0–9, A–Z and a–z. Asc
    ''' returns codes above 127 for characters outside ASCII, so accented letters and symbols are
    ''' rejected.
    ''' </summary>
    Private Function ValidChar(ByVal val As Char) As Boolean

        Dim v As Integer = Asc(val)

        If v >= 48 And v <= 57 Then
            Return True
        ElseIf v >= 65 And v <= 90 Then
            Return True
        ElseIf v >= 97 And v <= 122 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' The checks run in this order: blank, interior space, invalid character, length other than
    ''' six, already used on the current site, then blank company name. Every check works on the
    ''' trimmed text, so leading and trailing spaces never cause a failure.
    ''' </summary>
    Private Function ValidateClientCodePage() As Boolean
        If txtCode.Text.Trim.Length <= 0 Then
            ShowWarningMessage("Client Code cannot be blank")
            txtCode.Focus()
            Return False
        ElseIf InStr(txtCode.Text.Trim, " ") > 0 Then
            ShowWarningMessage("Client Code cannot include blank space")
            txtCode.SelectAll()
            txtCode.Focus()
            Return False
        Else

            Dim ptr As Integer = 0
            Dim clientCodeChars() As Char = txtCode.Text.Trim.ToUpper.ToCharArray

            For ptr = 0 To clientCodeChars.Length - 1
                If ValidChar(clientCodeChars(ptr)) = False Then
                    ShowWarningMessage(clientCodeChars(ptr) & " is an invalid character and cannot be used for the client code")
                    txtCode.SelectAll()
                    txtCode.Focus()
                    Return False
                End If
            Next

            If txtCode.Text.Trim.Length <> 6 Then
                ShowWarningMessage("Client Code must consist of 6 characters")
                txtCode.SelectAll()
                txtCode.Focus()
                Return False
            End If

            Try
                ' The existence check sends the upper-cased code to the current site. Only a
                ' WebException is caught: it is logged, a network dialog is shown and the page
                ' fails, so a code cannot be accepted while the check cannot run. Any other
                ' exception propagates to the caller.
                If CurrentSite.IsClientExisting(txtCode.Text.Trim.ToUpper) = True Then
                    ShowWarningMessage("This client code is already existing in the system")
                    txtCode.Focus()
                    txtCode.SelectAll()
                    Return False
                End If
            Catch ex As System.Net.WebException
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Network Issue prevented the requird action", "Network Issues", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return False
            End Try

            ' The company name is checked last. On success, focus moves to the title field on the
            ' primary contact page.
            If txtCompanyName.Text.Trim.Length = 0 Then
                ShowWarningMessage("Company name cannot be blank")
                txtCompanyName.Focus()
                Return False
            Else
                Me.txtTitle.SelectAll()
                txtTitle.Focus()
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Runs the same character loop as ValidateClientCodePage but without the blank, length and
    ''' existence checks and without moving focus. An empty code passes because the loop body never
    ''' runs.
    ''' </summary>
    Private Function CheckClientCode() As Boolean
        Dim ptr As Integer = 0
        Dim clientCodeChars() As Char = txtCode.Text.Trim.ToUpper.ToCharArray

        For ptr = 0 To clientCodeChars.Length - 1
            If ValidChar(clientCodeChars(ptr)) = False Then
                ShowWarningMessage(clientCodeChars(ptr) & " is an invalid character and cannot be used for the client code")
                Return False
            End If
        Next

        Return True
    End Function

#End Region

#Region "Primary Contact Page"

    ''' <summary>
    ''' Requires a first and a last name. In Normal mode it then overwrites the credential username
    ''' with the first initial plus the trimmed last name in lower case. For example, "Alex" and
    ''' "Brown" give "abrown". Any manual edit to the username is replaced each time this check
    ''' runs, including during ValidateEntry.
    ''' </summary>
    Private Function ValidatePrimaryContactPage() As Boolean
        If txtFirstname.Text.Trim.Length <= 0 Then
            ShowWarningMessage("First name cannot be blank")
            txtFirstname.Focus()
            Return False
        ElseIf txtLastname.Text.Trim.Length <= 0 Then
            ShowWarningMessage("Last name cannot be blank")
            txtLastname.Focus()
            Return False
        End If
        If CurrentMode = Mode.Normal Then
            txtCredentialUsername.Text = Microsoft.VisualBasic.Left(txtFirstname.Text.ToLower, 1) + txtLastname.Text.Trim.ToLower
        End If
        Return True
    End Function

    ''' <summary>
    ''' Accepts the address page unconditionally; no address field is examined.
    ''' </summary>
    Private Function ValidateAddressPage() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Only the phone number is required. On success, focus moves to the client type combo on the
    ''' next page.
    ''' </summary>
    Private Function ValidateContactPage() As Boolean
        If txtPhone.Text.Trim.Length = 0 Then
            ShowWarningMessage("Contact Phone cannot be blank")
            txtPhone.Focus()
            Return False
        End If
        cboClientType.Focus()
        Return True
    End Function

    ''' <summary>
    ''' FreeTrial mode passes without any check. Otherwise, unless chkSkipCredential is checked, it
    ''' requires a username of at least three trimmed characters, an email that matches
    ''' ValidateEmail and a username that OTIISSystem accepts. It also asks for confirmation when
    ''' the country has no default Hottdesk package.
    ''' </summary>
    Private Function ValidateCredentialPage() As Boolean
        If CurrentMode = Mode.FreeTrial Then
            Return True
        End If

        If chkSkipCredential.Checked = False And txtCredentialUsername.Text.Trim.Length < 3 Then
            ShowWarningMessage("Username must be more than or equal to 3 digits")
            txtCredentialUsername.Focus()
            txtCredentialUsername.SelectAll()
            Return False
        ElseIf chkSkipCredential.Checked = False And ValidateEmail(txtDefaultEmail.Text.Trim) = False Then
            ShowWarningMessage("Invalid email address")
            txtDefaultEmail.Focus()
            txtDefaultEmail.SelectAll()
            Return False
        Else
            If chkSkipCredential.Checked = False Then
                ' This runs as soon as the first two checks pass, before the availability and
                ' package checks. The email box therefore stays read-only even if a later check
                ' fails.
                txtEmail.ReadOnly = True
                txtEmail.BorderStyle = BorderStyle.FixedSingle
            End If


            If chkSkipCredential.Checked = False And ValidateEmail(txtDefaultEmail.Text.Trim) = False Then
                ShowWarningMessage("Invalid email address")
                txtDefaultEmail.Focus()
                txtDefaultEmail.SelectAll()
                Return False
            End If

            ' The lower-cased username is passed in, and a False result is reported as the name
            ' already existing.
            If chkSkipCredential.Checked = False And OTIISSystem.ValidateUsername(txtCredentialUsername.Text.Trim.ToLower) = False Then
                ShowWarningMessage("This username is already existing in the system")
                txtCredentialUsername.Focus()
                txtCredentialUsername.SelectAll()
                Return False
            End If

            ' A missing default package does not block the page: answering Yes continues, and
            ' answering No returns focus to the username.
            If chkSkipCredential.Checked = False And CurrentSite.Country.GetDefaultHottdeskPackage Is Nothing Then
                If OTIISMessageBox.Show("Hottdesk Mandatory Package is not found in the system." & vbCrLf & "Proceed anyway?", "Package Not Found", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.No Then
                    txtCredentialUsername.Focus()
                    txtCredentialUsername.SelectAll()
                    Return False
                End If
            End If

            Return True
        End If


    End Function

    Private Function ValidateEmail(ByVal EmailTovalidate As String) As Boolean
        Dim emailValidate As Regex = New Regex("^[_a-zA-Z0-9-]+(\.[_a-zA-Z0-9-]+)*@[a-zA-Z0-9-]+(\.[a-zA-Z0-9-]+)*(\.[a-zA-Z]{2,})$")

        Dim emailMatch As Match = emailValidate.Match(EmailTovalidate)

        If emailMatch.Success = False Then
            Return False
        Else
            Return True
        End If


    End Function

    ''' <summary>
    ''' Passes the name straight to OTIISSystem.ValidateUsername and returns its result unchanged.
    ''' </summary>
    Private Function ValidateUsername(ByVal usernameToValidate As String) As Boolean
        Return OTIISSystem.ValidateUsername(usernameToValidate)
    End Function

    ''' <summary>
    ''' Requires a client type and a language, then reconfigures the later pages for the chosen
    ''' type. There are three branches: virtual client, client, and every other type, whose texts
    ''' refer to conference clients. Each branch also sets chkBillDeposit to that type's default.
    ''' Because ValidateEntry runs this before the deposit check, a final validation resets the
    ''' user's deposit choice to that default.
    ''' </summary>
    Private Function ValidateClientTypePage() As Boolean
        If cboClientType.SelectedIndex = -1 Then
            ShowWarningMessage("Please select Client Type")
            cboClientType.Focus()
            Return False
        ElseIf cboLanguage.SelectedIndex = -1 Then
            ShowWarningMessage("Please select default language")
            cboLanguage.Focus()
            Return False
        Else
            ' The type is fetched by the combo's index, so cboClientType must list types in the
            ' same order as theSystem's list.
            If theSystem.GetClientType(cboClientType.SelectedIndex).ID = OTIISClientType.VirtualClient Then
                lblTerm.Text = "* Enter the term of the membership or click next"
                chkSkipLease.Text = "Do Not Create Virtual Office Membership Now"
                gbLeaseTerm.Text = "Initial Virtual Office Membership Term"
                gbLeaseTerm.Visible = True

                lblDateToReview.Visible = False
                dtpRenew.Visible = False
                chkSkipLease.Enabled = True
                gbLeaseTerm.Visible = True
                gbLeaseTerm.Enabled = True
                pDeal.Visible = False
                pVirtualDeal.Visible = True
                lblExtension1.Text = "* Virtual Client may/may not need one extension allocated."
                lblExtension2.Text = "If you are sure the client does not require extension allocation (Phone connection), click next"
                txtExtension.Enabled = True
                btnExtension.Enabled = True
                lblSmartOffice.Text = "Virtual Office Client does not require this section, please click next"
                lblSmartOffice2.Visible = False
                txtVLAN.Enabled = False
                btnSearchVLAN.Enabled = False
                ' For virtual clients, deposit billing starts off but stays enabled, and the
                ' credit-card group replaces the security-deposit group.
                chkBillDeposit.Checked = False
                chkBillDeposit.Enabled = True
                lblSecurityDeposit.Text = "* Enter Security Deposit Amount if required"
                gbSecurityDeposit.Visible = False
                gbCreditCard.Visible = True
            ElseIf theSystem.GetClientType(cboClientType.SelectedIndex).ID = OTIISClientType.Client Then
                lblTerm.Text = "* Enter the term of the Lease or click next"
                chkSkipLease.Text = "Do Not Create New Lease Now"
                chkSkipLease.Enabled = True
                gbLeaseTerm.Text = "Lease Term"
                gbLeaseTerm.Visible = True
                gbLeaseTerm.Enabled = True
                lblDateToReview.Visible = True
                dtpRenew.Visible = True
                pDeal.Visible = True
                pVirtualDeal.Visible = False
                lblExtension1.Text = "* Client who take a suite should have at least one extension allocated."
                lblExtension2.Text = "If you are sure the client does not require extension allocation (Phone connection), click next"
                txtExtension.Enabled = True
                btnExtension.Enabled = True
                lblSmartOffice.Text = "* Enter VLAN No for Smart Office Connection if requested."
                lblSmartOffice2.Text = "If the new client does not require Internet connectoin, leave the field blank and click next"
                txtVLAN.Enabled = True
                btnSearchVLAN.Enabled = True
                ' For ordinary clients, deposit billing starts on and the security-deposit group
                ' is shown instead of the credit-card group.
                chkBillDeposit.Checked = True
                chkBillDeposit.Enabled = True
                lblSecurityDeposit.Text = "* Enter Security Deposit Amount if required"
                gbSecurityDeposit.Visible = True
                gbCreditCard.Visible = False
            Else
                ' For all other types, the lease, extension and smart-office inputs are disabled
                ' or hidden, and chkSkipLease is disabled without its checked state being changed.
                lblTerm.Text = "Conference Client does not require this section, please click next"
                chkSkipLease.Text = "Do Not Create Recurring Allocation"
                chkSkipLease.Enabled = False
                gbLeaseTerm.Visible = False
                pDeal.Visible = False
                pVirtualDeal.Visible = False
                lblExtension1.Text = "Conference Client does not require this section, please click next"
                lblExtension2.Text = ""
                txtExtension.Enabled = False
                btnExtension.Enabled = False
                lblSmartOffice.Text = "Conference Client does not require this section, please click next"
                lblSmartOffice2.Text = ""
                txtVLAN.Enabled = False
                btnSearchVLAN.Enabled = False
                chkBillDeposit.Checked = False
                chkBillDeposit.Enabled = False
                lblSecurityDeposit.Text = "Conference Client does not require this section, please click next"
                gbSecurityDeposit.Visible = False
            End If
            Return True
        End If
    End Function

#End Region

#Region "Lease Term Page"

    ''' <summary>
    ''' For virtual clients, the discount is checked only when rbtnManual is selected; there is no
    ''' date check and no focus move. For every other type, the end date must be at least one whole
    ''' day after the start. The check then shows the suite or item panel and moves focus according
    ''' to the skip-lease option and the mode.
    ''' </summary>
    Private Function ValidateLeaseTermPage() As Boolean
        If SelectedClientType.ID = OTIISClientType.VirtualClient Then
            If rbtnManual.Checked = True Then
                If IsNumeric(txtDiscount.Text) = False Then
                    ShowWarningMessage("Discount % must be numeric value")
                    txtDiscount.SelectAll()
                    txtDiscount.Focus()
                    Return False
                End If

                ' The bounds are inclusive: "0" and "100" pass, while "100.5" and "-1" fail.
                If Val(txtDiscount.Text) < 0.0 Or Val(txtDiscount.Text) > 100.0 Then
                    ShowWarningMessage("Discount % must be between 0 to 100 %")
                    txtDiscount.SelectAll()
                    txtDiscount.Focus()
                    Return False
                End If
            End If
        Else

            ' Days truncates the difference, so an end less than 24 hours after the start fails.
            ' For example, a start at 09:00 and an end at 08:00 the next day gives 0 days.
            If dtpEnd.Value.Subtract(dtpStart.Value).Days <= 0 Then
                ShowWarningMessage("End Date cannot be prior to the Start Date")
                dtpEnd.Focus()
                Return False
            End If
            If SelectedClientType.ID = OTIISClientType.Client Then
                pVirtualItem.Visible = False
                pSuite.Visible = True
            ElseIf SelectedClientType.ID = OTIISClientType.VirtualClient Then
                pVirtualItem.Visible = True
                pSuite.Visible = False

            End If
            ' With the lease skipped, FreeTrial mode focuses txtExtItem and Normal mode focuses
            ' txtExtension; any other mode leaves focus where it is. Without the skip, focus goes
            ' to the rent field.
            If chkSkipLease.Checked = True Then
                If CurrentMode = Mode.FreeTrial Then
                    txtExtItem.SelectAll()
                    txtExtItem.Focus()
                ElseIf CurrentMode = Mode.Normal Then
                    txtExtension.SelectAll()
                    txtExtension.Focus()
                End If
            Else
                txtRent.SelectAll()
                txtRent.Focus()
            End If

        End If
        Return True
    End Function

#End Region

#Region "Suite or Virtual Page"

    ''' <summary>
    ''' A skipped lease passes at once. Ordinary clients need a free suite; virtual clients need an
    ''' available item, and then deposit billing is forced off. Other types go straight to the
    ''' charge calculation, which runs before focus moves to the first break-down field of the deal
    ''' page.
    ''' </summary>
    Private Function ValidateSuiteOrVirtualPage() As Boolean
        If chkSkipLease.Checked Then 'skipLease
            Return True
        End If

        If Me.SelectedClientType.ID = OTIISClientType.Client Then
            If ValidateSuitePage() = False Then
                Return False
            End If
        ElseIf SelectedClientType.ID = OTIISClientType.VirtualClient Then
            If ValidateVirtualItemPage() = False Then
                Return False
            Else
                'if the client is virtual client system should not allow it to pre-pay security deposit
                chkBillDeposit.Checked = False
            End If

        End If

        'Caluates total charge for a fixed term for a suite or item
        CalculateTotalCharge()
        txtFirst.SelectAll()
        txtFirst.Focus()
        Return True

    End Function

    Private Function ValidateSuitePage() As Boolean
        ' _Suite keeps the last suite looked up, even when the check then fails because the suite
        ' is in use.
        Me._Suite = CurrentSite.GetSuite(CStr(Me.cboSuite.SelectedItem))
        If _Suite Is Nothing Then
            ShowWarningMessage("Suite not found in the system")
            cboSuite.Focus()
            Return False
        Else
            'Check if the suite is currently allocated
            If _Suite.IsInUse Then
                'Check if the suite is currently being allocated to another client or not.
                If _Suite.Client IsNot Nothing Then
                    ' The message uses the company name when the suite has a client object;
                    ' otherwise it falls back to the active suite's client ID.
                    ShowWarningMessage("Suite No:" & _Suite.SuiteNo & " is already allocated to " & _Suite.GetActiveSuite.Client.CompanyName)
                Else
                    ShowWarningMessage("Suite No:" & _Suite.SuiteNo & " is already allocated to " & _Suite.GetActiveSuite.ClientID)

                End If
                cboSuite.Focus()
                Return False
            End If
            Return True
        End If
    End Function

    ''' <summary>
    ''' Repeats the skip-lease test so the check also holds when called on its own. _VirtualItem is
    ''' set from the site's available items by the selected code, and a miss fails the page.
    ''' </summary>
    Private Function ValidateVirtualItemPage() As Boolean
        If chkSkipLease.Checked Then
            Return True
        End If

        _VirtualItem = CurrentSite.GetAvailableItemByCode(CStr(cboVirtualItem.SelectedItem))
        If _VirtualItem Is Nothing Then
            ShowWarningMessage("Item not found in the system")
            cboVirtualItem.Focus()
            Return False
        Else
            Return True
        End If
    End Function

#End Region

#Region "Deal Page"

    ''' <summary>
    ''' Each of the six fields must be numeric and not negative; zero is accepted despite the
    ''' wording of the message. The three break-down values must then add up to the duration. For
    ''' example, with a duration of 12, the values 6, 6 and 0 pass, while 6, 5 and 0 fail.
    ''' </summary>
    Private Function ValidateDealPage() As Boolean
        If IsNumeric(txtFirst.Text) = False Or Val(txtFirst.Text) < 0.0 Then
            ShowWarningMessage("Value must be positive numeric value")
            txtFirst.SelectAll()
            txtFirst.Focus()
            Return False
        ElseIf IsNumeric(txtSecond.Text) = False Or Val(txtSecond.Text) < 0.0 Then
            ShowWarningMessage("Value must be positive numeric value")
            txtSecond.SelectAll()
            txtSecond.Focus()
            Return False
        ElseIf IsNumeric(txtThird.Text) = False Or Val(txtThird.Text) < 0.0 Then
            ShowWarningMessage("Value must be positive numeric value")
            txtThird.SelectAll()
            txtThird.Focus()
            Return False
        ElseIf IsNumeric(txtDeal1.Text) = False Or Val(txtDeal1.Text) < 0.0 Then
            ShowWarningMessage("Value must be positive numeric value")
            txtDeal1.SelectAll()
            txtDeal1.Focus()
            Return False
        ElseIf IsNumeric(txtDeal2.Text) = False Or Val(txtDeal2.Text) < 0.0 Then
            ShowWarningMessage("Value must be positive numeric value")
            txtDeal2.SelectAll()
            txtDeal2.Focus()
            Return False
        ElseIf IsNumeric(txtDeal3.Text) = False Or Val(txtDeal3.Text) < 0.0 Then
            ShowWarningMessage("Value must be positive numeric value")
            txtDeal3.SelectAll()
            txtDeal3.Focus()
            Return False
        ElseIf CInt(Val(txtFirst.Text.Trim)) + CInt(Val(txtSecond.Text.Trim)) + CInt(Val(txtThird.Text.Trim)) <> CInt(Val(txtDuration.Text.Trim)) Then
            ShowWarningMessage("Incorrect Break down value. Total of break down value must be the same as the duration")
            If txtThird.Enabled = True And Val(txtThird.Text) > 0.0 Then
                txtThird.SelectAll()
                txtThird.Focus()
            ElseIf txtSecond.Enabled = True And Val(txtSecond.Text) > 0.0 Then
                txtSecond.SelectAll()
                txtSecond.Focus()
            Else
                ' When neither the third nor the second field holds an enabled positive value, the
                ' whole duration is put into the first field. If the other two are zero, the next
                ' attempt then balances.
                txtFirst.Text = Me.txtDuration.Text
                txtFirst.SelectAll()
                txtFirst.Focus()
            End If
            Return False
        Else
            ' On success, the deposit label and the term tab title are set for the type;
            ' conference clients only get the suite/virtual note. Focus then moves to the deposit
            ' amount.
            Select Case SelectedClientType.ID
                Case OTIISClientType.Client
                    lblSecurityDeposit.Text = "* Enter Security Deposit Amount for this lease"
                    tbpTerm.Text = "Suite"
                Case OTIISClientType.VirtualClient
                    lblSecurityDeposit.Text = "* Enter Credit Card Details"
                    tbpTerm.Text = "Item"
                Case OTIISClientType.ConferenceClient
                    lblSuiteVirtual.Text = "* This section is may not be required, please click next"
            End Select

            Me.txtTotalDeposit.SelectAll()
            txtTotalDeposit.Focus()
            Return True
        End If
    End Function

#End Region

#Region "Security Deposit Page"

    ''' <summary>
    ''' When the deposit is billed, the amount must be present, numeric and greater than zero; "0"
    ''' fails and "0.01" passes. Focus is left in place on success. When the deposit is not billed,
    ''' the page always passes and moves focus to the extension field.
    ''' </summary>
    Private Function ValidateSecurityDepositPage() As Boolean
        If chkBillDeposit.Checked Then
            If txtTotalDeposit.Text.Trim.Length = 0 Then
                ShowWarningMessage("Please enter Security Deposit Amount or uncheck 'Bill Security Deposit'")
                txtTotalDeposit.Focus()
                Return False
            End If

            ' Or evaluates both sides, which is harmless here because Val does not throw on
            ' non-numeric text.
            If Not IsNumeric(txtTotalDeposit.Text.Trim) Or Val(txtTotalDeposit.Text) <= 0.0 Then
                ShowWarningMessage("Security Deposit Amount must be greater than zero")
                txtTotalDeposit.Focus()
                Return False
            End If

            Return True
        Else
            txtExtension.SelectAll()
            txtExtension.Focus()
            Return True
        End If
    End Function

#End Region

#End Region

End Class
