Imports OTIISSystemLib

''' <summary>
''' Shows a proposed smart-office (VLAN) allocation of the office client set-up and lets its
''' price, pro rata flag and note be changed.
''' </summary>
Public Class frmProposedVLAN

    ''' <summary>
    ''' The allocation handed over by ShowProposedVLAN; btnOK_Click writes the edited values back
    ''' onto this same object, so the caller sees them through its own reference.
    ''' </summary>
    Private _Allocation As OTIISSystemLib.ProposedVLANAllocation

    Friend Sub ShowProposedVLAN(ByVal theAllocation As OTIISSystemLib.ProposedVLANAllocation)
        _Allocation = theAllocation
        txtVLAN.Text = theAllocation.VLAN.VLAN
        txtItem.Text = theAllocation.Item.ItemCode
        txtListPrice.Text = CStr(theAllocation.ListPrice)
        chkFirstMonthProrata.Checked = theAllocation.FirstMonthProrata
        txtNote.Text = theAllocation.Note
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub txtListPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtListPrice.KeyPress
        ValidateDecimalKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' IsNumeric rejects text that is not a number, and Val rejects anything below zero, so
        ' "-5" fails while "0" passes and a zero price is accepted.
        If Not IsNumeric(txtListPrice.Text.Trim) OrElse Val(txtListPrice.Text.Trim) < 0 Then
            lblMsg.Text = "Price must be positive numeric value"
            txtListPrice.Focus()
        Else
            ' Runs only after the check above, so FormatDecimalValue always receives text that
            ' IsNumeric accepted.
            _Allocation.ListPrice = CurrentSite.FormatDecimalValue(txtListPrice.Text.Trim)
            _Allocation.FirstMonthProrata = chkFirstMonthProrata.Checked
            _Allocation.Note = txtNote.Text.Trim
            ' OK tells the caller of ShowDialog that the allocation was changed; Cancel returns
            ' without touching it.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
