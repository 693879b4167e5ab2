Imports OTIISSystemLib

''' <summary>
''' Edits the description and active flag of a packaged virtual-office product.
''' </summary>
Public Class frmVirtualOfficePackage

    ''' <summary>
    ''' Declared as Object, so ItemCode, Description and Active are bound late, at run time. A
    ''' passed object that lacks one of them raises an error when that member is accessed.
    ''' </summary>
    Private _Package As Object

    Friend Sub ShowPackage(ByVal thePackage As Object)
        _Package = thePackage
        txtItemCode.Text = thePackage.ItemCode
        txtDescription.Text = thePackage.Description
        chkActive.Checked = thePackage.Active
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtDescription.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Description"
        Else
            ' Only Description and Active are written back. The item code is shown for reference
            ' only.
            _Package.Description = txtDescription.Text.Trim
            _Package.Active = chkActive.Checked
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
