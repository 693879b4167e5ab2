' Lets the user find a client in the current site's list, filtered by a prefix on code, company
' name or alternate name plus an optional client type, then act on the chosen row. Each Show entry
' point sets _CurrentMode first, then hides buttons and adds grid columns for that mode, then
' loads the list. ApplySearchCriteria reads the mode to choose between the travelling list and the
' full list, and it replaces the shared theView each time. Selecting a row either opens another
' form or, in the dialog modes, stores the client for callers to read through the Client property.
Imports System.Data.SqlClient
Imports ValbeRel.Utility
Imports System.ComponentModel

Public Class frmSelectClient
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The view bound to dgClient. Every search replaces it, so settings made on an earlier view,
    ''' such as AllowEdit, do not carry over to the next one.
    ''' </summary>
    Private theView As Data.DataView
    Private _CurrentMode As Mode
    Private _Client As OTIISSystemLib.Client

    ''' <summary>
    ''' Through CurrentMode, callers see these as integers: Client 0, Address 1, Dialog 2,
    ''' TravellingDialog 3, MarkUp 4, LoyalTyeCredit 5.
    ''' </summary>
    Private Enum Mode
        Client
        Address
        Dialog
        TravellingDialog
        MarkUp
        LoyalTyeCredit
    End Enum

    Sub New()
        InitializeComponent()

        ' These four column styles start out removed, and each Show method adds back only the ones
        ' its mode needs.
        DataGridTableStyle1.GridColumnStyles.Remove(DataGridTextBoxColumn4)
        DataGridTableStyle1.GridColumnStyles.Remove(DataGridBoolColumn1)
        DataGridTableStyle1.GridColumnStyles.Remove(DataGridTextBoxColumn5)
        DataGridTableStyle1.GridColumnStyles.Remove(DataGridTextBoxColumn6)
    End Sub

#Region "Property"
    ''' <summary>
    ''' Set by btnSelect_Click in the dialog modes, and also by btnDelete_Click, so it holds
    ''' whichever client was last picked or checked for deletion.
    ''' </summary>
    Friend ReadOnly Property Client() As OTIISSystemLib.Client
        Get
            Return _Client
        End Get
    End Property

    Friend ReadOnly Property CurrentMode() As Integer
        Get
            Return _CurrentMode
        End Get
    End Property
#End Region '"Property"

#Region "Function"
#Region "Load Client for Inv and Quote"
    ''' <summary>
    ''' The form must already have an MdiParent, because LoadAddressMaster sets the parent's cursor.
    ''' </summary>
    Friend Sub ShowClientForAddress()
        ' The mode has to be set before LoadClientList, because ApplySearchCriteria chooses its
        ' data source by mode.
        _CurrentMode = Mode.Address
        txtCriteria.Text = String.Empty

        '---load client ----------------------------------------------
        LoadClientList()
        LoadClientType()
        '--------------------------------
        LoadAddressMaster()
        '--------------------------------
        btnAdd.Visible = False
        btnClientWizard.Visible = False
        btnVirtualWizard.Visible = False
        txtCriteria.SelectAll()
        txtCriteria.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' The wait cursor is reset in Finally, so a failing load still gives the cursor back.
    ''' </summary>
    Private Sub LoadAddressMaster()
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Globals.CurrentSite.LoadAddressMaster()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region '"Load Client for Inv and Quote"

    '---------------------------------------------------------------------
