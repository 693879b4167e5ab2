Imports OTIISSystemLib

''' <summary>
''' Adds a standard code; its descriptions per country and language are added in
''' frmSelectStandardCode.
''' </summary>
Public Class frmStandardCode

    Friend Sub ShowAdd()
        lblMsg.Text = String.Empty
        Show()
        txtCode.Focus()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The code is trimmed and upper-cased before both the duplicate check and the save, so
        ' "abc " and "ABC" are the same code.
        Dim theCode As String = txtCode.Text.Trim.ToUpper
        If theCode.Length = 0 Then
            lblMsg.Text = "Please enter Standard Code"
            txtCode.Focus()
            Return
        End If
        For i As Integer = 0 To theSystem.StandardCodeCount - 1
            ' The comparison is exact and case-sensitive against each stored Code, using the
            ' upper-cased input.
            If theSystem.GetStandardCode(i).Code = theCode Then
                lblMsg.Text = theCode & " is already existing in the system"
                txtCode.Focus()
                Return
            End If
        Next
        ' Reached only when no existing code matched.
        theSystem.AddStandardCode(theCode)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
