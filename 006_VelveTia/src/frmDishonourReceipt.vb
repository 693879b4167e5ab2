Imports OTIISSystemLib

''' <summary>
''' Dishonours (reverses) a receipt with a negative receipt on the chosen date. ReceiptDishonoured
''' tells the receipt list to reload.
''' </summary>
Public Class frmDishonourReceipt

    Private _Receipt As Receipt

    ''' <summary>
    ''' Raised only after Dishonour returns. If Dishonour throws, neither the event nor Close
    ''' happens.
    ''' </summary>
    Friend Event ReceiptDishonoured()

    Friend Sub ShowReceipt(ByVal theReceipt As Receipt)
        _Receipt = theReceipt
        txtReceiptNo.Text = theReceipt.ReceiptNo
        txtClient.Text = theReceipt.Client.ClientCode & " - " & theReceipt.Client.CompanyName
        txtAmount.Text = FormatDecimal(theReceipt.AmountPaid)
        ' The date defaults to the server's date rather than the local clock.
        dtpDate.Value = OTIISServerTime.Date
        txtNotes.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' No is the default button, so pressing Enter does not dishonour the receipt.
        If OTIISMessageBox.Show("Are you sure you want to dishonour receipt " & _Receipt.ReceiptNo & "?", "Negative Receipt", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' Only the date part of the chosen value is passed, together with the trimmed notes.
            _Receipt.Dishonour(dtpDate.Value.Date, txtNotes.Text.Trim)
            RaiseEvent ReceiptDishonoured()
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
