' Lists suite allocations (lease rows) in a grid, either site-wide or for one client, and lets the
' user open, add or remove them. The grid is always bound to the shared theView field, which is
' refreshed by LoadLeaseList, the client search dialog and client-code validation. Each of these
' resolves the client into _Client and then calls either the client's lease query or the site-wide
' query. The status combo sets the terminated filter that every refresh passes on. The select and
' delete actions read rows from theView by the grid's current row index, so they depend on the
' grid staying bound to that same view.
Imports OTIISSystemLib

Partial Public Class frmSelectSuiteAllocation

    'Private member
    Private theView As DataView
    ''' <summary>
    ''' Holds the last client resolved from txtClient; theView holds the DataView currently bound to
    ''' the grid.
    ''' </summary>
    Private _Client As Client

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Maps combo index 0 to current only and 1 to all. Any other index, such as -1 with nothing
    ''' selected, returns the Boolean default False.
    ''' </summary>
    Private ReadOnly Property ShowTerminted() As Boolean
        Get
            Select Case cboStatus.SelectedIndex
                Case 0
                    ShowTerminted = False
                Case 1
                    ShowTerminted = True
            End Select
        End Get
    End Property
    ''' <summary>
    ''' txtClient is cleared before LoadStatus because setting the combo index fires LoadLeaseList,
    ''' which then loads the site-wide list rather than one client's.
    ''' </summary>
    Friend Sub ShowSuiteAllocation()
        FormatDataGrid()
        txtCompanyName.Text = ""
        txtClient.Text = ""
        LoadStatus()
        Me.Show()
        txtClient.Focus()
    End Sub
    ''' <summary>
    ''' Selects the whole row whenever the current cell moves, so the highlighted row matches the
    ''' row that Select and Delete act on.
    ''' </summary>
    Private Sub dgSuiteAllocation_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgSuiteAllocation.CurrentCellChanged
        If dgSuiteAllocation.CurrentRowIndex > -1 Then
            dgSuiteAllocation.Select(dgSuiteAllocation.CurrentRowIndex)
        End If
    End Sub
    ''' <summary>
    ''' Applies the current site's culture to every text column so numbers and dates in the grid are
    ''' formatted for that site.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim objColumnStyle As Object
        For Each objTableStyle As DataGridTableStyle In dgSuiteAllocation.TableStyles()
            For Each objColumnStyle In objTableStyle.GridColumnStyles
                If TypeOf objColumnStyle Is DataGridTextBoxColumn Then
                    DirectCast(objColumnStyle, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' After Clear the index is -1, so setting it to 0 counts as a change and triggers the first
    ''' load.
    ''' </summary>
    Private Sub LoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("- View Current only -")
        cboStatus.Items.Add("- View All -")
        cboStatus.SelectedIndex = 0
    End Sub
    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        LoadLeaseList()
    End Sub
    Private Sub LoadLeaseList()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' A non-empty code is looked up upper-cased; an empty box falls back to all suite
            ' allocations in the site.
            If txtClient.Text.Trim.Length > 0 Then
                _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
                If _Client Is Nothing Then
                    StatusBarPanel1.Text = "Client not found in the System"
                    ' Leaves the grid showing its previous view; the Finally block still restores
                    ' the cursor.
                    Exit Sub
                End If
                theView = _Client.GetAllLeases(ShowTerminted)
            Else
                theView = Globals.CurrentSite.GetAllSuiteAllocations(ShowTerminted)
            End If
            StatusBarPanel1.Text = "No of Suite Allocations:" & CStr(theView.Count)
            dgSuiteAllocation.DataSource = theView

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim dlgSelectClient As New frmSelectClient
        dlgSelectClient.ShowAllClientsDialog(txtClient.Text.Trim)

        ' A cancelled dialog leaves the client, view and grid unchanged.
        If dlgSelectClient.DialogResult = DialogResult.OK Then
            _Client = dlgSelectClient.Client
            txtClient.Text = dlgSelectClient.Client.ClientCode
            txtCompanyName.Text = dlgSelectClient.Client.CompanyName
            theView = _Client.GetAllLeases(ShowTerminted)
            dgSuiteAllocation.DataSource = theView
            StatusBarPanel1.Text = "No of Suite Allocation:" & CStr(theView.Count)
        End If
        txtClient.Focus()
        dlgSelectClient.Dispose()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search, passing the typed text as the starting filter.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' An unknown code sets e.Cancel, which keeps focus in the box until a valid or empty code is
    ''' entered. A valid code is rewritten to the stored form, and the company name is filled in.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length > 0 Then
            _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                txtCompanyName.Text = ""
                StatusBarPanel1.Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClient.Focus()
                e.Cancel = True
                Exit Sub
            Else
                theView = _Client.GetAllLeases(ShowTerminted)
                txtClient.Text = _Client.ClientCode
                txtCompanyName.Text = _Client.CompanyName
            End If
        Else

            txtCompanyName.Text = ""
            e.Cancel = False
            theView = Globals.CurrentSite.GetAllSuiteAllocations(ShowTerminted)
        End If
        StatusBarPanel1.Text = "No of Suite Allocation:" & CStr(theView.Count)
        dgSuiteAllocation.DataSource = theView
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding needs at least one suite in the site, so a site with a SuiteCount of zero stops
        ' here with a message.
        If Globals.CurrentSite.SuiteCount = 0 Then
            OTIISMessageBox.Show("No Suite found in the current site." & vbNewLine & "Please contact your local support team for more details", "Suite Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Please select Client"
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Sub
        End If
        Dim dlgSuiteAllocation As New frmAllocateSuite
        dlgSuiteAllocation.MdiParent = Me.MdiParent
        ' The allocation form opens as a sibling MDI child and lists the suites available to the
        ' resolved client.
        dlgSuiteAllocation.ShowAvailableSuite(_Client)

    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid. The row index is used as a position in theView, so
    ''' the grid must still be bound to that view.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgSuiteAllocation.DoubleClick
        If dgSuiteAllocation.CurrentRowIndex = -1 Then Exit Sub

        Dim dlgLease As New frmLease
        dlgLease.MdiParent = Me.MdiParent
        dlgLease.ShowLease(New Lease(CType(theView(dgSuiteAllocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblLeaseRow)))
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgSuiteAllocation.CurrentRowIndex > -1 Then
            ' The default button is No, so pressing Enter does not remove the allocation.
            If OTIISMessageBox.Show("Are you sure to remove this suite allocation (remove recurring charge)?", "Remove Suite Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Dim pLease As New Lease(CType(theView(dgSuiteAllocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblLeaseRow))
                pLease.Delete()
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
