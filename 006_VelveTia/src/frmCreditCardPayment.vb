Imports OTIISSystemLib

''' <summary>
''' Takes a credit-card payment from a current client through the payment gateway. A payment the
''' gateway does not approve is reported with its result code and nothing is recorded.
''' </summary>
Public Class frmCreditCardPayment

    ''' <summary>
    ''' Set each time txtClient is validated. It stays Nothing until a code belonging to the current
    ''' site is found, and btnOK_Click refuses to proceed until then.
    ''' </summary>
    Private _Client As Client

    Friend Sub ShowCreditCardPayment()
        For i As Integer = 0 To theSystem.CreditCardTypeCount - 1
            ' The combo index matches the index in theSystem's card list, which is how the
            ' selected type is looked up when paying.
            cboCardType.Items.Add(theSystem.GetCreditCard(i).Description)
        Next
        If cboCardType.Items.Count > 0 Then cboCardType.SelectedIndex = 0
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
        If _Client Is Nothing Then
            txtClientName.Text = String.Empty
        Else
            txtClientName.Text = _Client.CompanyName
            ' The card holder is filled from the client only when the box is empty, so a name the
            ' user typed is not overwritten.
            If txtCardHolder.Text.Length = 0 Then txtCardHolder.Text = _Client.CreditCardHolder
        End If
    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Filled by TryParseExact in the checks below and reused for the YY and MM values sent to
        ' the gateway.
        Dim expiry As Date
        ' The checks run in order. The first one that fails shows its message, focuses its box and
        ' ends the click.
        If _Client Is Nothing Then
            lblMsg.Text = "Please enter a client code of this site"
            txtClient.Focus()
        ElseIf txtCardHolder.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter the name on the card"
            txtCardHolder.Focus()
        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txtCardNumber.Text.Replace(" ", ""), "^[0-9]{13,19}$") Then
            lblMsg.Text = "Please enter a valid card number"
            txtCardNumber.Focus()
        ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(txtCardID.Text.Trim, "^[0-9]{3,4}$") Then
            lblMsg.Text = "Please enter the card ID on the back of the card"
            txtCardID.Focus()
        ElseIf Not Date.TryParseExact("01/" & txtExpiry.Text.Trim, "dd/MM/yy", Nothing, Globalization.DateTimeStyles.None, expiry) OrElse expiry.AddMonths(1) <= Today Then
            lblMsg.Text = "Please enter a valid expiry date (MM/YY)"
            txtExpiry.Focus()
        ElseIf Not IsNumeric(txtAmount.Text) OrElse CDec(txtAmount.Text) <= 0 Then
            lblMsg.Text = "Please enter the amount"
            txtAmount.Focus()
        Else
            Dim cp As CreditCardPaymentResult
            Try
                Me.Cursor = Cursors.WaitCursor
                lblMsg.Text = "Processing Credit Card Payment, please wait..."
                ' The expiry is sent as two-digit year and then two-digit month. The amount passes
                ' through the site's FormatDecimalValue.
                cp = _Client.MakeCreditCardPayment(theSystem.GetCreditCard(cboCardType.SelectedIndex), txtCardNumber.Text.Replace(" ", ""), _
                        txtCardHolder.Text.Trim, txtCardID.Text.Trim, Format(expiry, "yy"), Format(expiry, "MM"), CurrentSite.FormatDecimalValue(txtAmount.Text.Trim))
            Catch ex As Exception
                ' A gateway exception is logged and the form stays open for another try. Finally
                ' still restores the cursor.
                LogErr(ex.ToString)
                lblMsg.Text = "The payment gateway could not be reached"
                Return
            Finally
                Me.Cursor = Cursors.Default
            End Try
            ' Any result other than Success shows the result name and leaves the form open.
            If cp.ResultCode <> CreditCardPaymentResultType.Success Then
                lblMsg.Text = "Payment not approved: " & cp.ResultCode.ToString
            Else
                OTIISMessageBox.Show("The payment has been approved. Order number: " & cp.OrderNumber, "Credit Card Payment", _
                                     MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
