Imports OTIISSystemLib

''' <summary>
''' Batch receipting: the site's clients with their outstanding amounts; the amount received is
''' typed per client and Save adds one receipt per client with an amount, all with the chosen
''' payment type, date and note.
''' </summary>
Public Class frmBatchReceipt

    ''' <summary>
    ''' Stays Nothing until ShowBatchEntry sets it. The cell-changed handler can run before that, so
    ''' it checks first.
    ''' </summary>
    Private theView As BatchReceiptView

    Friend Sub ShowBatchEntry()
        ' Payment types go in theSystem's order, so the combo index maps back through
        ' GetPaymentType in btnSave_Click.
        For i As Integer = 0 To theSystem.PaymentTypeCount - 1
            cboPaymentType.Items.Add(theSystem.GetPaymentType(i).Description)
        Next
        If cboPaymentType.Items.Count > 0 Then cboPaymentType.SelectedIndex = 0
        dtpTrans.Value = OTIISServerTime.Date
        ' The grid binds this view directly, so amounts typed in the grid are written into the
        ' view's rows.
        theView = CurrentSite.GetBatchReceiptView(False)
        dgList.DataSource = theView
        UpdateTotal()
        Show()
    End Sub

    Private Sub UpdateTotal()
        ' The amounts to allocate are recalculated before the total is read, so the label follows
        ' the last committed edit.
        theView.UpdateAmountToAllocate()
        lblStatus.Text = "Batch Total: " & FormatDecimal(theView.GetTotalAllocated())
    End Sub

    Private Sub dgList_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgList.CurrentCellChanged
        If theView IsNot Nothing Then UpdateTotal()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Commits the cell still being edited. Without it the last typed amount would be left out
        ' of the total and the receipts.
        Me.BindingContext(theView).EndCurrentEdit()
        UpdateTotal()
        If cboPaymentType.SelectedIndex < 0 Then
            lblStatus.Text = "Please select Payment Type"
        ElseIf theView.GetTotalAllocated() = 0 Then
            lblStatus.Text = "No amount has been entered"
        ElseIf OTIISMessageBox.Show("Add the receipts of this batch (" & FormatDecimal(theView.GetTotalAllocated()) & ")?", "Batch Receipting", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            ' PaymentCode is set on the view before AddReceipts, so the whole batch uses the
            ' selected type.
            theView.PaymentCode = theSystem.GetPaymentType(cboPaymentType.SelectedIndex).PaymentCode
            ' Only the date part of the picker and the trimmed note are passed.
            theView.AddReceipts(dtpTrans.Value.Date, txtNote.Text.Trim)
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