#Region "Load Client for Find Client"
    ''' <summary>
    ''' Needs an MdiParent, both for LoadAddressMaster and for the edit form opened on select.
    ''' </summary>
    Friend Sub ShowAllClients()
        _CurrentMode = Mode.Client
        txtCriteria.Text = String.Empty

        LoadClientList()
        LoadClientType()

        LoadAddressMaster()

        ' Client mode is the only mode shown here that adds column 4 to the grid.
        DataGridTableStyle1.GridColumnStyles.Add(DataGridTextBoxColumn4)

        ' Only power admins see the delete button.
        btnDelete.Visible = Globals.CurrentUser.IsPowerAdmin

        If Not Globals.UseNewClientWizard Then
            btnVirtualWizard.Visible = False
        End If

        ' The form is shown before the criteria box is focused, because a control on a hidden form
        ' cannot take focus.
        Me.Show()

        txtCriteria.SelectAll()
        txtCriteria.Focus()
    End Sub
    '--
#End Region '"Load Client for Find Client"

    '-----------------------------------------------------------------------
#Region "Load Client in Dialog "
    'in dialog, 
    'func:
    'find client when create new client
    'find client when create new Deposit
    'find client when create new site based transfer
    Friend Sub ShowAllClientsDialog(ByVal Criteria As String)
        ' The caller's criteria pre-fills the box, so the first search is already filtered by it.
        _CurrentMode = Mode.Dialog
        txtCriteria.Text = Criteria


        btnAdd.Visible = False
        btnClientWizard.Visible = False
        btnVirtualWizard.Visible = False

        ' After ShowDialog returns, callers read Client when DialogResult is OK.
        btnSelect.Text = "OK"

        LoadClientList()
        LoadClientType()

        txtCriteria.SelectAll()
        txtCriteria.Focus()

        ' Modal: this call blocks until btnSelect_Click or btnClose_Click sets DialogResult or
        ' closes the form.
        Me.ShowDialog()

    End Sub
    '
    Friend Sub ShowAllTravellingClientsDialog()
        ' TravellingDialog makes ApplySearchCriteria query the travelling-client list in place of
        ' the full list.
        _CurrentMode = Mode.TravellingDialog
        txtCriteria.Text = ""

        btnAdd.Visible = False
        btnClientWizard.Visible = False
        btnVirtualWizard.Visible = False
        btnSelect.Text = "OK"

        LoadClientList()
        LoadClientType()

        txtCriteria.SelectAll()
        txtCriteria.Focus()

        ' The extra column is added after the list loads and before the modal display.
        dgClient.TableStyles(0).GridColumnStyles.Add(DataGridTextBoxColumn6)

        Me.ShowDialog()

    End Sub

    Friend Sub ShowAllTravellingClientsDialog(ByVal Criteria As String)
        _CurrentMode = Mode.TravellingDialog
        txtCriteria.Text = Criteria

        btnAdd.Visible = False
        btnClientWizard.Visible = False
        btnVirtualWizard.Visible = False
        btnSelect.Text = "OK"

        LoadClientList()
        LoadClientType()

        txtCriteria.SelectAll()
        txtCriteria.Focus()
        dgClient.TableStyles(0).GridColumnStyles.Add(DataGridTextBoxColumn6)

        Me.ShowDialog()

    End Sub
#End Region '"Load Client in Dialog "

#Region "Load Client for Client's MarkUp"
    Friend Sub ShowAllClientsMarkUp()
        _CurrentMode = Mode.MarkUp

        txtCriteria.Text = ""
        btnAdd.Visible = False
        btnClientWizard.Visible = False
        btnVirtualWizard.Visible = False
        ' There is no select button in MarkUp mode, and btnSelect_Click has no MarkUp case, so
        ' picking a row does nothing here.
        btnSelect.Visible = False

        LoadClientList()
        LoadClientType()

        txtCriteria.SelectAll()
        txtCriteria.Focus()
        dgClient.TableStyles(0).GridColumnStyles.Add(DataGridBoolColumn1)
        ' Makes the newly loaded view editable so the bool column can be ticked. A later search
        ' assigns a new view that this line does not touch.
        theView.AllowEdit = True

        Me.Show()
    End Sub
    '
    Friend Sub ShowAllClientsMarkUpDialog()
        _CurrentMode = Mode.MarkUp

        txtCriteria.Text = ""
        btnAdd.Visible = False
        btnClientWizard.Visible = False
        btnVirtualWizard.Visible = False
        btnSelect.Visible = False

        LoadClientList()
        LoadClientType()

        txtCriteria.SelectAll()
        txtCriteria.Focus()
        dgClient.TableStyles(0).GridColumnStyles.Add(DataGridBoolColumn1)
        theView.AllowEdit = True

        Me.ShowDialog()
    End Sub

#End Region

    ''' <summary>
    ''' Index 0 is the "Show All" entry, so combo index n maps to client type n-1.
    ''' </summary>
    Private Sub LoadClientType()
        cboType.Items.Clear()
        cboType.Items.Add(" - Show All - ")
        Dim i As Integer
        For i = 0 To theSystem.ClientTypeCount - 1
            cboType.Items.Add(theSystem.GetClientType(i).Description)
        Next
        ' Items.Clear leaves SelectedIndex at -1, so setting 0 raises SelectedIndexChanged and
        ' runs another search.
        cboType.SelectedIndex = 0
    End Sub

    Private Sub cboType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        ApplySearchCriteria()
    End Sub

