''' <summary>
''' Product information. From the login window it also lists what the workstation needs.
''' </summary>
Public Class frmAbout

    ''' <summary>
    ''' Works like ShowAboutOnly, but also fills lblRequirement from MinMemoryMB, MinDiskSpaceMB,
    ''' MinWidth and MinHeight before the modal dialog opens.
    ''' </summary>
    Friend Sub ShowAbout()
        LoadAbout()
        lblRequirement.Text = "Requires " & MinMemoryMB & " MB RAM, " & MinDiskSpaceMB & " MB free disk space" & _
                              " and a " & MinWidth & " x " & MinHeight & " screen."
        ShowDialog()
    End Sub

    Friend Sub ShowAboutOnly()
        LoadAbout()
        ShowDialog()
    End Sub

    Private Sub LoadAbout()
        Dim info As FileVersionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        lblVersion.Text = "Version " & Application.ProductVersion
        lblCopyright.Text = info.LegalCopyright
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
