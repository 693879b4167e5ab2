Imports OTIISSystemLib

''' <summary>
''' Adds an e-mail address to a site's distribution list for one application type.
''' </summary>
Public Class frmSiteEmail

    Private _Site As Site
    ''' <summary>
    ''' Application type chosen by the caller and passed unchanged to AddEmail.
    ''' </summary>
    Private _AppType As Integer

    Friend Sub ShowAdd(ByVal theSite As Site, ByVal AppType As Integer)
        _Site = theSite
        _AppType = AppType
        txtSite.Text = theSite.SiteName
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not System.Text.RegularExpressions.Regex.IsMatch(txtEmail.Text.Trim, "^[^@\s]+@[^@\s]+\.[^@\s]+$") Then
            lblMsg.Text = "Please enter a valid email address"
            txtEmail.Focus()
        Else
            _Site.AddEmail(_AppType, txtEmail.Text.Trim)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' No DialogResult is set here; a form shown with ShowDialog that closes this way reports
        ' Cancel.
        Me.Close()
    End Sub
End Class
