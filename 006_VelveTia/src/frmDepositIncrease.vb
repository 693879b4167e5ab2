Imports OTIISSystemLib

''' <summary>
''' Adjusts the proposed security-deposit increase of one client and whether it is billed.
''' The list's Apply All sends the changes.
''' </summary>
Public Class frmDepositIncrease

    Private _DepositIncrease As DepositIncrease

    Friend Sub ShowDepositIncrease(ByVal theDepositIncrease As DepositIncrease)
        _DepositIncrease = theDepositIncrease
        txtClient.Text = theDepositIncrease.ClientCode
        ' Held and average are formatted for display only. The proposed amount is shown as raw
        ' CStr text, so it can be edited and read back.
        txtDepositHeld.Text = FormatDecimal(theDepositIncrease.DepositHeld)
        txtAverage.Text = FormatDecimal(theDepositIncrease.Average)
        txtProposedAmt.Text = CStr(theDepositIncrease.ProposedAmt)
        chkBill.Checked = theDepositIncrease.Bill
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub txtProposedAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProposedAmt.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Zero is allowed; a negative or non-numeric amount is rejected and the form stays open.
        If Not IsNumeric(txtProposedAmt.Text) OrElse CDec(txtProposedAmt.Text) < 0 Then
            lblMsg.Text = "Please enter the proposed amount"
            txtProposedAmt.Focus()
        Else
            ' The object changes only here on OK. Cancel leaves the proposed amount and Bill as
            ' they were.
            _DepositIncrease.ProposedAmt = CurrentSite.FormatDecimalValue(txtProposedAmt.Text.Trim)
            _DepositIncrease.Bill = chkBill.Checked
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
