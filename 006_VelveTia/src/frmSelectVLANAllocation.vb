' Lists smart office (VLAN allocation) rows for the current site, optionally narrowed to one
' client, and opens forms to add, edit or remove them. ShowVLANAllocation resets the client boxes
' and refills the status combo, and setting its index raises SelectedIndexChanged, which makes
' LoadSmartOfficeList fill the shared DataView theView and bind it to the grid. Client validation
' and the client search both reload that view and then set its RowFilter by site and client. Edit
' and delete read the grid's current row index as a position in theView, so they act on the row as
' shown under the active filter.
Imports System
Imports System.Data
Imports ValbeRel
Imports OTIISSystemLib
Imports OTIISDBLib
Imports ValbeRel.CustomControl.DataGridFormat
Imports ValbeRel.CustomControl.DataGridFormat.DataGridColumnStyleEnabled

Public Class frmSelectVLANAllocation
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared by the load, filter, edit and delete paths; it keeps its last value when a load stops
    ''' early.
    ''' </summary>
    Dim theView As DataView

    Dim _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' Index 1 ("View All") yields True; index 0 and -1 (no selection) yield False.
    ''' </summary>
    Private ReadOnly Property ShowTerminted() As Boolean
        Get
            Dim theStatus As Integer = cboStatus.SelectedIndex
            Select Case theStatus
                Case 1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Friend Sub ShowVLANAllocation()
        FormatDataGrid()
        txtClient.Text = ""
        txtClientName.Text = ""
        Me.LoadStatus()
        Me.Show()
        txtClient.Focus()
    End Sub

#Region "DataGrid"
    Private Sub dgVLANAllocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVLANAllocation.CurrentCellChanged
        ' Selects the whole row whenever the current cell moves; -1 means the grid has no rows.
        If dgVLANAllocation.CurrentRowIndex > -1 Then
            dgVLANAllocation.Select(dgVLANAllocation.CurrentRowIndex)
        End If
    End Sub

    Private Sub LoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("- View Current only -")
        cboStatus.Items.Add("- View All -")
        ' After Clear the index is -1, so setting 0 counts as a change and triggers the first
        ' load.
        cboStatus.SelectedIndex = 0
    End Sub

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        LoadSmartOfficeList()
    End Sub

    Private Sub LoadSmartOfficeList()
    Try
        Cursor = Cursors.WaitCursor

        ' With a client code the rows come from that client, otherwise from the whole site.
        If txtClient.Text.Trim.Length > 0 Then
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                ' The Finally block still restores the cursor on this early exit.
                Exit Sub
            End If
            theView = _Client.GetAllSmarOfficeConnection(Me.ShowTerminted)
        Else
            theView = CurrentSite.GetAllSmarOfficeConnection(Me.ShowTerminted)
        End If
        ' For example, 3 rows in the view gives "No of Smart Office Allocation:3".
        StatusBarPanel1.Text = "No of Smart Office Allocation:" & theView.Count

        dgVLANAllocation.DataSource = theView
    Finally
        Cursor = Cursors.Default
    End Try
    End Sub

    Private Sub FormatDataGrid()
        Dim i As Object
        Dim dgStyle As DataGridTableStyle

        ' Only text box columns get the site culture; other column styles keep their format.
        For Each dgStyle In dgVLANAllocation.TableStyles
            For Each i In dgStyle.GridColumnStyles
                If TypeOf i Is System.Windows.Forms.DataGridTextBoxColumn Then
                    CType(i, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next

    End Sub

#End Region

#Region "ToolBar & Navigator"

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim SearchClient As New frmSelectClient
        
        ' The trimmed text is passed along to the search dialog.
        SearchClient.ShowAllClientsDialog((txtClient.Text.Trim))
        If SearchClient.DialogResult = DialogResult.OK Then
            txtClient.Text = SearchClient.Client.ClientCode
            txtClientName.Text = SearchClient.Client.CompanyName
            ' Reloads the view for the chosen client, then narrows it.
            LoadSmartOfficeList()
            ' With site S1 and client C7 the filter reads SiteID='S1' AND ClientID='C7'.
            theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "' AND ClientID='" & SearchClient.Client.ClientID & "'"
            txtClient.Focus()
        End If
        txtClient.Focus()
        SearchClient.Dispose()

    End Sub

#End Region

#Region "Client"

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If (e.Alt And e.KeyCode = Keys.Z) Then
            Call Me.btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            Call Me.btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' An empty box lets focus leave and shows every row for the site; Exit Sub skips the
        ' rebind at the end.
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
            LoadSmartOfficeList()
            theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "'"
            Exit Sub
        Else
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBar1.Panels(0).Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClient.Focus()
                ' Cancelling keeps focus in the box until a known code or an empty value is
                ' entered.
                e.Cancel = True
            Else
                LoadSmartOfficeList()
                theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "' AND ClientID='" & _Client.ClientID & "'"
                txtClient.Text = txtClient.Text.ToUpper
                txtClientName.Text = _Client.CompanyName
            End If
        End If
        dgVLANAllocation.DataSource = theView

    End Sub

#End Region
#Region "buttons"
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Uses the trimmed text as typed, without the upper-casing done in validation.
        If CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the system"
            txtClient.SelectAll()
            txtClient.Focus()
            Return
        End If
        Dim AddForm As New frmAllocateSmartOffice
        ' The new form opens as a child of the same MDI parent as this list.
        AddForm.MdiParent = Me.MdiParent
        AddForm.ShowAdd(CurrentSite.GetClientByCode(txtClient.Text.Trim))
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Me.dgVLANAllocation.CurrentRowIndex <> -1 Then
            Dim EditForm As New frmSmartOffice
            ' The grid is bound to theView, so the current row index gives the same row in the
            ' view under its filter.
            Dim theSmartOffice As SmartOffice = New SmartOffice(CType(theView.Item(dgVLANAllocation.CurrentRowIndex).Row, OTIISDataSet.tblVLANAllocationRow))
            EditForm.MdiParent = Me.MdiParent
            EditForm.ShowEdit(theSmartOffice)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub dgVLANAllocation_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgVLANAllocation.DoubleClick
        Call Me.btnSelect_Click(sender, e)
    End Sub

#End Region

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.dgVLANAllocation.CurrentRowIndex <> -1 Then
            ' Button2 makes No the default, so pressing Enter does not remove the allocation.
            If OTIISMessageBox.Show("Are you sure to remove this SmartOffice allocation (remove recurring charge)?", "Remove SmartOffice Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Dim theSmartOffice As SmartOffice = New SmartOffice(CType(theView.Item(dgVLANAllocation.CurrentRowIndex).Row, OTIISDataSet.tblVLANAllocationRow))
                theSmartOffice.Delete()
            End If

        End If
    End Sub

End Class