#Region "load summary Client list"

    Private Sub LoadClientList()
        ' These sets can raise cboSort_SelectedIndexChanged; on the first load theView is still
        ' Nothing, so that handler does nothing.
        cboSort.SelectedIndex = 0
        cboSearch.SelectedIndex = 0
        ApplySearchCriteria()
    End Sub

#End Region '"load summary Client list"

#Region "Filter,Sort, Select Client, Close Form, Add New Client"
    Private Sub dgClient_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClient.CurrentCellChanged
        ' Selects the whole row of the current cell, so the highlight matches the row that
        ' btnSelect_Click and btnDelete_Click act on.
        If dgClient.CurrentRowIndex > -1 Then dgClient.Select(dgClient.CurrentRowIndex)
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then ApplySearchCriteria()
    End Sub

    Private Sub cboSort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSort.SelectedIndexChanged
        If Not theView Is Nothing Then
            ' Any index other than 0 or 1 leaves the existing sort on the view.
            Select Case Me.cboSort.SelectedIndex
                Case 0 : theView.Sort = "ClientCode"
                Case 1 : theView.Sort = "CompanyName"
            End Select
            UpdateStatusbar()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.ApplySearchCriteria()
    End Sub

    Private Sub ApplySearchCriteria()
        Dim Criteria As String = String.Empty
        ' Single quotes are doubled so the keyword stays inside the quoted literal of the filter
        ' expression.
        Dim Keyword As String = EscapeLikeValue(txtCriteria.Text.Trim.Replace("'", "''"))
        Select Case Me.cboSearch.SelectedIndex
            ' Every option is a prefix match, because the wildcard comes only after the keyword.
            Case 0 : Criteria = "ClientCode Like '" + Keyword + "%'"
            Case 1 : Criteria = "CompanyName Like '" + Keyword + "%'"
            Case 2 : Criteria = "AltCompanyName Like '" + Keyword + "%'"
        End Select

        ' For example, with type index 3 the type at position 2 is used, giving "ClientCode Like
        ' 'K%' AND ClientType=" followed by that type's ID, where K is the escaped keyword.
        If cboType.SelectedIndex > 0 Then
            Dim selectedType As OTIISSystemLib.ClientType = theSystem.GetClientType(cboType.SelectedIndex - 1)
            Criteria = Criteria & " AND ClientType=" & CType(selectedType.ID, String)
            '-------
        End If

        If Me._CurrentMode = Mode.TravellingDialog Then
            theView = Globals.CurrentSite.GetAllTravellingClients(Criteria)
        Else
            theView = Globals.CurrentSite.GetAllClientList(Criteria)
        End If
        ' The new view has no sort yet, so the sort handler is called directly to reapply the
        ' current sort choice.
        cboSort_SelectedIndexChanged(cboSort, System.EventArgs.Empty)
        dgClient.DataSource = theView

        UpdateStatusbar()
    End Sub
    '--- End Sub 'ApplySearchCriteria

    Private Sub txtCriteria_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCriteria.GotFocus
        ' While typing, Enter runs the search; once the box loses focus, Enter runs select
        ' instead.
        AcceptButton = btnSearch
    End Sub

    Private Sub txtCriteria_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtCriteria.Validating
        AcceptButton = btnSelect
    End Sub

    Private Sub UpdateStatusbar()
        If Not theView Is Nothing Then
            Dim lRecords As Integer = theView.Count
            Select Case lRecords
                Case 0 : StatusBarPanel1.Text = "No record found"
                Case 1 : StatusBarPanel1.Text = "1 client has been found"
                ' Count cannot be negative, so these three cases cover every value.
                Case Is >= 2 : StatusBarPanel1.Text = theView.Count & " clients have been found"

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking the grid runs the same action as the select button. Each case rebuilds a
    ''' Client from the typed tblClientRow behind the current view row.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgClient.DoubleClick
        If dgClient.CurrentRowIndex > -1 Then
            Select Case _CurrentMode
                Case Mode.Client
                    Dim frm As New frmClient
                    frm.MdiParent = Me.MdiParent
                    Dim clt As New OTIISSystemLib.Client(CType(theView.Item(dgClient.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblClientRow))
                    frm.ShowEdit(clt)

                Case Mode.Address
                    Dim frm As New frmAddress
                    frm.MdiParent = Me.MdiParent
                    frm.ShowAddress(New OTIISSystemLib.Client(CType(theView.Item(dgClient.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblClientRow)))

                Case Mode.Dialog
                    _Client = New OTIISSystemLib.Client(CType(theView.Item(dgClient.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblClientRow))
                    ' On a modal form, setting DialogResult closes it, so Dialog mode needs no
                    ' explicit Close.
                    Me.DialogResult = Windows.Forms.DialogResult.OK

                Case Mode.TravellingDialog
                    _Client = New OTIISSystemLib.Client(CType(theView.Item(dgClient.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblClientRow))
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()

            End Select
        End If

    End Sub
    '--

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        ' Only Dialog mode reports Cancel; every other mode disposes the form.
        If _CurrentMode = Mode.Dialog Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            Me.Dispose()
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The button is already hidden in dialog modes; this check also blocks it in Dialog mode.
        If _CurrentMode <> Mode.Dialog Then
            Dim frm As New frmClient
            frm.MdiParent = Me.MdiParent
            frm.ShowAdd()
        End If

    End Sub
#End Region

#Region "Client Wizard Event "
    Private Sub btnClientWizard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClientWizard.Click
        If _CurrentMode <> Mode.Dialog Then
            ' The new wizard opens as an MDI child. The old wizard is shown by ShowForm and
            ' disposed as soon as that call returns.
            If Globals.UseNewClientWizard Then
                Dim Wizard As New frmOfficeClientSetupWizard
                Wizard.MdiParent = MdiParent
                Wizard.ShowWizard()
            Else
                Dim Wizard As New frmClientSetUpWizard
                Wizard.ShowForm()
                Wizard.Dispose()
            End If
        End If
    End Sub

    Private Sub btnVirtualWizard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVirtualWizard.Click
        If _CurrentMode <> Mode.Dialog Then
            Dim Wizard As New frmClientSetUpWizard
            Wizard.ShowForm()
            Wizard.Dispose()
        End If

    End Sub

#End Region '"Client Wizard Event "

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgClient.CurrentRowIndex > -1 Then
            _Client = New OTIISSystemLib.Client(CType(theView.Item(dgClient.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblClientRow))

            ' Clients with any invoices cannot be deleted. For the rest, deletion needs a Yes, and
            ' No is the default button.
            If _Client.InvoiceCount > 0 Then
                OTIISMessageBox.Show("This client has past invoice data and cannot be deleted", _
                                               "Cannot Delete Client", MessageBoxButtons.OK, _
                                               MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Else
                If OTIISMessageBox.Show("Are you sure to delete this client and all associated data?", _
                                               "Delete Client", MessageBoxButtons.YesNo, _
                                               MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    _Client.Delete()
                End If

            End If

        End If

    End Sub
#End Region '"Function"

End Class
