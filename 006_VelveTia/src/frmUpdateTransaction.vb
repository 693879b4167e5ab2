Imports OTIISSystemLib

''' <summary>
''' Corrects one transaction: date, quantity, unit charge (the cost for a mark-up item), reference
''' and description. The change stays in the DataSet until File > Save.
''' </summary>
Public Class frmUpdateTransaction

    ''' <summary>
    ''' The transaction edited in place. OK writes every field straight back to it.
    ''' </summary>
    Private _Trans As Transaction

    Friend Sub ShowTransaction(ByVal theTransaction As Transaction)
        _Trans = theTransaction
        txtClient.Text = _Trans.Client.ClientCode & " - " & _Trans.Client.CompanyName
        txtItem.Text = _Trans.ItemCode
        ' The same date limits as frmTransaction: the open period until four days after its end.
        Dim thePeriod As AccountPeriod = CurrentSite.GetOpenPeriod
        ' The latest date allowed is two months after the open period ends.
        dtpTransDate.MaxDate = thePeriod.EndDate.AddMonths(2)
        ' While four days after the period end is still ahead of server time, the earliest date is
        ' the period's TransStartDate. For example, a period ending on 31 Mar gives that start
        ' date on 2 Apr. On 10 Apr the earliest date becomes 4 Apr.
        If thePeriod.EndDate.AddDays(4) > OTIISServerTime() Then
            dtpTransDate.MinDate = thePeriod.TransStartDate.Date
        Else
            dtpTransDate.MinDate = thePeriod.EndDate.AddDays(4)
        End If
        ' A transaction dated before MinDate is not loaded into the picker. The picker then keeps
        ' its own value, and OK saves that date.
        If _Trans.TransDate >= dtpTransDate.MinDate Then dtpTransDate.Value = _Trans.TransDate
        txtQty.Text = CStr(_Trans.UnitQty)
        ' A mark-up transaction edits its Cost instead of UnitCharge. The label is renamed so the
        ' message on a bad value reads "cost".
        If _Trans.IsMarkUpTransaction Then
            lblCharge.Text = "Cost"
            txtCharge.Text = CStr(_Trans.Cost)
        Else
            txtCharge.Text = CStr(_Trans.UnitCharge)
        End If
        txtReferenceNo.Text = _Trans.SupplierReferenceNo
        txtDescription.Text = _Trans.Description
        lblMsg.Text = String.Empty
        Show()
    End Sub

    ''' <summary>
    ''' Opened from a preview invoice line: the same editor, titled with the line's transaction.
    ''' </summary>
    Friend Sub ShowTransaction(ByVal theTransaction As Transaction, ByVal LineItem As InvoiceLinePreview)
        ' The title is set first because the shared overload sets no title.
        Me.Text = "O.T.I.I.S -Update Transaction " & LineItem.TransactionNo & "-"
        ShowTransaction(theTransaction)
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ValidateIntegerKeyPress(sender, e)
    End Sub

    Private Sub txtCharge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCharge.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The quantity must be a whole number above zero. OrElse keeps CInt from running on
        ' non-numeric text.
        If Not IsNumeric(txtQty.Text) OrElse CInt(txtQty.Text) <= 0 Then
            lblMsg.Text = "Please enter the quantity"
            txtQty.Focus()
        ElseIf Not IsNumeric(txtCharge.Text) Then
            lblMsg.Text = "Please enter the " & lblCharge.Text.ToLower
            txtCharge.Focus()
        Else
            ' Only the date part of the picker is stored.
            _Trans.TransDate = dtpTransDate.Value.Date
            _Trans.UnitQty = CInt(txtQty.Text)
            If _Trans.IsMarkUpTransaction Then
                _Trans.Cost = CDec(txtCharge.Text)
            Else
                _Trans.UnitCharge = CDec(txtCharge.Text)
            End If
            _Trans.SupplierReferenceNo = txtReferenceNo.Text
            _Trans.Description = txtDescription.Text
            ' Every save stamps the current user and the server time.
            _Trans.UpdatedBy = CurrentUser.Username
            _Trans.LastUpdated = OTIISServerTime()
            Me.Close()
        End If
    End Sub

    Private Sub txtDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyDown
        ' Alt+Z opens frmDescription with the current text. frm.DialogResult is read once
        ' ShowDescription returns, and the text is replaced only on OK.
        If e.Alt And e.KeyCode = Keys.Z Then
            Dim frm As New frmDescription
            frm.ShowDescription(txtDescription.Text)
            If frm.DialogResult = DialogResult.OK Then txtDescription.Text = frm.Desc
            frm.Dispose()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
