Imports OTIISSystemLib

''' <summary>
''' Adds a range of extension numbers to a location.
''' </summary>
Public Class frmAddExtension

    Private _Location As Location

    Friend Sub ShowExtension(ByVal theLocation As Location)
        _Location = theLocation
        txtLocation.Text = theLocation.Description
        lblMsg.Text = String.Empty
        ' Show is modeless, so ShowExtension returns at once; focus is set after the form appears.
        Show()
        txtFrom.Focus()
    End Sub

    Private Sub No_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrom.KeyPress, txtTo.KeyPress
        ValidateIntegerKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A blank last extension means a single one: From 205 with To blank becomes 205 to 205.
        If txtTo.Text.Trim.Length = 0 Then txtTo.Text = txtFrom.Text
        If Not IsNumeric(txtFrom.Text) Then
            lblMsg.Text = "Please enter the first extension"
            txtFrom.Focus()
        ElseIf CLng(txtTo.Text) < CLng(txtFrom.Text) OrElse txtTo.Text.Trim.Length <> txtFrom.Text.Trim.Length Then
            lblMsg.Text = "The last extension must have as many digits and not be lower than the first"
            txtTo.Focus()
        ElseIf OTIISMessageBox.Show("Add " & (CLng(txtTo.Text) - CLng(txtFrom.Text) + 1) & " extension(s) to " & _Location.Description & "?", "Add Extension", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            ' The trimmed text rather than the number is passed, so leading zeros such as 0100 are
            ' kept.
            _Location.AddExtensionRange(txtFrom.Text.Trim, txtTo.Text.Trim)
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
