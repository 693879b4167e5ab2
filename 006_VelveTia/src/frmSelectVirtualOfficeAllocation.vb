' Lists virtual office allocations in a grid, either for every client of the current site or for
' one client chosen by code. ShowVirtualAllocation prepares the form, and then the status combo,
' the client box's validation and the client search dialog each rebuild the shared DataView
' theView and rebind the grid to it. The Add, Select and Delete buttons act on the client typed in
' the box or on the grid's current row, read through theView.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports ValbeRel


''************************************************************************************
' This form use to maintain virtual office allocation
'
'Version 0.1
'   8.9.2004 .NET Conversion
'   Allow to browse, modify and add virtual office

Public Class frmSelectVirtualOfficeAllocation
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Current list bound to dgVirtual and replaced on every reload; copy, select and delete index
    ''' into it with the grid's current row index.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Last looked-up client, or Nothing after a lookup that found no match.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client

    ''' <summary>
    ''' Index 1 ("View All") gives True and index 0 ("View Current only") gives False; the value is
    ''' passed to every GetAllVirtualOfficeAllocation call.
    ''' </summary>
    Private ReadOnly Property ShowTerminted() As Boolean
        Get
            If cboStatus.SelectedIndex = 1 Then
                'View All
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    '------------------Population Based Methods------------------
    Friend Sub ShowVirtualAllocation()
        ' Runs before the grid is bound, so text columns already carry the site culture when rows
        ' first appear.
        FormatDataGrid()
        'prepare layout
        txtCompanyName.Text = String.Empty
        txtClient.Text = String.Empty
        txtLoyaltyCredit.Text = String.Empty
        ' Setting SelectedIndex to 0 raises SelectedIndexChanged, which runs LoadVirtualOfficeList
        ' and fills theView; clearing txtClient first makes that load take the site-wide branch.
        LoadStatus()

        'display the layout
        dgVirtual.DataSource = theView
        Me.Show()
        ' theView must already be set by the load started in LoadStatus, or Count would fail.
        StatusBarPanel1.Text = "No of Virtual Office Allocation: " & theView.Count

        txtClient.Focus()
    End Sub
    Private Sub dgVirtual_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVirtual.CurrentCellChanged
        ' Highlights the whole row of the current cell; the index is -1 when the grid has no
        ' current row.
        If dgVirtual.CurrentRowIndex > -1 Then dgVirtual.Select(dgVirtual.CurrentRowIndex)
    End Sub
    Private Sub FormatDataGrid()
        Dim currentTableStyle As DataGridTableStyle
        Dim currentColumn As Object
        For Each currentTableStyle In dgVirtual.TableStyles
            For Each currentColumn In currentTableStyle.GridColumnStyles
                ' Only text box columns get the site culture, which then drives how their numbers
                ' and dates are formatted.
                If TypeOf currentColumn Is DataGridTextBoxColumn Then _
                 CType(currentColumn, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next

    End Sub
    Private Sub LoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("- View Current only -")
        cboStatus.Items.Add("- View All -")
        cboStatus.SelectedIndex = 0
    End Sub
    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        LoadVirtualOfficeList()
    End Sub
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmSearchClient As VelveTia.frmSelectClient
        frmSearchClient = New frmSelectClient()
        ' The dialog opens seeded with the trimmed box text, and its DialogResult is read once it
        ' returns.
        frmSearchClient.ShowAllClientsDialog(txtClient.Text.Trim)

        If frmSearchClient.DialogResult() = DialogResult.OK Then
            _Client = frmSearchClient.Client
            txtClient.Text = frmSearchClient.Client.ClientCode
            txtCompanyName.Text = frmSearchClient.Client.CompanyName
            ' Loads only this client's allocations, using the current status choice.
            theView = _Client.GetAllVirtualOfficeAllocation(ShowTerminted)
            dgVirtual.DataSource = theView
            StatusBarPanel1.Text = "No of Virtual Office Allocation:" & theView.Count
            txtLoyaltyCredit.Text = _Client.LoyaltyCredit
        End If
        txtClient.Focus()
        frmSearchClient.Dispose()
    End Sub

    ' allow select client using Alt+Z or function key F5
    Private Sub txtClient_KeyDown(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search, passing the key event through as its
        ' arguments.
        If e.Alt And e.KeyCode = Keys.Z Then btnSearchClient_Click(sender, e)
        If e.KeyCode = Keys.F5 Then btnSearchClient_Click(sender, e)
    End Sub
    Private Sub txtClient_Validating(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' A blank box means all allocations for the site, and validation is never cancelled.
        If txtClient.Text.Trim.Length <= 0 Then
            txtCompanyName.Text = ""
            txtLoyaltyCredit.Text = ""
            e.Cancel = False
            'display the layout
            theView = Globals.CurrentSite.GetAllVirtualOfficeAllocation(ShowTerminted)
        Else
            ' The code is upper-cased before lookup, so "abc" finds "ABC", and the box is then
            ' rewritten with the stored code.
            _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                txtCompanyName.Text = ""
                txtLoyaltyCredit.Text = ""
                StatusBarPanel1.Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClient.Focus()
                ' Cancelling holds focus in the box until a known code or a blank is entered;
                ' theView and the grid keep the previous list.
                e.Cancel = True
                Exit Sub
            End If
            theView = _Client.GetAllVirtualOfficeAllocation(ShowTerminted)
            txtClient.Text = _Client.ClientCode
            txtCompanyName.Text _
             = _Client.CompanyName
            txtLoyaltyCredit.Text = _Client.LoyaltyCredit
        End If
        StatusBarPanel1.Text = "No of Virtual Office Allocation:" & theView.Count
        dgVirtual.DataSource = theView
    End Sub
    Private Sub LoadVirtualOfficeList()
        ' Same choice as txtClient_Validating, but the text boxes are left as they are; for an
        ' unknown code theView and the grid stay unchanged.
        If txtClient.Text.Trim.Length <= 0 Then
            'display the layout
            theView = Globals.CurrentSite.GetAllVirtualOfficeAllocation(ShowTerminted)
        Else
            _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                Exit Sub
            End If
            theView = _Client.GetAllVirtualOfficeAllocation(ShowTerminted)
        End If
        StatusBarPanel1.Text = "No of Virtual Office Allocation:" & theView.Count
        dgVirtual.DataSource = theView
    End Sub

    Private Sub btnWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Trimmed text is looked up without upper-casing here, unlike in validation.
        _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Please select Client"
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Sub
        End If

        Dim frmWizard As New frmVirtualSetUpWizard
        frmWizard.ShowWizard(_Client)
        frmWizard.Dispose()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Copies the rows of theView laid out by the columns of DataGridTableStyle1.
        Globals.CopyToClipboard(theView, DataGridTableStyle1)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The client is looked up again from the box text instead of reusing _Client.
        _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)

        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Please select Client"
            txtClient.SelectAll()
            txtClient.Focus()
        Else
            Dim frm As New VelveTia.frmAllocateVirtualOffice
            ' Opens as a sibling child of the same MDI parent; this list is not reloaded by this
            ' code afterwards.
            frm.MdiParent = MdiParent
            frm.ShowVirtualOfficeList(_Client)
        End If

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgVirtual.DoubleClick
        If dgVirtual.CurrentRowIndex < 0 Then Exit Sub
        Dim frm As New VelveTia.frmVirtualOfficeAllocation
        frm.MdiParent = MdiParent
        ' The grid's current row index is used as an index into theView, the grid's data source,
        ' to build the allocation shown in the detail form.
        frm.ShowVirtualOfficeAllocation(New VirtualOfficeAllocation(DirectCast(theView.Item(dgVirtual.CurrentRowIndex).Row, OTIISDataSet.tblVirtualOfficeAllocationRow)))

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgVirtual.CurrentRowIndex > -1 Then
            ' Button2 makes No the default answer.
            If OTIISMessageBox.Show("Are you sure to remove this virtual office allocation (remove recurring charge)?", _
                "Remove Suite Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                Dim suiteAllocation As New VirtualOfficeAllocation(DirectCast(theView.Item(dgVirtual.CurrentRowIndex).Row, OTIISDataSet.tblVirtualOfficeAllocationRow))
                ' The grid is not reloaded here after the delete.
                suiteAllocation.Delete()

            End If

        End If

    End Sub

    Private Sub btnClose_Click(ByVal eventSender As System.Object, _
                ByVal eventArgs As System.EventArgs) Handles btnClose.Click

        ' Close is followed by an explicit Dispose of the form.
        Close()
        Me.Dispose()

    End Sub
End Class
