' Runs a modal dialog that searches clients across sites and returns the one the user picks.
' ShowClientDialog fills the client-type and site combo boxes, then shows the form. Picking a
' site, pressing Enter or clicking Search runs SearchClient, which fetches a ClientGlobalListView,
' binds it to the grid and calls ApplyFilter to narrow it by site and client type. OK stores the
' client at the grid's current row, which the caller reads through Client after ShowDialog
' returns.
Imports OTIISSystemLib

Public Class frmSearchClient
    Inherits System.Windows.Forms.Form
    Private theView As ClientGlobalListView
    Friend ReadOnly Property Client() As Client
        Get
            Return _Client
        End Get
    End Property

    Private ReadOnly Property SelectedClientType() As ClientType
        Get
            ' Index 0 is the " - Show All - " entry, so it means no type filter; combo index n
            ' maps to _ClientTypeList(n - 1), e.g. index 3 gives list item 2.
            If cboClientType.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(_ClientTypeList(cboClientType.SelectedIndex - 1), ClientType)
            End If

        End Get
    End Property

    Private ReadOnly Property SelectedSite() As Site
        Get
            ' The site combo has no placeholder entry, so its index equals the _SiteList index
            ' directly.
            If cboSite.SelectedIndex <= -1 Then
                Return Nothing
            Else
                Return CType(_SiteList.Item(cboSite.SelectedIndex), Site)
            End If

        End Get
    End Property

    Friend Sub ShowClientDialog(ByVal Criteria As String)
        txtCriteria.Text = Criteria
        StatusBarPanel1.Text = String.Empty
        StatusBarPanel1.Text = "No of client found : 0"
        ' Setting the type combo to index 0 fires ApplyFilter, which only resets the count while
        ' no view exists yet.
        LoadClientTypeFilter()
        ' Preselecting the current site fires SearchClient, so results for the passed criteria can
        ' already be loaded when the dialog appears.
        LoadSiteFilter()
        txtCriteria.Focus()
        txtCriteria.SelectAll()
        ShowDialog()
    End Sub

    Private _Client As Client
    Private _SiteList As ArrayList
    Private _ClientTypeList As ArrayList
    Private Sub LoadClientTypeFilter()
        cboClientType.Items.Clear()
        cboClientType.Items.Add(" - Show All - ")
        _ClientTypeList = New ArrayList
        Dim index As Integer
        Dim ClientType As ClientType
        For index = 0 To theSystem.ClientTypeCount - 1
            ClientType = theSystem.GetClientType(index)
            _ClientTypeList.Add(ClientType)
            cboClientType.Items.Add(ClientType.Description)
        Next
        cboClientType.SelectedIndex = 0
    End Sub

    Private Sub cboClientType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClientType.SelectedIndexChanged
        ApplyFilter()
    End Sub
    Private Sub LoadSiteFilter()
        Dim index As Integer

        cboSite.Items.Clear()

        _SiteList = New ArrayList
        Dim aSite As Site
        ' Stays -1 when the current site is not among the user's allocated sites; then no site is
        ' selected and no search runs until the user picks one.
        Dim Current As Integer = -1

        For index = 0 To CurrentUser.AllocatedSiteCount - 1
            aSite = CurrentUser.GetAllocatedSite(index)
            _SiteList.Add(aSite)
        Next

        ' Sorting before the combo is filled keeps combo items and _SiteList in the same order,
        ' which SelectedSite relies on.
        _SiteList.Sort()

        For index = 0 To _SiteList.Count - 1
            cboSite.Items.Add(CType(_SiteList.Item(index), Site).SiteName)
            If CType(_SiteList.Item(index), Site).SiteID = CurrentSite.SiteID Then
                Current = index
            End If
        Next
        If Current > -1 Then
            cboSite.SelectedIndex = Current
        End If
    End Sub
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        ' Clearing the items can raise this event with index -1; searching then would have no
        ' site.
        If Not (cboSite.SelectedIndex > -1) Then Exit Sub
        SearchClient()
    End Sub
    Private Sub ApplyFilter()
        If theView Is Nothing Then
            StatusBarPanel1.Text = "No of client found: " & 0
            Exit Sub
        End If
        theView.SelectedSite = SelectedSite
        theView.SelectedClientType = SelectedClientType
        theView.RefreshRowFilter()
        StatusBarPanel1.Text = "No of users found: " & theView.Count
    End Sub
    Private Sub dgClient_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClient.CurrentCellChanged
        If dgClient.CurrentRowIndex > -1 Then
            dgClient.Select(dgClient.CurrentRowIndex)
        End If
    End Sub
    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then SearchClient()
    End Sub
    Private Sub SearchClient()
        If SelectedSite Is Nothing Then Exit Sub
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The current site answers the search itself; any other site is queried through
            ' theSystem by its SiteID.
            If SelectedSite.SiteID = CurrentSite.SiteID Then
                theView = CurrentSite.GetGlobalClientList(txtCriteria.Text.Trim)
            Else
                theView = theSystem.GetGlobalClientList(txtCriteria.Text.Trim, SelectedSite.SiteID)
            End If
            dgClient.DataSource = theView
            Call ApplyFilter()
        Catch ex As Exception
            ' Errors are logged and shown rather than thrown, and Finally restores the cursor
            ' either way.
            LogErr(ex.ToString)
            OTIISMessageBox.Show(ex.Message, "Error in Globals Search", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchClient()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then Exit Sub
        ' ValidateEntry has ensured a current row, whose index is passed to the view to fetch the
        ' client.
        _Client = theView.GetClient(dgClient.CurrentRowIndex)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    Private Function ValidateEntry() As Boolean
        If dgClient.CurrentRowIndex <= -1 Then
            StatusBarPanel1.Text = "Please select client"
            Return False
        Else
            Return True
        End If
    End Function
End Class
