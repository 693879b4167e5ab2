' Lists Hottdesk client packages in a grid, switching between active packages and allocation-only
' records through a status combo box. Every status or search change replaces the shared DataView
' field with a fresh one from CurrentSite and keeps the previous sort. It then rebinds the grid
' and refreshes the status bar count. LoadBaseForm creates the first view before setting the combo
' indexes, whose change handlers read that view. Selecting a row opens a detail form under the
' same MDI parent, and Terminate ends the selected active package after the user confirms.
Imports OTIISSystemLib
Imports OTIISDBLib.OTIISDataSet
Imports ValbeRel.CustomControl
Imports ElmeZo.OTIISExceptions

Partial Public Class frmSelectHottdeskPackageActive

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Declaration"
        ''' <summary>
        ''' Replaced rather than filtered on each status or search change; grid row indexes are read
        ''' against whichever view is current.
        ''' </summary>
        Private theView As DataView
        Private Enum DataStatus
            Active
            AllocOnly
        End Enum
        ''' <summary>
        ''' Index 0 gives Active and 1 gives AllocOnly; any other index, including -1, falls through
        ''' and returns the enum's default, which is Active.
        ''' </summary>
        Private ReadOnly Property CurrentDataStatus() As DataStatus
            Get
                Select Case cboStatus.SelectedIndex
                    Case 0
                        Return DataStatus.Active
                    Case 1
                        Return DataStatus.AllocOnly
                End Select
            End Get
        End Property
#End Region
#Region "Show"
    Friend Sub ShowClientPackageActive()
        txtCriteria.Text = ""
        LoadBaseForm()
    End Sub
    ''' <summary>
    ''' The username is prefilled as criteria, so the search run by the combo index changes in
    ''' LoadBaseForm starts out filtered to that user.
    ''' </summary>
    Friend Sub ShowClientPackageActive(ByVal HottdeskUser As HottdeskUser)
        txtCriteria.Text = HottdeskUser.Username
        LoadBaseForm()
    End Sub
    Private Sub LoadBaseForm()
        theView = CurrentSite.GetAllHottdeskClientPacakgeActive
        dgHottdeskPackage.DataSource = theView

        ' These assignments can raise the SelectedIndexChanged handlers, which read theView, so it
        ' is assigned first.
        cboSort.SelectedIndex = 0
        cboSearch.SelectedIndex = 0
        cboStatus.SelectedIndex = 0
        UpdateStatusbar()
        FormatDataGrid()
        Show()
    End Sub
