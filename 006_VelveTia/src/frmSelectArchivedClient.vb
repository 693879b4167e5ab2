' Shows the current site's archived clients in a grid bound to an ArchiveClientView, narrowed by a
' text criterion, a client type and an archived/all status, and lets the user flip each client's
' Terminated flag. ShowAllClients is the entry point: it fills the combos, then binds the view
' that the other handlers read. Every change to the view raises ListChanged, which runs
' ValidateViewEntry. That method rejects a row newly marked terminated if ValidateClient finds
' something still open, and it blocks some unarchives; either way it writes the old value back
' into both the row and the Client object. Apply, Undo and closing the form hand the pending edits
' to the view's UpdateChanges or UndoChanges.
Imports OTIISSystemLib
Public Class frmSelectArchivedClient

#Region " Component Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

#Region " Private Class Attributes "
    ''' <summary>
    ''' Declared WithEvents so theView_ListChanged can react to every edit made through the grid.
    ''' </summary>
    Private WithEvents theView As ArchiveClientView
    ''' <summary>
    ''' Client currently being checked; it is set before ValidateClient runs, and the messages there
    ''' take the client code from this field.
    ''' </summary>
    Private _Client As Client
    ''' <summary>
    ''' Set by the Close button so the Closing handler does not ask about unapplied changes a second
    ''' time.
    ''' </summary>
    Private _ClosePrompted As Boolean = False
#End Region
#Region " Public Method "
    ' -----------------------------------------------------------------------------
    '   Name        : Sub ShowAllClients()
    '   Description : Show the archived client list.
    '   Parameter(s): Nil
    '   Return      : Nil
    ' -----------------------------------------------------------------------------
    Friend Sub ShowAllClients()
        ' Cleared first so the filter applied while loading is not narrowed by leftover text.
        txtCriteria.Text = ""
        ' Must run before LoadClientList: on the first call theView is still Nothing, so cboType's
        ' SelectedIndexChanged handler skips filtering until the view is bound.
        LoadClientType()
        LoadClientList()
        txtCriteria.Focus()
        MyBase.Show()
    End Sub
#End Region
#Region " Private Method "
    ''' <summary>
    ''' Order matters here: LoadStatus fires cboStatus_SelectedIndexChanged, and ApplySearchCriteria
    ''' ignores it while theView is Nothing, so the filter is only applied for real once the view is
    ''' bound.
    ''' </summary>
    Private Sub LoadClientList()
        cboSearch.SelectedIndex = 0
        LoadStatus()
        theView = CurrentSite.GetArchivedClientList
        dgClient.DataSource = theView
        ApplySearchCriteria()

        UpdateStatusbar()
    End Sub

    Private Sub dgClient_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgClient.CurrentCellChanged
        ' Selects the whole current row rather than one cell; -1 means the grid has no current
        ' row.
        If dgClient.CurrentRowIndex > -1 Then
            dgClient.Select(dgClient.CurrentRowIndex)
        End If
        ' Apply is only worth pressing while the view holds unsaved edits.
        btnApply.Enabled = theView.HasChanges
    End Sub
