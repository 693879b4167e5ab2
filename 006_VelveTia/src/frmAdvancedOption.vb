''' <summary>
''' Advanced option of an allocation (lease, recurring charge, extension, smart office, hot-desk
''' or Rentanix package): whether its first month is charged pro rata. The allocation is late
''' bound; all of them carry FirstMonthProrata.
''' </summary>
Public Class frmAdvancedOption

    Private _Allocation As Object

    Friend Sub ShowAdvancedOption(ByVal theAllocation As Object)
        _Allocation = theAllocation
        chkFirstMonthProrata.Checked = theAllocation.FirstMonthProrata
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        _Allocation.FirstMonthProrata = chkFirstMonthProrata.Checked
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
