Imports OTIISSystemLib

''' <summary>
''' Picks a site: one of the user's allocated sites (ShowSiteList) or any active site
''' (ShowAllActiveSiteList). The given or current site is selected first.
''' </summary>
Public Class frmCurrentSite

    ''' <summary>
    ''' Kept parallel to lstSite: index i in both refers to the same site. SelectedSite depends on
    ''' this.
    ''' </summary>
    Private _SiteList As ArrayList

    Friend ReadOnly Property SelectedSite() As Site
        Get
            ' With no selection the index is -1 and the lookup throws. btnOK_Click returns OK only
            ' when a site is selected.
            Return CType(_SiteList(lstSite.SelectedIndex), Site)
        End Get
    End Property

    Friend Sub ShowSiteList()
        _SiteList = New ArrayList
        For i As Integer = 0 To CurrentUser.AllocatedSiteCount - 1
            _SiteList.Add(CurrentUser.GetAllocatedSite(i))
        Next
        ' Preselects the system's current site among the user's allocated sites.
        LoadSiteList(theSystem.CurrentSite)
        ShowDialog()
    End Sub

    Friend Sub ShowAllActiveSiteList(ByVal CurrentSite As Site)
        _SiteList = New ArrayList
        For Each theSite As Site In theSystem.ActiveSites
            _SiteList.Add(theSite)
        Next
        LoadSiteList(CurrentSite)
        ShowDialog()
    End Sub

    Private Sub LoadSiteList(ByVal CurrentSite As Site)
        lstSite.Items.Clear()
        For Each theSite As Site In _SiteList
            lstSite.Items.Add(theSite.SiteName)
            ' Sites are matched by SiteID. If several entries share the ID, the last one stays
            ' selected.
            If CurrentSite IsNot Nothing AndAlso theSite.SiteID = CurrentSite.SiteID Then
                lstSite.SelectedIndex = lstSite.Items.Count - 1
            End If
        Next
        ' When the given site is not in the list, or is Nothing, the first site is selected.
        If lstSite.SelectedIndex < 0 AndAlso lstSite.Items.Count > 0 Then lstSite.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Double-clicking the list acts like OK. With no selection nothing happens and the dialog
    ''' stays open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, lstSite.DoubleClick
        If lstSite.SelectedIndex > -1 Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
