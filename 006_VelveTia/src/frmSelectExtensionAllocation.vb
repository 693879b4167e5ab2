' Lists extension allocations in a grid and lets the user narrow them by client, by one of that
' client's contacts, and by current-only or all status. Then they can open, add or remove an
' allocation. ShowExtensionAllocation prepares the form; selecting the "-View All-" contact there
' raises the contact handler, whose LoadExtensionList call assigns theView before any client
' validation filters it. Client lookups from the text box, the search dialog and the buttons all
' write the shared _Client field. LoadContact rebuilds the contact combo so that entry N maps to
' contact N-1.
Imports OTIISSystemLib
Public Class frmSelectExtensionAllocation

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Index 1 ("- View All -") includes terminated allocations. Index 0, or -1 while the combo is
    ''' still empty during the first load, gives False, so the first list shows current allocations
    ''' only.
    ''' </summary>
    Private ReadOnly Property ShowTerminted() As Boolean
        Get
            Select Case cboStatus.SelectedIndex
                Case 1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Private theView As DataView

    Private _Client As OTIISSystemLib.Client

    ''' <summary>
    ''' FormatDataGrid runs first so the text columns already carry the site culture when
    ''' LoadExtensionList binds data.
    ''' </summary>
    Friend Sub ShowExtensionAllocation()
        FormatDataGrid()
        txtDepartment.Text = ""
        txtClient.Text = ""
        cboContact.Items.Add("-View All-")
        cboContact.SelectedIndex = 0
        LoadStatus()
        show()
        Me.txtClient.Focus()
    End Sub
    ''' <summary>
    ''' Setting index 0 before attaching the handler avoids an extra LoadExtensionList; afterwards
    ''' each status change reloads the list.
    ''' </summary>
    Private Sub LoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("- View Current only -")
        cboStatus.Items.Add("- View All -")
        cboStatus.SelectedIndex = 0
        AddHandler cboStatus.SelectedIndexChanged, AddressOf Me.cboStatus_SelectedIndexChanged
    End Sub

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadExtensionList()
    End Sub
    ''' <summary>
    ''' Entry 0 is always "-View All-", so contact i sits at combo index i+1. With a client that has
    ''' contacts, the first contact is preselected, which raises SelectedIndexChanged and reloads
    ''' the list for that contact. With no client, the combo is left with no selection.
    ''' </summary>
    Private Sub LoadContact()
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        cboContact.Items.Clear()
        cboContact.Items.Add("-View All-")
        If Not _Client Is Nothing Then
            Dim i As Integer
            For i = 0 To _Client.ContactCount - 1
                cboContact.Items.Add(_Client.GetContact(i).FullName)
            Next

            If cboContact.Items.Count > 1 Then
                cboContact.SelectedIndex = 1
            Else
                cboContact.SelectedIndex = 0
            End If
        End If

    End Sub
    Private Sub cboContact_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboContact.SelectedIndexChanged
        LoadExtensionList()
    End Sub

    ''' <summary>
    ''' A local _Client is looked up fresh from the text box, hiding the field. Unknown client gives
    ''' every allocation; a chosen contact (index &gt; 0) gives that contact's allocations; "-View
    ''' All-" gives all of the client's allocations. For example, combo index 2 loads contact 1.
    ''' </summary>
    Private Sub LoadExtensionList()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim _Client As OTIISSystemLib.Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
            If _Client Is Nothing Then
                theView = CurrentSite.GetAllExtensionAllocation(ShowTerminted)
            ElseIf cboContact.SelectedIndex > 0 Then

                Dim _Contact As OTIISSystemLib.Contact = _Client.GetContact(cboContact.SelectedIndex - 1)

                theView = _Contact.GetAllAllocatedExtensions(ShowTerminted)

            Else
                theView = CurrentSite.GetAllExtensionAllocation(_Client.ClientID, ShowTerminted)
            End If

            Me.dgExtensionAllocation.DataSource = theView
            StatusBarPanel1.Text = "No of Extension Allocation: " & theView.Count
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub dgExtensionAllocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgExtensionAllocation.CurrentCellChanged
        ' Selects the whole row of the clicked cell; -1 means the grid has no current row.
        If dgExtensionAllocation.CurrentRowIndex > -1 Then
            dgExtensionAllocation.Select(dgExtensionAllocation.CurrentRowIndex)
        End If

    End Sub

    Private Sub FormatDataGrid()
        Dim ColumnStyle As Object
        For Each TableStyle As DataGridTableStyle In dgExtensionAllocation.TableStyles
            For Each ColumnStyle In TableStyle.GridColumnStyles
                ' Gives text columns the site culture so numbers and dates format for that site.
                If TypeOf ColumnStyle Is DataGridTextBoxColumn Then _
                    CType(ColumnStyle, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim objfrmSelectClient As New frmSelectClient
        objfrmSelectClient.ShowAllClientsDialog(txtClient.Text.Trim)
        ' On OK, the client and department are filled, the existing view is filtered to this site
        ' and client, and contacts are reloaded. The status count reflects the filtered view.
        If objfrmSelectClient.DialogResult = DialogResult.OK Then
            _Client = objfrmSelectClient.Client
            txtClient.Text = objfrmSelectClient.Client.ClientCode
            txtDepartment.Text = objfrmSelectClient.Client.Department.DepartmentCode
            theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "' AND ClientID='" & objfrmSelectClient.Client.ClientID & "'"
            LoadContact()
            txtClient.Focus()
            StatusBarPanel1.Text = "No of Extension Allocation: " & theView.Count
        End If
        txtClient.Focus()

        ' The dialog is disposed whether or not OK was chosen.
        objfrmSelectClient.Dispose()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt = True And e.KeyCode = Keys.Z Then btnSearchClient_Click(sender, e)
        If e.KeyCode = Keys.F5 Then btnSearchClient_Click(sender, e)

    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' Emptying the box clears the client, department and contact list; the grid is not
        ' refiltered here.
        If txtClient.Text.Trim.Length = 0 Then
            _Client = Nothing
            txtDepartment.Text = ""
            LoadContact()

        End If

    End Sub

    ''' <summary>
    ''' An unknown code cancels validation so focus stays in the box until it is fixed or cleared.
    ''' The lookup uses upper case, and a match rewrites the text in upper case. Empty text filters
    ''' the grid to the site only and returns before rebinding.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length > 0 Then
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                txtDepartment.Text = ""
                LoadContact()
                StatusBarPanel1.Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClient.Focus()

                e.Cancel = True
                Exit Sub
            Else
                txtDepartment.Text = _Client.Department.DepartmentCode

                theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "' AND ClientID='" & _Client.ClientID & "'"
                LoadContact()
                txtClient.Text = txtClient.Text.ToUpper
            End If

        Else
            e.Cancel = False
            theView.RowFilter = "SiteID='" & CurrentSite.SiteID & "'"
            Exit Sub
        End If
        dgExtensionAllocation.DataSource = theView
        StatusBarPanel1.Text = "No of Extension Allocation: " & theView.Count
    End Sub

    ''' <summary>
    ''' A client is required; afterwards the contact list is rebuilt so a newly added contact can be
    ''' chosen.
    ''' </summary>
    Private Sub btnAddContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddContact.Click
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Please select Client"
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Sub
        End If
        Dim objfrmClient As New frmContact
        objfrmClient.StartPosition = FormStartPosition.CenterScreen
        objfrmClient.ShowAdd(_Client, True)
        LoadContact()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the system"
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Sub
        End If
        ' Index 0 is "-View All-" and -1 is no selection; both leave no single contact to allocate
        ' to.
        If cboContact.SelectedIndex <= 0 Then
            StatusBarPanel1.Text = "Please select contact person to allocate extension"
            cboContact.Focus()
            Exit Sub
        End If

        Dim _Contact As OTIISSystemLib.Contact = _Client.GetContact(cboContact.SelectedIndex - 1)

        Dim objfrmAllocateExtension As New frmAllocateExtension
        objfrmAllocateExtension.MdiParent = Me.MdiParent
        objfrmAllocateExtension.ShowAdd(_Contact)

    End Sub

    ''' <summary>
    ''' Also handles grid double-click. The grid row index is used to index theView, the grid's data
    ''' source, so the wrapped row matches the selected line.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgExtensionAllocation.DoubleClick
        If dgExtensionAllocation.CurrentRowIndex = -1 Then
            Exit Sub
        End If

        Dim objfrmExtensionAllocation As New frmExtensionAllocation
        objfrmExtensionAllocation.MdiParent = Me.MdiParent
        objfrmExtensionAllocation.ShowExtensionAllocation(New OTIISSystemLib.ExtensionAllocation(DirectCast(theView(dgExtensionAllocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblExtensionAllocationRow)))

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgExtensionAllocation.CurrentRowIndex = -1 Then
            Exit Sub
        End If

        ' Button2 makes "No" the default answer. The count is updated from theView after the
        ' delete.
        If OTIISMessageBox.Show("Are you sure to remove this extension allocation (remove recurring charge)?", "Remove Extension Allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Dim _ExtensionAllocation As New OTIISSystemLib.ExtensionAllocation(DirectCast(theView(dgExtensionAllocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblExtensionAllocationRow))
            _ExtensionAllocation.Delete()
            StatusBarPanel1.Text = "No of Extension Allocation: " & theView.Count
        End If
    End Sub
End Class
