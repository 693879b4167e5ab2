Imports OTIISSystemLib

''' <summary>
''' Step-up (3D Secure) authentication of a card payment: shows the bank's page for the order
''' number (AppSetting StepUpAuthenticationUrl) for the card holder's password. OK once the page
''' confirms, so the caller completes the payment.
''' </summary>
Public Class frmStepUpAuthentication

    Friend Sub ShowStepUpAuthenticationDialog(ByVal OrderNumber As String)
        Dim url As String = StepUpAuthenticationUrl()
        lblStatus.Text = "Order No: " & OrderNumber
        If url.Length > 0 Then
            wbStepUp.Navigate(url & IIf(url.Contains("?"), "&", "?") & "OrderNumber=" & Uri.EscapeDataString(OrderNumber))
        Else
            lblStatus.Text &= " - no step-up authentication page is set up"
        End If
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
