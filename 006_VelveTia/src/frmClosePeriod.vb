Imports OTIISSystemLib

''' <summary>
''' Confirms the month end: shows the open period and asks for the close date, which must lie
''' inside it. Close Period answers Yes, Cancel answers No.
''' </summary>
Public Class frmClosePeriod

    Private _Period As AccountPeriod

    Friend ReadOnly Property TransCloseDate() As Date
        Get
            Return dtpTrans.Value.Date
        End Get
    End Property

    Friend Sub ShowCloseMonth()
        _Period = CurrentSite.GetOpenPeriod()
        txtPeriod.Text = _Period.ToDescription
        txtDates.Text = _Period.StartDate.ToShortDateString & " ~ " & _Period.EndDate.ToShortDateString
        dtpTrans.MinDate = _Period.StartDate
        dtpTrans.MaxDate = _Period.EndDate
        dtpTrans.Value = _Period.TransCloseDate
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If OTIISMessageBox.Show("Are you sure you want to close the period " & _Period.ToDescription & "?", "Close Period", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Me.DialogResult = DialogResult.Yes
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub
End Class
