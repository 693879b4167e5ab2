' Lets an operator change which sites a user is allocated to, working on a pending list of sites
' until OK is pressed. ShowEdit copies the user's current sites into SiteAccessList and then fills
' the country filter. Each change to that filter rebuilds the checked list of sites. Checking or
' unchecking an item adds or removes that site in the pending list, matched by SiteID, and
' CommitSiteAllocation then applies the difference to the user. Cancel closes the form without
' committing, so pending changes are dropped.
Imports OTIISSystemLib

Public Class frmAllocateUser

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _User As User
    ''' <summary>
    ''' Combo index 0 is the "View All Sites" entry, so index k maps to theSystem.Countries(k - 1).
    ''' For example, index 3 gives Countries(2), while index 0 or -1 gives Nothing, meaning no
    ''' country filter.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.Countries(cboCountry.SelectedIndex - 1), Country)
        End Get
    End Property
    ''' <summary>
    ''' The pending allocations edited through the check list. The list is never cleared on a
    ''' country change, so ticks made under one country survive switching to another.
    ''' </summary>
    Private _SiteAccessList As New ArrayList
    Private ReadOnly Property SiteAccessList() As ArrayList
        Get
            Return _SiteAccessList

        End Get
    End Property
    Friend Sub ShowEdit(ByVal theUser As User)
        _User = theUser
        txtUsername.Text = theUser.Username
        txtGroup.Text = theUser.SecuiryGroup.Description
        StatusBarPanel1.Text = String.Empty
        ' This runs before LoadCountry, while the combo is still empty and SelectedCountry is
        ' Nothing, so every allocated site is copied into the pending list whatever its country.
        LoadBaseAllocatedSiteList()

        LoadCountry()
        cboCountry.Focus()
        Show()
    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Add("- View All Sites -")
        Dim objCountry As Country
        Dim [Enum] As System.Collections.IEnumerator = theSystem.Countries.GetEnumerator()
        Try
            Do While [Enum].MoveNext
                objCountry = CType([Enum].Current, Country)
                cboCountry.Items.Add(objCountry.Description)
            Loop
        Finally
            If TypeOf [Enum] Is IDisposable Then
                CType([Enum], IDisposable).Dispose()
            End If
        End Try
        ' Moving the selection from -1 to 0 raises SelectedIndexChanged, which builds the first
        ' check list.
        cboCountry.SelectedIndex = 0
    End Sub

    Private Sub LoadBaseAllocatedSiteList()
        Dim objSite As Site
        For i As Integer = 0 To _User.AllocatedSiteCount - 1
            objSite = _User.GetAllocatedSite(i)
            If SelectedCountry Is Nothing Then
                SiteAccessList.Add(objSite)
            Else
                If SelectedCountry.CountryCode = objSite.Country.CountryCode Then SiteAccessList.Add(objSite)
            End If
        Next
    End Sub

    Private Sub LoadSiteAllocationList()
        ' The handler is detached while the list is filled, so adding pre-checked items does not
        ' feed back into the pending list.
        RemoveHandler clstAllocatedSite.ItemCheck, AddressOf clstAllocatedSite_ItemCheck
        clstAllocatedSite.Items.Clear()
        Dim theSite As Site
        Dim EnumAllSite As System.Collections.IEnumerator = Nothing
        Dim EnumAllSite2 As System.Collections.IEnumerator = Nothing
        If SelectedCountry Is Nothing Then
            Try
                EnumAllSite = theSystem.Sites.GetEnumerator()
                Do While EnumAllSite.MoveNext
                    theSite = CType(EnumAllSite.Current, Site)
                    ' The check state comes from the pending list, not from the user, so unsaved
                    ' ticks show again after a filter change.
                    If GetAllocatedSite(theSite.SiteID) Is Nothing Then
                        clstAllocatedSite.Items.Add(theSite.SiteName, False)
                    Else
                        clstAllocatedSite.Items.Add(theSite.SiteName, True)
                    End If
                Loop
            Finally
                If TypeOf EnumAllSite Is IDisposable Then
                    CType(EnumAllSite, IDisposable).Dispose()
                End If
            End Try
        Else
            'Filter site base on country
            Try
                EnumAllSite2 = SelectedCountry.Sites.GetEnumerator()
                Do While EnumAllSite2.MoveNext
                    Dim theSite2 As Site = CType(EnumAllSite2.Current, Site)
                    If GetAllocatedSite(theSite2.SiteID) Is Nothing Then
                        clstAllocatedSite.Items.Add(theSite2.SiteName, False)
                    Else
                        clstAllocatedSite.Items.Add(theSite2.SiteName, True)
                    End If
                Loop
            Finally
                If TypeOf EnumAllSite2 Is IDisposable Then
                    CType(EnumAllSite2, IDisposable).Dispose()
                End If
            End Try
        End If
        AddHandler clstAllocatedSite.ItemCheck, AddressOf clstAllocatedSite_ItemCheck
    End Sub

    ''' <summary>
    ''' A site whose SiteID is already pending is ignored, so the list holds no duplicates.
    ''' </summary>
    Private Sub AddAllocation(ByVal SiteToAdd As Site)
        Dim theSite As Site
        For Each theSite In SiteAccessList
            If theSite.SiteID = SiteToAdd.SiteID Then Exit Sub
        Next
        SiteAccessList.Add(SiteToAdd)
    End Sub

    Private Function GetAllocatedSite(ByVal SiteID As String) As Site
        Dim theSite As Site
        For Each theSite In SiteAccessList
            If theSite.SiteID = SiteID Then
                Return theSite
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Relies on the list items having been added in the same order as theSystem.Sites or
    ''' SelectedCountry.Sites, so a list index maps straight back to a Site.
    ''' </summary>
    Private Function GetSelectedSite(ByVal idx As Integer) As Site
        If SelectedCountry Is Nothing Then
            Return CType(theSystem.Sites(idx), Site)
        Else
            Return CType(SelectedCountry.Sites(idx), Site)
        End If
    End Function

    Private Sub RemoveAllocation(ByVal SiteToRemove As Site)
        Dim theSite As Site
        For Each theSite In SiteAccessList
            If theSite.SiteID = SiteToRemove.SiteID Then
                ' Leaving right after Remove means the enumeration never continues over an
                ' ArrayList that has just changed, which would throw.
                SiteAccessList.Remove(theSite)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' For example, if the user has A and B and the pending list has B and C, then A is collected
    ''' for removal, C is allocated and B is left alone.
    ''' </summary>
    Private Sub CommitSiteAllocation()
        'Collect sites that are no longer allocated, add new ones, then remove the collected ones
        Dim IsOK As Boolean = True
        Dim RemoveAllocationList As New ArrayList
        Dim i As Integer
        Dim theUserAllocatedSite As Site
        For i = 0 To _User.AllocatedSiteCount - 1
            theUserAllocatedSite = _User.GetAllocatedSite(i)
            Dim tmpSite As Site
            For Each tmpSite In SiteAccessList
                If tmpSite.SiteID = theUserAllocatedSite.SiteID Then 'if allocated to grid
                    IsOK = False
                End If
            Next
            ' IsOK is False when the site is still pending. It is set back to True here so the
            ' next site starts fresh.
            If IsOK Then
                RemoveAllocationList.Add(theUserAllocatedSite.SiteID)
            Else
                IsOK = True
            End If
        Next
        Dim theSite As Site
        For Each theSite In SiteAccessList
            If _User.GetAllocatedSite(theSite.SiteID) Is Nothing Then
                _User.AllocateSite(theSite)
            End If
        Next

        ' Removals run last, after the loop over the user's allocation indexes has finished.
        For Each SiteID As String In RemoveAllocationList
            _User.RemoveSite(SiteID)
        Next
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        LoadSiteAllocationList()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Cursor = Cursors.WaitCursor
            StatusBarPanel1.Text = "Updating site allocation, please wait..."
            CommitSiteAllocation()
        Finally
            Cursor = Cursors.Default
        End Try
        ' If CommitSiteAllocation throws, the cursor is still restored, but this line is not
        ' reached, so the form stays open.
        Close()
        Dispose()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Dim Idx As Integer
        For Idx = 0 To clstAllocatedSite.Items.Count - 1
            ' SetItemChecked raises ItemCheck, so only the sites in the current filtered view are
            ' added to the pending list.
            clstAllocatedSite.SetItemChecked(Idx, True)
        Next
    End Sub

    Private Sub btnClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAll.Click
        Dim Idx As Integer
        For Idx = 0 To clstAllocatedSite.Items.Count - 1
            clstAllocatedSite.SetItemChecked(Idx, False)
        Next
    End Sub

    Private Sub clstAllocatedSite_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        ' Only Unchecked-to-Checked and Checked-to-Unchecked changes touch the pending list; any
        ' indeterminate state is ignored.
        If e.Index > -1 Then
            Dim theSite As Site = GetSelectedSite(e.Index)
            If e.CurrentValue = CheckState.Unchecked And e.NewValue = CheckState.Checked Then
                AddAllocation(theSite)
            ElseIf e.CurrentValue = CheckState.Checked And e.NewValue = CheckState.Unchecked Then
                RemoveAllocation(theSite)
            End If
        End If
    End Sub

End Class