#End Region

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        If cboStatus.SelectedIndex > -1 Then UpdateStatus()
    End Sub

    ''' <summary>
    ''' The sort is saved before the view is swapped, then ApplySearchCriteria reloads the view
    ''' again with the current criteria.
    ''' </summary>
    Private Sub UpdateStatus()
        Dim SortField As String = String.Empty
        If theView IsNot Nothing Then SortField = theView.Sort
        Select Case CurrentDataStatus
            Case DataStatus.Active
                theView = CurrentSite.GetAllHottdeskClientPacakgeActive
                ' Terminate is only offered for active packages; btnTerminate_Click also checks
                ' the status itself.
                btnTerminate.Enabled = True
                Me.Text = "O.T.I.I.S - Hottdesk Package Allocation (Active) -"
            Case DataStatus.AllocOnly
                theView = CurrentSite.GetAllHottdeskClientPacakge
                btnTerminate.Enabled = False
                Me.Text = "O.T.I.I.S - Hottdesk Package Allocation (Allocation Only) -"
        End Select
        ' A new view from CurrentSite carries its own sort, so the user's choice is restored here.
        theView.Sort = SortField
        ApplySearchCriteria()
    End Sub
    Private Sub dgHottdeskPackage_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgHottdeskPackage.CurrentCellChanged
        ' Selects the whole row whenever the current cell moves.
        If dgHottdeskPackage.CurrentRowIndex > -1 Then dgHottdeskPackage.Select(dgHottdeskPackage.CurrentRowIndex)
    End Sub

    ''' <summary>
    ''' Text columns format their values with the site's culture rather than the machine's.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim colObject As Object
        For Each ts As DataGridTableStyle In dgHottdeskPackage.TableStyles
            For Each colObject In ts.GridColumnStyles
                If TypeOf colObject Is DataGridTextBoxColumn Then _
                    CType(colObject, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then ApplySearchCriteria()
    End Sub

    Private Sub cboSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSearch.SelectedIndexChanged
        If cboSearch.SelectedIndex > -1 Then ApplySearchCriteria()
    End Sub

    Private Sub cboSort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSort.SelectedIndexChanged
        If theView Is Nothing Then Exit Sub
        Select Case cboSort.SelectedIndex
            Case 0 'Username
                theView.Sort = "HottdeskUsername"
            Case 1 'Client ID
                theView.Sort = "ClientID"
        End Select
        UpdateStatusbar()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ApplySearchCriteria()
    End Sub
    Private Sub ApplySearchCriteria()
        Dim SearchCriteria As String = String.Empty
        ' Quotes are doubled and the text is then passed through EscapeLikeValue; the trailing %
        ' in the filters below makes this a prefix match, so "ab" builds "HottdeskUsername Like
        ' 'ab%'".
        Dim Keyword As String = EscapeLikeValue(txtCriteria.Text.Trim.Replace("'", "''"))
        If theView Is Nothing Then Exit Sub
        Dim SortField As String = theView.Sort
        Select Case cboSearch.SelectedIndex
            Case 0  'Username
                SearchCriteria = "HottdeskUsername Like '" & Keyword & "%'"
            Case 1  'Client ID
                SearchCriteria = "ClientID Like '" & Keyword & "%'"
        End Select
        If cboStatus.SelectedIndex = 0 Then
            ' Empty criteria load the unfiltered overload instead of passing a filter.
            If txtCriteria.Text.Trim.Length = 0 Then
                theView = CurrentSite.GetAllHottdeskClientPacakgeActive()
            Else
                theView = CurrentSite.GetAllHottdeskClientPacakgeActive(SearchCriteria)
            End If
        ElseIf cboStatus.SelectedIndex = 1 Then
            If txtCriteria.Text.Trim.Length = 0 Then
                theView = CurrentSite.GetAllHottdeskClientPacakge
            Else
                theView = CurrentSite.GetAllHottdeskClientPacakge(SearchCriteria)
            End If
        End If
        dgHottdeskPackage.DataSource = theView
        ' Points the table style for the current status at the new view's table so the grid keeps
        ' its column layout.
        UpdateTableStyle()
        theView.Sort = SortField
        UpdateStatusbar()
    End Sub
    Private Sub UpdateStatusbar()
        If theView Is Nothing Then Exit Sub
        ' Example: a count of 3 shows "3 Hottdesk active package have been found".
        Select Case theView.Count
            Case 0
                StatusBarPanel1.Text = "No record found"
            Case 1
                StatusBarPanel1.Text = "1 Hottdesk active package has been found"
            Case Is >= 2
                StatusBarPanel1.Text = theView.Count & " Hottdesk active package have been found"
        End Select
    End Sub
    Private Sub UpdateTableStyle()
        If theView Is Nothing OrElse cboStatus.SelectedIndex < 0 Then Exit Sub
        ' Relies on table style index 0 being the active layout and 1 the allocation layout,
        ' matching the status combo order.
        dgHottdeskPackage.TableStyles(cboStatus.SelectedIndex).MappingName = theView.Table.TableName
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The Select button and a grid double-click share this handler.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgHottdeskPackage.DoubleClick
        If cboStatus.SelectedIndex < 0 OrElse dgHottdeskPackage.CurrentRowIndex < 0 Then Exit Sub
        Select Case CurrentDataStatus
            Case DataStatus.Active
                ' The grid is bound to theView with its sort, so CurrentRowIndex addresses the
                ' same row here; the row type cast depends on which source the status loaded.
                OpenClientPackageActive(New HottdeskClientPackageActive(CType(theView(dgHottdeskPackage.CurrentRowIndex).Row, tblHottdeskClientPackageActiveRow)))
            Case DataStatus.AllocOnly
                OpenClientPackage(New HottdeskClientPackage(CType(theView(dgHottdeskPackage.CurrentRowIndex).Row, tblHottdeskClientPackageRow)))
        End Select
    End Sub
    Private Sub OpenClientPackageActive(ByVal ClientPackageActive As HottdeskClientPackageActive)
        Dim frm As frmHottdeskClientPackage = New frmHottdeskClientPackage()
        ' The detail form opens as a sibling in the same MDI parent.
        frm.MdiParent = Me.MdiParent
        frm.ShowHottdeskClientPackageActive(ClientPackageActive)
    End Sub
    Private Sub OpenClientPackage(ByVal ClientPackage As HottdeskClientPackage)
        Dim frm As frmHottdeskClientPackage = New frmHottdeskClientPackage()
        frm.MdiParent = Me.MdiParent
        frm.ShowHottdeskClientPackage(ClientPackage)
    End Sub

    Private Sub btnTerminate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminate.Click
        ' Only runs in Active status with a row selected.
        If Not cboStatus.SelectedIndex = 0 OrElse dgHottdeskPackage.CurrentRowIndex < 0 Then Exit Sub
        Dim HottdeskPackage As New HottdeskClientPackageActive(CType(theView(dgHottdeskPackage.CurrentRowIndex).Row, tblHottdeskClientPackageActiveRow))
        ' No is the default button, and the termination date is the server time's date part, not
        ' the local clock.
        If OTIISMessageBox.Show("This client may not be able to log in to Hottdesk after the termination. " & vbCrLf & _
            "Are you sure you want to terminate the active package?", "Terminate Active Package", MessageBoxButtons.YesNo, _
             MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then _
             HottdeskPackage.TerminatePackage(OTIISSystemLib.Globals.OTIISServerTime.Date)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmAddHottdeskClientPackage
        frm.MdiParent = Me.MdiParent
        ' The add form opens in active or non-active mode to match the list being viewed.
        Select Case CurrentDataStatus
            Case DataStatus.Active
                frm.ShowAddActive()
            Case DataStatus.AllocOnly
                frm.ShowAddNonActive()
        End Select
    End Sub
End Class
