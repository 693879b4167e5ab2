' Lists the current site's resources in a grid, filtered by a resource-type combo and a status
' combo, and opens a frmResource child to add or edit one. In each combo, index 0 means "View All"
' and every later index is one more than the type index or status value it stands for.
' ShowResource must run first: it fills the type combo before the status combo, so that selecting
' a status loads the first view. Every filter change rebinds theView, and its ListChanged event
' keeps the status bar count current.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports ValbeRel.Exceptions

Public Class frmSelectResource

    Private WithEvents theView As DataView
    ''' <summary>
    ''' Scratch fields reused by LoadResourceType and UpdateView; they hold the last type and status
    ''' used.
    ''' </summary>
    Dim _ResourceType As ResourceType
    Dim _Status As OTIISResourceStatus

    ''' <summary>
    ''' The order matters: when LoadStatus sets its index, the type index is already 0, so
    ''' UpdateView runs once with valid filters.
    ''' </summary>
    Friend Sub ShowResource()
        LoadResourceType()
        LoadStatus()
        Show()
    End Sub

    Private Sub LoadResourceType()

        Me.cboResourceType.Items.Clear()
        cboResourceType.Items.Add("- View All - ")

        Dim intResType As Integer
        For intResType = 0 To theSystem.ResourceTypeCount - 1
            _ResourceType = theSystem.GetResourceType(intResType)
            cboResourceType.Items.Add(_ResourceType.Description)
        Next
        cboResourceType.SelectedIndex = 0

    End Sub
    Private Sub cboResourceType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboResourceType.SelectedIndexChanged
        ' Clearing the items drops the index to -1 and raises this event, so that case is skipped.
        ' The status list may not be filled yet on first load; that case is skipped as well.
        If Not (cboResourceType.SelectedIndex < 0 OrElse cboStatus.SelectedIndex < 0) Then UpdateView()
    End Sub

    Private Sub LoadStatus()

        cboStatus.Items.Add("- View All - ")

        'Add the OTIISResourceStatus Status to Combo Status
        cboStatus.Items.Add(OTIISResourceStatus.Available.ToString)
        cboStatus.Items.Add(OTIISResourceStatus.Unavailable.ToString)
        cboStatus.Items.Add(OTIISResourceStatus.Deleted.ToString)
        ' Index 2 is the third entry, Unavailable. Setting it raises
        ' cboStatus_SelectedIndexChanged, which loads the first view.
        cboStatus.SelectedIndex = 2

    End Sub
    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        If Not (cboStatus.SelectedIndex < 0) Then UpdateView()
    End Sub

    Private Sub UpdateView()

        If (cboResourceType.SelectedIndex = 0) Then
            Me.btnAdd.Enabled = True

            If (cboStatus.SelectedIndex = 0) Then
                theView = CurrentSite.GetAllResource()
            Else
                ' Integer to enum through the offset, assuming the enum values follow the order
                ' added in LoadStatus. For example, index 3 (Deleted) gives value 2.
                _Status = cboStatus.SelectedIndex - 1
                theView = CurrentSite.GetAllResource(_Status)
            End If

        Else
            ' Shifted past the "View All" entry, so combo index 3 gives GetResourceType(2).
            _ResourceType = theSystem.GetResourceType(cboResourceType.SelectedIndex - 1)
            If (cboStatus.SelectedIndex = 0) Then
                theView = CurrentSite.GetAllResource(_ResourceType)
            Else
                _Status = cboStatus.SelectedIndex - 1
                theView = CurrentSite.GetAllResource(_ResourceType, _Status)
            End If
            ' Adding is blocked for types with SecretaryService and allowed in the unfiltered
            ' view.
            Me.btnAdd.Enabled = Not (_ResourceType.SecretaryService)
        End If
        Me.dgResource.DataSource = theView

        StatusBarPanel1.Text = "No of Resource:" + CStr(theView.Count)

    End Sub
    ''' <summary>
    ''' Keeps the count right when rows change in the bound view after it is loaded.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Resource:" + CStr(theView.Count)
    End Sub
    ''' <summary>
    ''' Gives each text column of every table style the site's culture, so that values are shown in
    ''' its format.
    ''' </summary>
    Private Sub FormatDataGrid()

        Dim Style As DataGridTableStyle
        Dim objColumnTemp As Object
        For Each Style In Me.dgResource.TableStyles
            For Each objColumnTemp In Style.GridColumnStyles
                If TypeOf objColumnTemp Is DataGridTextBoxColumn Then
                    CType(objColumnTemp, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Turns any cell click into a whole-row selection.
    ''' </summary>
    Private Sub dgResource_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgResource.CurrentCellChanged
        If (dgResource.CurrentRowIndex > -1) Then
            dgResource.Select(dgResource.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim theFrmChild As New frmResource()
        theFrmChild.MdiParent = Me.MdiParent

        If cboResourceType.SelectedIndex = 0 Then
            theFrmChild.ShowAdd()
        Else
            theFrmChild.ShowAdd(theSystem.GetResourceType(cboResourceType.SelectedIndex - 1))
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking the grid does the same as Select. The grid row index is used to look up the
    ''' row in theView, and that row is wrapped in a Resource for editing.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgResource.DoubleClick
        If (dgResource.CurrentRowIndex > -1) Then
            Dim theFrmChild As New frmResource()
            theFrmChild.MdiParent = Me.MdiParent
            theFrmChild.ShowEdit(New Resource(DirectCast(theView.Item(dgResource.CurrentRowIndex).Row, OTIISDataSet.tblResourceRow)))
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub
End Class
