' Records a negative receipt (a refund) against a client from amount, charge, payment-method and
' aging inputs. ShowRefund resets the form, optionally pre-filling the client, and loads both
' combo boxes from theSystem in index order, so each combo's SelectedIndex is used directly as the
' index back into theSystem. The client can be typed (looked up on Validating), picked through the
' search dialog (button, Alt+Z or F5) or passed in. btnOK runs ValidateEntry, which fetches the
' client again from the typed code, asks for confirmation, then calls the matching
' Client.AddNegativeReceipt overload and closes the form.
Imports OTIISSystemLib
Imports ElmeZo

Public Class frmRefundReceipt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Client the refund is recorded against; set by ShowRefund, the search dialog,
    ''' txtClient_Validating and finally ValidateEntry, which fetches it again from the typed code.
    ''' </summary>
    Private _Client As Client

    ''' <summary>
    ''' Opens the form with no client chosen; assigning 0 to the text boxes stores the string "0".
    ''' </summary>
    Friend Sub ShowRefund()
        _Client = Nothing
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        txtAmount.Text = 0

        LoadPaymentList()
        LoadCreditCardType()

        txtNote.Text = String.Empty

        chkServiceCharge.Checked = True
        txtCharge.Text = 0
        StatusBarPanel1.Text = "Enter the amount to be refunded"
        SetLockTextBox()
        Me.Show()
        txtAmount.Focus()
    End Sub

    ''' <summary>
    ''' Opens the form with the given client's code and company name already filled in.
    ''' </summary>
    Friend Sub ShowRefund(ByVal Client As Client)
        _Client = Client
        txtClient.Text = _Client.ClientCode
        txtClientName.Text = _Client.CompanyName
        txtAmount.Text = 0
        txtNote.Text = String.Empty

        LoadPaymentList()
        LoadCreditCardType()

        chkServiceCharge.Checked = True
        txtCharge.Text = 0
        StatusBarPanel1.Text = "Enter the amount to be refuned"
        Me.Show()

        SetLockTextBox()
        txtAmount.Focus()
    End Sub

    ''' <summary>
    ''' Items are added in the same order theSystem returns them, so item i matches
    ''' GetPaymentMethod(i); selecting index 0 raises SelectedIndexChanged, which sets the credit
    ''' card combo's enabled state.
    ''' </summary>
    Private Sub LoadPaymentList()
        cboPayment.Items.Clear()
        For i As Integer = 0 To theSystem.PaymentMethodCount - 1
            Dim _Payment As PaymentMethod = theSystem.GetPaymentMethod(i)
            cboPayment.Items.Add(_Payment.Name)
        Next

        If cboPayment.Items.Count > 0 Then cboPayment.SelectedIndex = 0
    End Sub

    Private Sub cboPayment_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayment.SelectedIndexChanged
        ' The credit card type list is usable only while the selected payment method's code is
        ' CreditCard.
        cboCreditCard.Enabled = theSystem.GetPaymentMethod(cboPayment.SelectedIndex).PaymentCode = OTIISPaymentMethod.CreditCard
    End Sub

    ''' <summary>
    ''' Item i matches GetCreditCard(i), which btnOK relies on when it reads SelectedIndex.
    ''' </summary>
    Private Sub LoadCreditCardType()
        cboCreditCard.Items.Clear()
        For i As Integer = 0 To theSystem.CreditCardTypeCount - 1
            Dim _CreditCard As CreditCardType = theSystem.GetCreditCard(i)
            cboCreditCard.Items.Add(_CreditCard.Description)
        Next

        If cboCreditCard.Items.Count > 0 Then cboCreditCard.SelectedIndex = 0
    End Sub

    Private Sub cboCreditCard_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCreditCard.SelectedIndexChanged
        Dim index As Integer = cboPayment.SelectedIndex
    End Sub

    Private Sub SetLockTextBox()
        ' An empty ContextMenu replaces the text box's default right-click edit menu, so paste is
        ' not offered there.
        Me.txtAmount.ContextMenu = New System.Windows.Forms.ContextMenu
    End Sub

    Private Sub chkServiceCharge_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkServiceCharge.CheckedChanged
        ' The charge label and text box are shown only while the service charge is ticked;
        ' ValidateEntry also checks the charge only in that case.
        Me.lblDishonour.Visible = Me.chkServiceCharge.Checked
        Me.txtCharge.Visible = Me.chkServiceCharge.Checked
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmSelect As New frmSelectClient
        ' The typed code, trimmed, is passed to the selection dialog.
        frmSelect.ShowAllClientsDialog(Me.txtClient.Text.Trim)

        If frmSelect.DialogResult = DialogResult.OK Then
            _Client = frmSelect.Client
            Me.txtClient.Text = frmSelect.Client.ClientCode
            Me.txtClientName.Text = frmSelect.Client.CompanyName

            ' Runs the Validated step directly so the chosen code is upper-cased as if the field
            ' had been validated.
            txtClient_Validated(sender, e)
        End If

        frmSelect.Dispose()
        ' Returning focus here lets GotFocus select the code.
        Me.txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If Me.txtClient.Text.Trim.Length > 0 Then Me.txtClient.SelectAll()
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' Cleared first so a blank or unknown code leaves no earlier client behind; an unknown
        ' code only shows a status message and does not cancel, so focus can still leave the
        ' field.
        _Client = Nothing

        If Me.txtClient.Text.Trim.Length > 0 Then
            _Client = CurrentSite.GetClientByCode(Me.txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
            Else
                Me.txtClientName.Text = _Client.CompanyName
            End If
        Else
            e.Cancel = False
        End If
    End Sub

    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        If Not _Client Is Nothing Then
            ' Only a code that matched a client is upper-cased.
            Me.txtClient.Text = Me.txtClient.Text.ToUpper
        End If

    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim CreditCard As CreditCardType = Nothing
        If Me.ValidateEntry Then
            Dim _ChequePayment As PaymentMethod = theSystem.GetPaymentMethod(cboPayment.SelectedIndex)
            Dim theCurrentPeriod As AccountPeriod = CurrentSite.GetOpenPeriod
            ' Aging bucket defaults to Current unless one of the 30, 60 or 90 day radio buttons is
            ' checked.
            Dim OutStandingType As OutStandingType = OutStandingType.Current

            If Me.rbtn30days.Checked Then
                OutStandingType = OutStandingType.Within30days
            ElseIf Me.rbtn60days.Checked Then
                OutStandingType = OutStandingType.Within60days
            ElseIf Me.rbtn90days.Checked Then
                OutStandingType = OutStandingType.Over90days
            End If

            ' A card type is read only for the credit card payment method; whether CreditCard
            ' stays Nothing chooses which AddNegativeReceipt overload runs.
            If _ChequePayment.PaymentCode = OTIISPaymentMethod.CreditCard Then
                CreditCard = theSystem.GetCreditCard(cboCreditCard.SelectedIndex)
            End If

            Dim _DialogResult As DialogResult
            ' The prompt shows the amount negated, e.g. "150" gives -150 followed directly by the
            ' currency code with no space.
            _DialogResult = OTIISMessageBox.Show("Are you sure to adjust Receipt by " & (-1 * CurrentSite.FormatDecimalValue(Me.txtAmount.Text)) & CurrentSite.Country.Currency.CurrencyCode & "?", _
                                                    "Negative Receipt", _
                                                    MessageBoxButtons.YesNoCancel, _
                                                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            ' Cancel leaves the form open for editing; No closes it without recording anything;
            ' Yes records the refund and then closes.
            If _DialogResult <> DialogResult.Cancel Then
                If _DialogResult = DialogResult.Yes Then
                    If CreditCard Is Nothing Then
                        If Me.chkServiceCharge.Checked Then
                            ' Non-card overloads take the payment code and only the date part of
                            ' the picker; the charge is the typed value when ticked, otherwise 0.
                            _Client.AddNegativeReceipt(theCurrentPeriod, Me.dtpReceiptDate.Value.Date, (-1 * CurrentSite.FormatDecimalValue(Me.txtAmount.Text.Trim)), Me.txtNote.Text, _ChequePayment.PaymentCode, OutStandingType, CurrentSite.FormatDecimalValue(Me.txtCharge.Text))
                        Else
                            _Client.AddNegativeReceipt(theCurrentPeriod, Me.dtpReceiptDate.Value.Date, (-1 * CurrentSite.FormatDecimalValue(Me.txtAmount.Text.Trim)), Me.txtNote.Text, _ChequePayment.PaymentCode, OutStandingType, 0)
                        End If
                    Else
                        If Me.chkServiceCharge.Checked Then
                            ' Card overloads take the CreditCardType object and the picker's full
                            ' value, including time of day.
                            _Client.AddNegativeReceipt(theCurrentPeriod, Me.dtpReceiptDate.Value, (-1 * CurrentSite.FormatDecimalValue(Me.txtAmount.Text.Trim)), Me.txtNote.Text, CreditCard, OutStandingType, CurrentSite.FormatDecimalValue(Me.txtCharge.Text))
                        Else
                            _Client.AddNegativeReceipt(theCurrentPeriod, Me.dtpReceiptDate.Value, (-1 * CurrentSite.FormatDecimalValue(Me.txtAmount.Text.Trim)), Me.txtNote.Text, CreditCard, OutStandingType, 0)
                        End If
                    End If
                End If
                Me.Close()
                Me.Dispose()
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: amount, charge (only when ticked), payment method, card type,
    ''' client code and then client lookup. The first failure writes the status bar, focuses its
    ''' field and returns False. Zero is accepted for both amount and charge because only negative
    ''' values are rejected.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.txtAmount.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Amount cannot be blank"
            Me.txtAmount.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtAmount.Text.Trim) Or CurrentSite.FormatDecimalValue(Me.txtAmount.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Amount must be numeric value and entered as positive figure"
            Me.txtAmount.Focus()
            Return False
        End If

        If chkServiceCharge.Checked Then
            If Me.txtCharge.Text.Trim.Length = 0 Then
                StatusBarPanel1.Text = "Amount cannot be blank"
                Me.txtCharge.Focus()
                Return False
            ElseIf Not IsNumeric(Me.txtCharge.Text.Trim) Or CurrentSite.FormatDecimalValue(Me.txtCharge.Text.Trim) < 0 Then
                StatusBarPanel1.Text = "Amount must be numeric value and entered as positive figure"
                Me.txtCharge.Focus()
                Return False
            End If
        End If

        If cboPayment.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Payment Method"
            cboPayment.Focus()
            Return False
        ElseIf theSystem.GetPaymentMethod(cboPayment.SelectedIndex).PaymentCode = OTIISPaymentMethod.CreditCard AndAlso cboCreditCard.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Credit Card Type"
            cboCreditCard.Focus()
            Return False
        ElseIf Me.txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter client code"
            Me.txtClient.Focus()
            Return False
        Else
            ' The client is always fetched again here from the typed code, so the value btnOK uses
            ' matches the text box even if the field was never validated.
            _Client = CurrentSite.GetClientByCode(Me.txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Please select client"
                Me.txtClient.SelectAll()
                Me.txtClient.Focus()
                Return False
            End If
        End If

        Return True
    End Function


    ''' <summary>
    ''' Shared by the amount and charge boxes; when ValidateDecimalKeyPress sets Handled the key is
    ''' discarded, and the status bar explains why.
    ''' </summary>
    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress, txtCharge.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub


End Class
