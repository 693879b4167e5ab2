Imports OTIISSystemLib

''' <summary>
''' Shows one contact of the WorkSmart organisation.
''' </summary>
Public Class frmDashboardDetail

    Friend Sub ShowWSContact(ByVal theContact As WSContact)
        txtName.Text = theContact.Name
        txtMobile.Text = theContact.Mobile
        txtHome.Text = theContact.Home
        txtNotes.Text = theContact.Notes
        ' A read-only view: OK is hidden and Cancel becomes the only way out.
        btnOK.Visible = False
        btnCancel.Text = "Close"
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
