' Checks the client form and, on OK, copies its fields onto the client object and closes.
' ValidateEntry runs its checks in order and stops at the first failure, writing a message to
' sbpClient and focusing the control at fault. In Add mode btnOK creates a client object from the
' upper-cased code, fills it, then registers it with the current site. The primary contact,
' address, work-smart, payment and guarantor updates follow, whatever the mode. Guarantor and
' payment data are loaded only when their tabs are opened, and payment checks run only once that
' tab has loaded.
Imports System.Text.RegularExpressions
Imports ValbeRel
Imports ElmeZo
Imports OTIISSystemLib
Imports ValbeRel.Utils

Partial Public Class frmClient
    Inherits System.Windows.Forms.Form

    Public Delegate Sub InvokeSelectAll(ByVal pTarget As TextBox)

    ''' <summary>
    ''' CurrentMode is compared against these values: Add creates and registers a new client and
    ''' checks for duplicate codes, and any other mode edits the existing _Client.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum
#Region "Local Variable"

#End Region
#Region "Local properties"
#End Region
#Region "Form event"
    ''' <summary>
    ''' Only existing clients are loaded this way, because in Add mode there is no stored data yet.
    ''' The logo is fetched only while the picture box is empty, so an image the user has already
    ''' chosen is not replaced.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.CurrentMode <> Mode.Add Then
            If TabControl1.SelectedTab Is tbpGuarantor Then
                LoadGuarantor()
            ElseIf TabControl1.SelectedTab Is tbpPayment Then
                LoadPaymentOption()
            ElseIf TabControl1.SelectedTab Is tbpImage AndAlso picLogo.Image Is Nothing Then
                picLogo.Image = _Client.CompanyLogo
            End If
        End If
    End Sub

    ''' <summary>
    ''' No field is copied to _Client on this path, so closing here leaves form edits unsaved.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' In Add mode the object must exist before the With block writes to it. AddClient runs only
    ''' after every field and ClientType are set. The Update calls come after registration, so they
    ''' work on the client as the site holds it.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = True Then
            If CurrentMode = Mode.Add Then
                _client = Globals.CurrentSite.GetNewClientObject(Me.txtClientCode.Text.ToUpper.Trim())
            End If
            _ClosingWindow = True
            With _Client
                .CompanyName = Me.txtCompanyName.Text.Trim
                .Phone = Me.txtContactPhone.Text.Trim
                .Fax = Me.txtContactFax.Text.Trim
                .ContactMobile = Me.txtMobile.Text.Trim
                ' Unlike the four fields above, these text values are stored without trimming.
                .Email = Me.txtEmail.Text
                .WebAddress = Me.txtWebAddress.Text
                .RegisteredNumber = Me.txtRegisteredNumber.Text
                .ScratchPad = Me.txtNote.Text
                .AltCompanyName = txtAltCompanyName.Text
                ' The combo's SelectedIndex indexes Languages directly, so the combo items must be
                ' in the same order as that list.
                .DefaultLanguage = Globals.theSystem.Languages(cboLanguage.SelectedIndex)
                .ExcludeInterest = chkExcludeInterest.Checked
                .Suspend = chkSuspend.Checked
                .IsBadDebt = Me.chkBadDebt.Checked
                .WithHoldingID = Me.txtWithHoldingID.Text
                .TaxNumber = Me.txtTaxNumber.Text
                ' Val reads the leading number of the selected item, so an item such as "15%"
                ' gives 15. CInt then rounds any fraction.
                .AffinityRate = CInt(Val(Me.cboRate.SelectedItem))
                .IsTaxExempted = Me.chkIsTaxExempted.Checked
            End With
            _Client.ClientType = Globals.theSystem.GetClientType(Me.cboClientType.SelectedIndex)

            If CurrentMode = Mode.Add Then
                Globals.CurrentSite.AddClient(_client)
            End If
            Me.AddPrimaryContactIfMissing()
            UpdatePrimaryAddress()
            UpdateWorkSmart()
            UpdatePaymentOption()
            UpdateGuarantor()
            ' A GDI+ ExternalException while storing the logo is caught and ignored. The form
            ' still closes with the other changes applied and the logo left as it was.
            If Not Me.picLogo.Image Is Nothing Then
                Try
                    _client.CompanyLogo = picLogo.Image
                Catch ex As Runtime.InteropServices.ExternalException

                End Try

            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub
#End Region
#Region "Button click"
    ''' <summary>
    ''' The dialog defaults to No (Button2). After the upgrade the button is disabled, so the
    ''' upgrade cannot be requested twice from this form.
    ''' </summary>
    Private Sub btnWsPackage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWsPackage.Click
        If OTIISMessageBox.Show("Upgrading a client to Workstation is a one-way operation, and cannot be undone." & vbNewLine & _
                    "Are you sure you wish to upgrade this client?", "One-way operation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            _Client.AddWorkstationClient()
            _btnWsPackage.Enabled = False
            _btnWsPackage.Text = _WorkstationBtntext
        End If
    End Sub
#End Region
#Region "function"
    Private Function ValidateEntry() As Boolean
        If Me.txtClientCode.Text.Trim.Length <= 0 Then
            sbpClient.Text = "Client Code cannot be blank"
            txtClientCode.Focus()
            Return False
        ElseIf Me.txtClientCode.Text.Trim.Length <> 6 Then
            sbpClient.Text = "Client Code must consist of 6 digits of alphanumeric value"
            txtClientCode.SelectAll()
            txtClientCode.Focus()
            Return False
        ElseIf TextUtility.TrimToAlphaNumeric(Me.txtClientCode.Text).Length <> 6 Then
            sbpClient.Text = "Client Code must consist of 6 digits alphanumeric value"
            txtClientCode.SelectAll()
            txtClientCode.Focus()
            Return False
        ElseIf CurrentMode = Mode.Add AndAlso Globals.CurrentSite.IsClientExisting(Me.txtClientCode.Text.Trim.ToUpper) Then ' check client exist
            sbpClient.Text = "This client code is already existing in the system"
            txtClientCode.SelectAll()
            txtClientCode.Focus()
            Return False
        ElseIf Not CheckClientCode() Then
            Return False
        ElseIf Me.txtFirstName.Text.Trim.Length <= 0 Then
            sbpClient.Text = "First name cannot be blank"
            txtFirstName.Focus()
            Return False
        ElseIf Me.txtLastName.Text.Trim.Length <= 0 Then
            sbpClient.Text = "Last name cannot be blank"
            txtLastName.Focus()
            Return False
        ElseIf Me.txtCompanyName.Text.Trim.Length = 0 Then
            sbpClient.Text = "Company name cannot be blank"
            txtCompanyName.Focus()
            Return False
        ElseIf Me.txtContactPhone.Text.Trim.Length = 0 Then
            sbpClient.Text = "Contact Phone cannot be blank"
            txtContactPhone.Focus()
            Return False
        End If

        ' This block is skipped unless apply-payment is ticked and the payment tab has been
        ' loaded, so payment controls that were never filled are not checked.
        If chkApplyPayment.Checked = True AndAlso _IsPaymentOptionLoaded Then
            If Me.txtAmount.Text.Trim.Length = 0 Then
                sbpClient.Text = "Amount cannot be blank"
                txtAmount.Focus()
                Return False

            ElseIf Not IsNumeric(Me.txtAmount.Text.Trim) Then
                sbpClient.Text = "Amount must be numeric value"
                txtAmount.SelectAll()
                txtAmount.Focus()
                Return False

            ElseIf Not globals.CurrentSite.Country.Currency.UseDecimal And InStr(txtAmount.Text, globals.CurrentSite.CurrencyDecimalSeparator) > 0 Then
                sbpClient.Text = "cannot use decimal value for " & globals.CurrentSite.Country.Currency.Description
                txtAmount.SelectAll()
                txtAmount.Focus()
                Return False
            End If

            ' The pattern accepts "12345", "12345-6789", or upper-case letter-digit-letter, space,
            ' digit-letter-digit such as "K1A 0B1". Lower case fails, and so does a trailing
            ' space, because the untrimmed text is matched.
            Dim PostCodeFormat As Regex = New Regex("^((\d{5}-\d{4})|(\d{5})|([A-Z]\d[A-Z]\s\d[A-Z]\d))$")
            Dim m As Match = PostCodeFormat.Match(txtCCPostCode.Text)
            ' Whether a country is required depends on the currency code of the client's default
            ' site, not on the payment details.
            If Globals.theSystem.IsISOCountryRequired(_Client.DefaultSite.Country.Currency.CurrencyCode) AndAlso SelectedISOCountry Is Nothing Then
                sbpClient.Text = "Please select a country"
                cboISOCountry.Focus()
                Return False
            ElseIf Not SelectedISOCountry Is Nothing AndAlso SelectedISOCountry.HasState Then 'check post code only if it has state selected
                ' Index 0 counts as no selection, so the first state item acts as a placeholder.
                If cboState.SelectedIndex <= 0 Then
                    sbpClient.Text = "Please select a state"
                    cboState.Focus()
                    Return False
                ElseIf txtCCPostCode.Text.Trim = String.Empty OrElse Not m.Success Then
                    sbpClient.Text = "Please enter a correct post code for the state"
                    txtCCPostCode.Focus()
                    Return False
                End If
            End If

            ' Only "CC" and "DD" get extra checks, and their result is returned directly. Any
            ' other code falls through to True.
            Dim DefaultPayment As String = Me.GetPaymentType().PaymentCode
            Select Case DefaultPayment
                Case "CC"
                    Return CheckCreditCardRequirements()
                Case "DD"
                    Return CheckDirectDebitRequirements()
            End Select
        End If
        Return True
    End Function
    ''' <summary>
    ''' Reports only the first offending character. For example, "AB-123" gives "- is invalid
    ''' character for the client code".
    ''' </summary>
    Private Function CheckClientCode() As Boolean
        'valid if it's cotains alphanumeric
        Dim ClientCodeChars As Char() = Me.txtClientCode.Text.Trim.ToUpper.ToCharArray
        For lp As Integer = 0 To ClientCodeChars.Length - 1
            If Not ValidChar(ClientCodeChars(lp)) Then
                sbpClient.Text = ClientCodeChars(lp) & " is invalid character for the client code"
                Return False
            End If
        Next
        Return True

    End Function
    ''' <summary>
    ''' Accepts only ASCII digits (48–57), upper-case letters (65–90) and lower-case letters
    ''' (97–122).
    ''' </summary>
    Private Function ValidChar(ByVal val As Char) As Boolean
        Select Case Asc(val)
            Case 48 To 57, 65 To 90, 97 To 122 'ascii code for [numeric], A-Z, a-z
                Return True
            Case Else
                Return False
        End Select
    End Function
    ' functions check
    Private Function CheckCreditCardRequirements() As Boolean
        If Me.txtCardNumber.Text.Trim.Length = 0 Then
            sbpClient.Text = "Credit Card Number cannot be blank for this payment type"
            txtCardNumber.Focus()
            Return False
        ElseIf Me.cboMonth.SelectedIndex = -1 Then
            sbpClient.Text = "Please enter expiry date"
            cboMonth.Focus()
            Return False
        ElseIf Me.cboYear.SelectedIndex = -1 Then
            sbpClient.Text = "Please enter expiry date"
            cboYear.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' The four fields are checked in order, and the first blank one takes focus.
    ''' </summary>
    Private Function CheckDirectDebitRequirements() As Boolean
        If Me.txtBankName.Text.Trim.Length = 0 Then
            sbpClient.Text = "Bank name cannot be blank"
            txtBankName.Focus()
            Return False
        ElseIf Me.txtBSBNumber.Text.Trim.Length = 0 Then
            sbpClient.Text = "BSB Number cannot be blank"
            txtBSBNumber.Focus()
            Return False
        ElseIf Me.txtAccountName.Text.Trim.Length = 0 Then
            sbpClient.Text = "Accout Name cannot be blank"
            txtAccountName.Focus()
            Return False
        ElseIf Me.txtAccountNo.Text.Trim.Length = 0 Then
            sbpClient.Text = "Accout No cannot be blank"
            txtAccountNo.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' When the shared key check marks the key as handled, it is rejected, and the status bar
    ''' explains why.
    ''' </summary>
    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        Globals.ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            sbpClient.Text = "Please enter numeric value"
        End If
    End Sub
    ''' <summary>
    ''' Parses the selected day item, for example "15" gives 15. With no selection, index -1 makes
    ''' Items throw.
    ''' </summary>
    Private Function GetDebitDate() As Integer
        Return Integer.Parse(CStr(Me.cboDebitDay.Items(Me.cboDebitDay.SelectedIndex)))
    End Function
    ''' <summary>
    ''' Joins the selected month item to the last two characters of the selected year item, so a
    ''' four-digit year contributes only its final two digits.
    ''' </summary>
    Private Function GetExpiryDate() As String
        Return Me.cboMonth.Items(Me.cboMonth.SelectedIndex) & Microsoft.VisualBasic.Right(CStr(Me.cboYear.Items(Me.cboYear.SelectedIndex)), 2)
    End Function
    Private Function GetCreditCardType() As CreditCardType
        Return Globals.theSystem.GetCreditCard(Me.cboCreditCardType.SelectedIndex)
    End Function
    ''' <summary>
    ''' Falls back to the first payment type when nothing is selected, so callers always get a
    ''' PaymentType.
    ''' </summary>
    Private Function GetPaymentType() As PaymentType
        Dim lp As Integer = Me.cboPaymentType.SelectedIndex
        If lp > -1 Then
            Return globals.theSystem.GetPaymentType(lp)
        Else
            Return globals.theSystem.GetPaymentType(0)
        End If
    End Function
    ''' <summary>
    ''' Reloads the client's token and reports whether one is now present.
    ''' </summary>
    Private Function ReloadToken() As Boolean
        _Client.ReloadToken()
        Return _Client.HasToken
    End Function
#End Region
#Region "Information bar"
    ''' <summary>
    ''' Rebuilds the status bar so the custom ColorPanel comes first and springs to fill the free
    ''' width, with StatusBarPanel2 after it. Messages are drawn in red through owner-draw.
    ''' </summary>
    Private Sub LoadColorPanel()
        StatusBar1.Panels.Clear()
        sbpClient = New ValbeRel.CustomControl.ColorPanel(Me.StatusBar1)
        StatusBar1.Panels.Add(sbpClient)
        StatusBar1.Panels.Add(StatusBarPanel2)
        With sbpClient
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring

        End With

    End Sub
#End Region
End Class
