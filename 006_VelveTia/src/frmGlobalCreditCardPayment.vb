Imports OTIISSystemLib

''' <summary>
''' Card payment of a current client in a country that takes card details on the gateway's hosted
''' page (CyberSourceHostedPaymentCountries): the amount is sent, the card never passes through
''' this form. A payment that is not approved is reported with its result code.
''' </summary>
Public Class frmGlobalCreditCardPayment

    ''' <summary>
    ''' Looked up again each time the client box is validated. It stays Nothing when the code is not
    ''' found at the current site, which blocks OK.
    ''' </summary>
    Private _Client As Client

    Friend Sub ShowCreditCardPayment()
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' The code is trimmed and upper-cased before the lookup, so " ab12 " is looked up as
        ' "AB12".
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
        If _Client Is Nothing Then txtClientName.Text = String.Empty Else txtClientName.Text = _Client.CompanyName
    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If _Client Is Nothing Then
            lblMsg.Text = "Please enter a client code of this site"
            txtClient.Focus()
        ElseIf Not IsNumeric(txtAmount.Text) OrElse CDec(txtAmount.Text) <= 0 Then
            lblMsg.Text = "Please enter the amount"
            txtAmount.Focus()
        Else
            Dim cp As CreditCardPaymentResult
            Try
                ' The wait cursor stays until the gateway call returns. Finally restores it on
                ' success, on failure and on the early Return.
                Me.Cursor = Cursors.WaitCursor
                cp = _Client.MakeHostedCreditCardPayment(CurrentSite.FormatDecimalValue(txtAmount.Text.Trim), StepUpAuthenticationUrl())
            Catch ex As Exception
                ' On an exception the Return leaves cp unset and the form open, so the user can
                ' try again.
                LogErr(ex.ToString)
                lblMsg.Text = "The payment gateway could not be reached"
                Return
            Finally
                Me.Cursor = Cursors.Default
            End Try
            ' Any result other than Success keeps the form open and shows the enum name of the
            ' result code.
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
