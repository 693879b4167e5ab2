Imports OTIISSystemLib

''' <summary>
''' Adds a wall port (network socket) to a site, or edits one.
''' </summary>
Public Class frmWallPort

    ''' <summary>
    ''' Adds a wall port to a site or edits an existing one, choosing the path by whether ShowEdit
    ''' stored a wall port: after ShowAdd, _WallPort stays Nothing and OK calls the site's
    ''' AddWallPort; after ShowEdit, OK updates the port's suite number and device name in place.
    ''' </summary>
    Private _Site As Site
    Private _WallPort As WallPort

    Friend Sub ShowAdd(ByVal theSite As Site)
        _Site = theSite
        txtSite.Text = theSite.SiteName
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theWallPort As WallPort)
        _WallPort = theWallPort
        ' This path takes the site name from CurrentSite and never sets _Site.
        txtSite.Text = CurrentSite.SiteName
        txtWallPortNo.Text = theWallPort.WallPortNo
        txtWallPortNo.ReadOnly = True
        txtSuiteNo.Text = theWallPort.SuiteNo
        txtDeviceName.Text = theWallPort.DeviceName
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtWallPortNo.Text.Trim.Length = 0 Then
            lblMsg.Text = "Please enter Wall Port No"
            txtWallPortNo.Focus()
        Else
            If _WallPort Is Nothing Then
                ' Port and suite numbers are stored trimmed and upper-cased, while the device name
                ' is only trimmed.
                _Site.AddWallPort(txtWallPortNo.Text.Trim.ToUpper, txtSuiteNo.Text.Trim.ToUpper, txtDeviceName.Text.Trim)
            Else
                ' The port number is read-only while editing and is not written back.
                _WallPort.SuiteNo = txtSuiteNo.Text.Trim.ToUpper
                _WallPort.DeviceName = txtDeviceName.Text.Trim
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
