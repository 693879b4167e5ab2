Imports ElmeZo

''' <summary>
''' Tells the user that another user changed the same data. Save Mine answers Yes (keep this
''' user's data), Discard Mine answers No (take the server's), Cancel stops the save. Details
''' opens frmConcurrentData on the same exception.
''' </summary>
Public Class frmConcurrentMessage

    Private _Ex As ConcurrentUpdateException

    Friend Sub ShowConcurrentUpdate(ByVal Ex As ConcurrentUpdateException)
        _Ex = Ex
        lblTopic.Text = Ex.Topic
        lblMsg.Text = Ex.Message & vbCrLf & "Updated by " & Ex.Updatedby
        ShowDialog()
    End Sub

    Private Sub btnDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetail.Click
        Dim frm As New frmConcurrentData
        frm.ShowConcurrentUpdate(_Ex)
        frm.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub btnDiscard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiscard.Click
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