#Region "Load Client Type"
    ''' <summary>
    ''' Item 0 is a "View All" entry, so combo index k corresponds to client type k-1 in theSystem's
    ''' list.
    ''' </summary>
    Private Sub LoadClientType()
        With cboType
            Dim i As Integer
            .Items.Clear()
            .Items.Add("- View All -")
            For i = 0 To theSystem.ClientTypeCount - 1
                .Items.Add(theSystem.GetClientType(i).Description)
            Next i
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Index 0 shows archived clients only; index 1, the default, shows every client.
    ''' </summary>
    Private Sub LoadStatus()
        With cboStatus
            .Items.Clear()
            .Items.Add("- Archived -")
            .Items.Add("- Show All -")
            .SelectedIndex = 1
        End With
    End Sub
#End Region

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        If cboStatus.SelectedIndex > -1 Then
            ApplySearchCriteria()
        End If
    End Sub

    Private Sub cboType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        ' Guards against the event fired by LoadClientType's SelectedIndex assignment before any
        ' view exists.
        If Not theView Is Nothing Then
            If cboType.SelectedIndex > -1 Then
                ApplySearchCriteria()
            End If
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ApplySearchCriteria()
    End Sub

    ''' <summary>
    ''' Pushes the text, type and status filters into the view and refreshes it, keeping the grid's
    ''' sort order.
    ''' </summary>
    Private Sub ApplySearchCriteria()
        If Not theView Is Nothing Then
            ' The sort is saved before refiltering and written back afterwards, so the user's
            ' column sort is reapplied to the new result.
            Dim strSort As String = theView.Sort
            theView.Criteria = txtCriteria.Text.Trim
            ' Example: combo index 3 selects theSystem.GetClientType(2); index 0 ("View All")
            ' clears the type filter.
            If cboType.SelectedIndex > 0 Then
                theView.ClientType = theSystem.GetClientType(cboType.SelectedIndex - 1)
            Else
                theView.ClientType = Nothing
            End If

            ' Index 0 is "- Archived -", so only that choice limits the list to terminated
            ' clients.
            theView.ShowOnlyTerminated = (cboStatus.SelectedIndex = 0)
            theView.RefreshFilter()

            theView.Sort = strSort
            UpdateStatusbar()
        End If
    End Sub

    ''' <summary>
    ''' Wording follows the view's row count: 0 gives "No record found", 1 the singular text, and 5
    ''' gives "5 clients have been found".
    ''' </summary>
    Private Sub UpdateStatusbar()
        If Not theView Is Nothing Then
            Select Case theView.Count
                Case Is = 0
                    StatusBarPanel1.Text = "No record found"
                Case Is = 1
                    StatusBarPanel1.Text = "1 client has been found"
                Case Is >= 2
                    StatusBarPanel1.Text = theView.Count & " clients have been found"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Returns True only if the client passes every check below; the checks run in order, and the
    ''' first that fails shows its own message and returns False, so the user sees at most one
    ''' reason per call.
    ''' </summary>
    Private Function ValidateClient(ByVal Client As Client) As Boolean

        ' A client away at another site cannot be archived; the message names that site.
        If (Client.OnTravel) Then
            OTIISMessageBox.Show(_Client.ClientCode & " is currently on travel to " + Client.TravellingSite.SiteName + Chr(13) & Chr(10) + " and cannot be archieved", "Client On Travel", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        End If

        ' Money carried into the period: the last-month grand total, then outstanding and general
        ' balance; any non-zero figure blocks archiving.
        If Client.GrandTotalAsOfLastMonth <> 0 Then
            OTIISMessageBox.Show(_Client.ClientCode + " has balance brought forwarded to the current period", "Balance not 0", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        End If
        If Client.CurrentTotalOutStandingBalance <> 0 Then
            OTIISMessageBox.Show(_Client.ClientCode + " currently has outstanding balance", "Balance not 0", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf Client.HasBalance Then
            OTIISMessageBox.Show(_Client.ClientCode + " currently has balance", "Balance Not 0", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        End If
        If Client.CurrentTotalOutStandingBalance <> 0 Then
            OTIISMessageBox.Show(_Client.ClientCode + " currently has outstanding balance", "Balance not 0", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        End If
        ' Deposits are then checked in turn: held or billed, held as of last month, and billed but
        ' unpaid; any positive amount blocks.
        If Client.SecurityDepositHeldPlusBilled > 0 Then
            OTIISMessageBox.Show(_Client.ClientCode + " currently has security deposit held", "Security Deposit Held", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf Client.SecurityDepositAsOfLastMonth > 0 Then
            OTIISMessageBox.Show(_Client.ClientCode + " has security deposit held as of last month", "Security Deposit Held", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf Client.CurrentUnpaidDeposit > 0 Then
            OTIISMessageBox.Show(_Client.ClientCode + " currently has outstanding for security deposit billed", "Outstanding not 0", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.ActiveExtensionCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has active extension" + Chr(13) + Chr(10) + "Please release them before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.ActiveSuiteCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has active suite" + Chr(13) + Chr(10) + "Please release them before archive data", "Active Suite exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.ActiveVLANCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has active VLAN" + Chr(13) + Chr(10) + "Please release them before archive data", "Active VLAN exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.TaskRecordCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has T&S entries in the current period" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active task record exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.TransactionCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has transaction entries in the current period" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active transactions exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.ReceiptCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has Receipt entries in the current period" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active receipts exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.CreditNoteCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has Credit Notes entries in the current period" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active CreditNote exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.JournalCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has Journal entries in the current period" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.CallBillingTransactionCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has call billing entries in the current period" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.ExternalTransactionCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has call billing entries in the current period" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False

        ElseIf (Client.HasOngoingExtensionAllocation) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has at least one or more active extension allocation" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.HasOngoingSuiteAllocation) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has at least one or more active suite allocation" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf (Client.HasOngoingHottdeskAllocation) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has at least one or more active hottdesk allocation" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False

        ElseIf (Client.HasOnGoingRecurringAllocation) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has at least one or more active recurring allocation" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Recurring allocation exists for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False

        ElseIf (Client.HasOngoingSmartOfficeAllocation) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has at least one or more active VLAN allocation" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active VLAN exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False

        ElseIf (Client.HasOngoingVirtualMembership) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has at least one or more active Virtual Office allocation" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False

        ElseIf (Client.ActiveCredentialCount > 0) Then
            OTIISMessageBox.Show(_Client.ClientCode + " has at least one or more active Obretro Online user account" + Chr(13) + Chr(10) + "Please delete entries before archive data", "Active Extension exits for this client", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' Reruns the same row checks that ListChanged triggers, without changing any data itself.
        ValidateViewEntry()
    End Sub


    ''' <summary>
    ''' Walks every row and looks only at rows whose RowState is Modified. It stops at the first row
    ''' it rejects and reverts that row, so each pass shows at most one message.
    ''' </summary>
    Private Sub ValidateViewEntry()

        ' With no pending changes there is nothing to check.
        If theView.HasChanges Then

            Dim intId As Integer
            Dim i As Integer

            intId = -1
            For i = 0 To theView.Count - 1
                Dim drv As DataRowView = theView.Item(i)

                ' Restoring a value does not put a DataRow back to Unchanged, so a reverted row is
                ' still visited on later passes; by then its flags agree and no branch acts on it.
                If drv.Row.RowState = DataRowState.Modified Then
                    _Client = theView.GetClient(i)
                    intId = dgClient.CurrentRowIndex
                    ' The row was set to terminated: validate the client, and if that fails, clear
                    ' the flag on both the Client object and the row so the two stay consistent.
                    If CBool(drv("Terminated")) Then
                        If Not ValidateClient(_Client) Then
                            If intId > -1 Then
                                dgClient.CurrentRowIndex = intId
                            End If
                            _Client.Terminated = False
                            drv("Terminated") = False
                            Exit Sub
                        End If
                    Else
                        ' The row was cleared to not terminated. The test reads the Client
                        ' object's flag, not the row's, and refuses the unarchive when the client
                        ' was last modified before a fixed cutoff date.
                        If (_Client.Terminated = True And (_Client.DateLastModified < New Date(2011, 12, 15))) Then
                            OTIISMessageBox.Show(_Client.ClientCode & " terminated before CRM was released, therefore you can't unarchive this client.", "Apply Changes", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
                            If intId > -1 Then
                                dgClient.CurrentRowIndex = intId
                            End If

                            ' Puts the terminated flag back on both the object and the row,
                            ' undoing the user's edit.
                            _Client.Terminated = True
                            drv("Terminated") = True

                            Exit Sub
                        End If
                    End If
                End If
            Next
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Asks before closing; the default button is No, so pressing Enter closes without calling
        ' UpdateChanges.
        If theView.HasChanges Then
            If OTIISMessageBox.Show("Some data has been changed yet not applied, do you wish to apply changes before you close the form?", "Apply Changes", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                theView.UpdateChanges()
            End If
        End If
        ' Must be set before Close, because Close raises the Closing event and that handler would
        ' otherwise prompt again.
        _ClosePrompted = True
        Close()
        MyBase.Dispose()
    End Sub


    ''' <summary>
    ''' Covers closes that do not go through the Close button; answering No, or having no changes,
    ''' lets the form close without calling UpdateChanges.
    ''' </summary>
    Private Sub frmSelectArchivedClient_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Not _ClosePrompted AndAlso theView.HasChanges Then
            If OTIISMessageBox.Show("Some data has been changed yet not applied, do you wish to apply changes before you close the form?", "Apply Changes", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                theView.UpdateChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True when there are no changes or when every modified row now marked terminated
    ''' passes ValidateClient. It returns False at the first client that fails, after ValidateClient
    ''' has shown its message.
    ''' </summary>
    Private Function ValidateArchivingClients() As Boolean

        If theView.HasChanges = False Then
            Return True
        Else
            Dim intId As Integer = -1
            For i As Integer = 0 To theView.Count - 1
                Dim drv As DataRowView = theView.Item(i)

                ' Rows being unarchived are not checked here; only modified rows now set to
                ' terminated are.
                If CBool(drv("Terminated")) And (drv.Row.RowState = DataRowState.Modified) Then
                    _Client = theView.GetClient(i)
                    If Not ValidateClient(_Client) Then
                        intId = dgClient.CurrentRowIndex
                        If intId > -1 Then
                            dgClient.CurrentRowIndex = intId
                        End If
                        Return False
                    End If
                End If
            Next
            Return True
        End If
    End Function

    ''' <summary>
    ''' Saves whatever pending edits the view holds; the rows were already checked as they were
    ''' edited.
    ''' </summary>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        theView.UpdateChanges()

    End Sub

    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        ' Discards all unsaved edits held by the view.
        theView.UndoChanges()
    End Sub

    ''' <summary>
    ''' Each list change revalidates all modified rows and refreshes the Apply button. It shows a
    ''' wait cursor on this form and on its MDI parent, so the form is expected to be shown as an
    ''' MDI child.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        Try
            Cursor = Cursors.WaitCursor
            MdiParent.Cursor = Cursors.WaitCursor
            ValidateViewEntry()
            btnApply.Enabled = theView.HasChanges
        Finally
            Cursor = Cursors.Default
            MdiParent.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
