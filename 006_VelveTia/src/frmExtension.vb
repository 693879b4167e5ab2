Imports OTIISSystemLib

''' <summary>
''' Edits one phone extension: whether it is active and whether it is an intercept number.
''' </summary>
Public Class frmExtension

    ''' <summary>
    ''' Set by ShowExtension. OK writes the changes back to this same object, so ShowExtension must
    ''' run before OK is clicked.
    ''' </summary>
    Private _Extension As Extension

    Friend Sub ShowExtension(ByVal theExtension As Extension)
        _Extension = theExtension
        txtExtensionNo.Text = theExtension.ExtensionNo
        txtLocation.Text = theExtension.Location.Description
        chkActive.Checked = theExtension.Active
        chkInterceptNo.Checked = theExtension.IsInterceptNo
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' An in-use extension can't be deactivated. The check runs only when Active is unticked,
        ' so an in-use extension that stays active can still have its intercept flag changed.
        If Not chkActive.Checked AndAlso _Extension.IsInUse Then
            lblMsg.Text = "This extension is currently in use"
        Else
            _Extension.Active = chkActive.Checked
            _Extension.IsInterceptNo = chkInterceptNo.Checked
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
