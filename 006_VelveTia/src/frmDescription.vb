''' <summary>
''' A larger editor for a description or notes box. The caller reads Desc after OK.
''' </summary>
Public Class frmDescription

    Friend ReadOnly Property Desc() As String
        Get
            ' Read straight from the box. After Cancel it still holds the edited text, so callers
            ' use it only when the result is OK.
            Return txtDescription.Text
        End Get
    End Property

    Friend Sub ShowDescription(ByVal Description As String)
        txtDescription.Text = Description
        ' Places the caret at the end, so typing continues the existing text.
        txtDescription.SelectionStart = txtDescription.Text.Length
        ShowDialog()
    End Sub

    Friend Sub ShowDescriptionReadOnly(ByVal Description As String)
        txtDescription.Text = Description
        txtDescription.ReadOnly = True
        ' The read-only variant hides OK, so the dialog can only return Cancel.
        btnOK.Visible = False
        btnCancel.Text = "Close"
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
