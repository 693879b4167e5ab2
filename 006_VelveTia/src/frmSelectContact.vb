Imports OTIISSystemLib

''' <summary>
''' Searches the clients' contacts and their credentials; View opens the contact in frmVCLSContact.
''' </summary>
Public Class frmSelectContact

    ''' <summary>
    ''' Result of the last search; stays Nothing until the first search, which btnView_Click checks.
    ''' </summary>
    Private theView As ClientCredentialView

    Friend Sub ShowClientCredential()
        lblStatus.Text = "Enter a name, username or client code and press Search"
        Show()
        txtCriteria.Focus()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The cursor is restored in Finally even when the search throws. The exception itself
            ' is not caught here, and empty criteria are still searched.
            theView = theSystem.SearchClientCredential(txtCriteria.Text.Trim)
            dgList.DataSource = theView
            lblStatus.Text = "No of users found: " & theView.Count
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        ' Enter runs the same search as the button.
        If e.KeyCode = Keys.Enter Then btnSearch_Click(sender, e)
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click, dgList.DoubleClick
        ' Needs a search result and a current grid row, whose index is passed to the view's
        ' GetContact.
        If theView Is Nothing OrElse dgList.CurrentRowIndex < 0 Then Return
        Dim frm As New frmVCLSContact
        ' The contact opens as another child of the same MDI parent.
        frm.MdiParent = Me.MdiParent
        frm.ShowContact(theView.GetContact(dgList.CurrentRowIndex))
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
