Imports OTIISSystemLib

''' <summary>
''' Shows a client's virtual-office allocation and lets its end date, price and note be changed.
''' </summary>
Public Class frmVirtualOfficeAllocation

    ''' <summary>
    ''' Changes are written straight to this allocation when OK is clicked.
    ''' </summary>
    Private _Allocation As VirtualOfficeAllocation

    Friend Sub ShowVirtualOfficeAllocation(ByVal theAllocation As VirtualOfficeAllocation)
        _Allocation = theAllocation
        txtClient.Text = theAllocation.ClientCode
        txtItem.Text = theAllocation.ItemCode
        txtStartDate.Text = theAllocation.StartDate.ToShortDateString
        ' MinDate keeps the end date from falling before the start date. Assigning a Value below
        ' MinDate throws, so an end date earlier than the start is not loaded, and the picker's
        ' own value is saved on OK.
        dtpEnd.MinDate = theAllocation.StartDate
        If theAllocation.EndDate >= theAllocation.StartDate Then dtpEnd.Value = theAllocation.EndDate
        txtPrice.Text = CStr(theAllocation.Price)
        txtNote.Text = theAllocation.Note
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Val turns the checked text into a number. A negative price is refused, and zero is
        ' accepted.
        If Not IsNumeric(txtPrice.Text.Trim) OrElse Val(txtPrice.Text.Trim) < 0 Then
            lblMsg.Text = "Price must be positive numeric value"
            txtPrice.Focus()
        Else
            _Allocation.EndDate = dtpEnd.Value.Date
            ' The price is passed as text through CurrentSite.FormatDecimalValue, and its result
            ' is stored.
            _Allocation.Price = CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
            _Allocation.Note = txtNote.Text.Trim
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
