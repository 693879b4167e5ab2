' Lets a user bill security deposits to clients and review, edit or delete existing deposit bills
' listed in a grid. ShowAdd opens the form: it limits the transaction date to the open account
' period, binds the grid to every deposit bill of the site, and leaves the entry row in Add mode.
' The entry row resolves typed client and item codes into cached objects as the boxes are
' validated, and ValidateEntry resolves them again just before BillDeposit adds a bill to the
' client. Choosing a grid row through Edit or a double-click switches CurrentMode to Edit. Moving
' to another cell or leaving the amount box in Edit mode offers to copy the entry values back into
' the selected bill.
Imports OTIISSystemLib
Imports OTIISDBLib
Public Class frmSelectDepositBilled
    ''' <summary>
    ''' Only Add and Edit are assigned anywhere in this form; they decide whether Enter and the Bill
    ''' button create a bill and whether leaving a row asks to save changes.
    ''' </summary>
    Friend Enum Mode
        Add = 0
        Edit = 1
        Refund = 2
    End Enum
#Region "Member Variables"
    ''' <summary>
    ''' Open period read in ShowAdd, used only to bound the date picker.
    ''' </summary>
    Dim _Period As AccountPeriod
    ''' <summary>
    ''' Client resolved from the client box or from the selected grid row; BillDeposit adds the new
    ''' bill to this object.
    ''' </summary>
    Dim _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' Item resolved from the item box; it is reset to Nothing whenever validation rejects the
    ''' typed code.
    ''' </summary>
    Dim _Item As AvailableItem
    ''' <summary>
    ''' Activity group found by the item search or activity search; the item search list is narrowed
    ''' to it.
    ''' </summary>
    Dim _ActivityGroup As ActivityGroup
    ''' <summary>
    ''' View of all deposit bills bound to the grid; grid row indexes are used directly as positions
    ''' in this view.
    ''' </summary>
    Dim theBilledView As DataView
    ''' <summary>
    ''' Bill wrapping the selected grid row; UpdateDepositBilled writes the entry values into it.
    ''' </summary>
    Dim _DepositBilled As DepositBilled
    ''' <summary>
    ''' Starts as Add (the enum default) and is switched between Add and Edit by ReSetEntryRow and
    ''' LoadDepositBilled.
    ''' </summary>
    Dim CurrentMode As Mode
#End Region

    ''' <summary>
    ''' Entry point that prepares and shows the form in Add mode, with a single transaction tab and
    ''' empty entry fields.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        TabControl1.TabPages.Clear()
        TabControl1.TabPages.Add(tbpTrans)

        txtHeld.Text = 0
        txtBalance.Text = 0

        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        txtActivity.Text = String.Empty
        txtItem.Text = String.Empty
        txtNotes.Text = String.Empty
        txtBillingAmount.Text = 0

        _Period = CurrentSite.GetOpenPeriod
        StatusBarPanel1.Text = "Bill New Security Deposit"
        StatusBarPanel2.Text = "MODE: " & CurrentMode.ToString

        ' Within a week after the period end, dates back to the period's transaction start are
        ' allowed. Later than that, the picker jumps to the server time and the earliest date is
        ' the period end plus 7 days. For example, with a period ending 31 March: at 3 April the
        ' minimum is TransStartDate, and at 10 April the value becomes 10 April with minimum 7
        ' April.
        If _Period.EndDate.AddDays(7) > OTIISServerTime() Then
            DTPTrans.MinDate = _Period.TransStartDate
        Else
            ' Value is set before MinDate so that the current value already lies above the new
            ' minimum, which is at most the server time.
            DTPTrans.Value = OTIISServerTime()
            DTPTrans.MinDate = _Period.EndDate.AddDays(7)
        End If
        ' The latest date is two months past the period end, e.g. 31 May for a period ending 31
        ' March.
        DTPTrans.MaxDate = _Period.EndDate.AddMonths(2)
        theBilledView = CurrentSite.GetAllDepositBilled
        dgDepositBilled.DataSource = theBilledView
        ' Runs after binding so that the site culture is applied to the column styles that are
        ' present at this point.
        FormatDataGrid()
        SetLockTextBox()
        ' Only administrators see the Delete button.
        btnDelete.Visible = CurrentUser.IsAdmin
        Me.Show()
        txtClient.Focus()

    End Sub

    ''' <summary>
    ''' Returns the entry row to Add mode and drops the cached client, item and activity group.
    ''' Calling ReloadBalanceAndBill with no client then shows zero for the held deposit and the
    ''' balance.
    ''' </summary>
    Private Sub ReSetEntryRow()
        CurrentMode = Mode.Add
        StatusBarPanel1.Text = "Bill New Security Deposit"
        StatusBarPanel2.Text = "MODE: " & CurrentMode.ToString

        txtItem.Text = String.Empty
        txtActivity.Text = String.Empty
        txtBillingAmount.Text = 0
        ' Turns the amount box back on, because LoadDepositBilled leaves it disabled.
        txtBillingAmount.Enabled = True
        txtNotes.Text = String.Empty
        txtClient.Text = String.Empty
        txtClient.ReadOnly = False
        _Client = Nothing
        _Item = Nothing
        _ActivityGroup = Nothing

        ReloadBalanceAndBill()
        txtClient.Focus()
    End Sub

#Region "Custom Handle FormatDataGrid"
    ' This function is used to format all column show properly Some TextBoxColumn
    Private Sub FormatDataGrid()
        Dim aColumnStyles As Object
        Dim aTableStyle As DataGridTableStyle
        ' Sets the site culture as FormatInfo on each text column so that amounts and dates in the
        ' grid are formatted the site's way; other column style types are skipped.
        For Each aTableStyle In dgDepositBilled.TableStyles
            For Each aColumnStyles In aTableStyle.GridColumnStyles
                If TypeOf aColumnStyles Is System.Windows.Forms.DataGridTextBoxColumn Then
                    CType(aColumnStyles, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

#End Region

#Region "Custom Handle Event"
    Private Sub dgDepositBilled_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDepositBilled.CurrentCellChanged
#Region "CheckModeForUpdate"
        ' Leaving a row while it is being edited asks whether to keep the changes, then returns
        ' the entry row to Add mode.
        If CurrentMode = Mode.Edit Then
            If OTIISMessageBox.Show("Do you want to update the deposit billed record?", "Update Deposit Billed", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                UpdateDepositBilled()
            End If
            ReSetEntryRow()
            CurrentMode = Mode.Add
        End If
#End Region
        ' Runs after the reset so that the client of the newly selected row refills the boxes that
        ' the reset cleared.
        LoadClientFromBilledView()
        If TypeOf sender Is DataGrid Then
            Dim dgrid As DataGrid = CType(sender, DataGrid)
            If dgrid.CurrentRowIndex > -1 Then
                ' Selects the whole row, not only the clicked cell.
                dgrid.Select(dgrid.CurrentRowIndex)
            End If
        End If
    End Sub

    Private Sub LoadClientFromBilledView()
        ' Does nothing when no row is current, which is the case for an empty grid where the index
        ' is -1.
        If dgDepositBilled.CurrentRowIndex > -1 Then
            ' The grid row index is used as the position in theBilledView, so the cached bill and
            ' client follow the highlighted row.
            Me._DepositBilled = New OTIISSystemLib.DepositBilled(CType(Me.theBilledView(dgDepositBilled.CurrentRowIndex).Row, OTIISDataSet.tblDepositBilledRow))
            _Client = _DepositBilled.Client
            If Not _Client Is Nothing Then
                Me.txtClient.Text = Me._Client.ClientCode
                txtClientName.Text = _Client.CompanyName
                txtBalance.Text = _Client.CurrentTotalOutStandingBalance
                txtHeld.Text = _Client.CurrentSecurityDepositHeld
            Else
                txtClient.Text = ""
                txtClientName.Text = ""
                txtBalance.Text = 0
                txtHeld.Text = 0
            End If
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        LoadClientFromBilledView()
        StatusBarPanel2.Text = "MODE: " & CurrentMode.ToString.ToUpper

        If Not Me.theBilledView Is Nothing Then
            ' Overwrites the mode text written just above, so the panel ends up showing the number
            ' of rows in the view, or stays empty before a view is loaded.
            StatusBarPanel2.Text = "No of Deposit Transaction:" & theBilledView.Count
        Else
            StatusBarPanel2.Text = ""
        End If


    End Sub

    Private Sub SetLockTextBox()
        ' An empty context menu replaces the standard right-click menu of the text box, so the
        ' mouse menu offers no Paste to get around the key filtering on the amount.
        Me.txtBillingAmount.ContextMenu = New ContextMenu
    End Sub

    Private Sub frmSecurityDeposit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F2 Then
            ReSetEntryRow()
        End If
    End Sub

#End Region

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim aForm As frmSelectClient
        aForm = New frmSelectClient
        ' The client picker opens pre-filtered with whatever is already typed in the client box.
        aForm.ShowAllClientsDialog(txtClient.Text.Trim)
        If aForm.DialogResult = DialogResult.OK Then
            _Client = aForm.Client
            txtClient.Text = _Client.ClientCode
            txtClientName.Text = _Client.CompanyName
            ReloadBalanceAndBill()

        End If
        ' The picker is disposed whether or not a client was chosen; its Client value is read
        ' before this happens.
        aForm.Dispose()
        txtClient.SelectAll()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then btnSearchClient_Click(sender, e)
    End Sub

    Private Sub txtNotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNotes.KeyDown
        Dim aDescFrm As frmDescription
        ' Alt+Z opens a larger editor that starts with the current notes; the notes change only if
        ' it closes with OK.
        If e.Alt And e.KeyCode = Keys.Z Then
            aDescFrm = New frmDescription
            aDescFrm.ShowDescription(txtNotes.Text)
            If aDescFrm.DialogResult = DialogResult.OK Then
                txtNotes.Text = aDescFrm.Desc
                txtNotes.SelectAll()
            End If
            aDescFrm.Dispose()
        End If
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim aForm As frmSearchItem
        aForm = New frmSearchItem
        Dim SearchItemStr As String = ""
        Dim SearchActivityStr As String = ""
        ' A code that already matches an available item leaves the filter empty, so the picker
        ' lists every recurring item. A partial code such as "DEP" that matches nothing becomes
        ' the filter instead.
        Dim anItem As AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
        If anItem Is Nothing Then
            SearchItemStr = txtItem.Text.Trim
        End If

        SearchActivityStr = txtActivity.Text.Trim
        If txtActivity.Text.Trim.Length > 0 Then
            ' This lookup also overwrites the cached activity group with the result, which is
            ' Nothing when the code is unknown.
            _ActivityGroup = theSystem.GetActivityGroupByCode(SearchActivityStr)
            If Not _ActivityGroup Is Nothing Then
                ' A known activity narrows the picker to that group. An unknown or empty activity
                ' falls back to the unfiltered overload.
                aForm.ShowAllRecurringItems(_ActivityGroup, SearchItemStr)
            Else
                aForm.ShowAllRecurringItems(SearchItemStr)
            End If
        Else
            aForm.ShowAllRecurringItems(SearchItemStr)
        End If
        If aForm.DialogResult = DialogResult.OK Then
            txtItem.Text = aForm.SelectedItem.ItemCode
            txtActivity.Text = aForm.SelectedItem.ActivityCode
        End If
        aForm.Dispose()
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then btnSearchItem_Click(sender, e)
    End Sub

    Private Sub btnActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivity.Click
        ' Cleared first so that cancelling the picker leaves no stale group behind.
        _ActivityGroup = Nothing
        Dim aForm As frmSearchActivity = New frmSearchActivity
        aForm.ShowActivityDiaglog(txtActivity.Text.Trim)
        If aForm.DialogResult = DialogResult.OK Then
            _ActivityGroup = aForm.ActivityGroup
            txtActivity.Text = _ActivityGroup.ActivityCode
        End If
        aForm.Dispose()

    End Sub

    Private Sub txtActivity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtActivity.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnActivity_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then btnActivity_Click(sender, e)
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' An empty client box is accepted and clears the client along with the balance and held
        ' amounts.
        If txtClient.Text.Trim.Length <= 0 Then
            _Client = Nothing
            txtClientName.Text = ""
            ReloadBalanceAndBill()
            e.Cancel = False
        Else
            If Not _Client Is Nothing Then
                ' The comparison ignores case and surrounding spaces. If the cached client already
                ' matches, e.g. code "C001" against the text " c001", the method exits early and
                ' skips the lookup.
                If Not _Client.ClientCode.ToUpper = txtClient.Text.Trim.ToUpper Then
                    _Client = Nothing
                Else
                    Exit Sub
                End If
            End If
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)

            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                ' Cancelling keeps focus in the client box until a known code is entered or the
                ' box is cleared.
                e.Cancel = True
                txtClient.SelectAll()
                txtClient.Focus()
            Else
                txtClientName.Text = _Client.CompanyName
                ReloadBalanceAndBill()
            End If
        End If

    End Sub

    Private Sub txtClient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Leave
        ' Leave runs before Validating, so the lookup sees the code already in upper case.
        txtClient.Text = txtClient.Text.ToUpper
    End Sub

    Private Sub ReloadBalanceAndBill()
        ' With no client both figures show zero; otherwise they come from the client's current
        ' held deposit and outstanding balance.
        If _Client Is Nothing Then
            txtHeld.Text = 0
            txtBalance.Text = 0
        Else
            txtHeld.Text = _Client.CurrentSecurityDepositHeld
            txtBalance.Text = _Client.CurrentTotalOutStandingBalance

        End If
    End Sub

    Private Sub txtItem_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.GotFocus
        If txtItem.Text.Trim.Length > 0 Then txtItem.SelectAll()
    End Sub

    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        ' Clearing the item also clears its activity, since the activity is always taken from the
        ' chosen item.
        If txtItem.Text.Trim.Length = 0 Then txtActivity.Text = ""
    End Sub

    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        ' Reset first so that any rejected entry leaves no item cached.
        _Item = Nothing
        If txtItem.Text.Trim.Length = 0 Then
            e.Cancel = False
            Exit Sub
        End If
        _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If _Item Is Nothing Then
            StatusBarPanel1.Text = "Item not available or not registered in the System"
            txtItem.SelectAll()
            e.Cancel = True
        Else
            ' Only items with the Recurring charge type can carry a security deposit; any other
            ' item is rejected and focus stays in the box.
            If _Item.ChargeType = OTIISChargeType.Recurring Then
                e.Cancel = False
            Else
                StatusBarPanel1.Text = _Item.ItemName & " cannot be selected for Security Deposit (Non Recurring Item)"
                txtItem.SelectAll()
                _Item = Nothing
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' After validation succeeds, the typed text is replaced by the item's own code and its
    ''' activity code is filled in.
    ''' </summary>
    Private Sub txtItem_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.Validated
        If Not _Item Is Nothing Then
            txtItem.Text = _Item.ItemCode
            txtActivity.Text = _Item.ActivityCode
        End If
    End Sub

    Private Sub txtActivity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtActivity.Validating
    End Sub

    Private Sub txtBillingAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBillingAmount.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        ' A Handled value of True means the text box drops the key, so the status bar explains why
        ' nothing appeared.
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub txtBillingAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBillingAmount.KeyDown
        ' Enter in the amount box bills the deposit, but only in Add mode.
        If e.KeyCode = Keys.Enter AndAlso CurrentMode = Mode.Add Then
            BillDeposit()
        End If
    End Sub

    Private Sub txtBillingAmount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBillingAmount.Validated
        If CurrentMode = Mode.Edit Then
            ' In Edit mode, leaving the amount box offers to copy the entry values into the
            ' selected bill.
            If OTIISMessageBox.Show("Do you want to update the deposit bill data?", "Update Deposit Billed", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                UpdateDepositBilled()
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ReSetEntryRow()
    End Sub

    Private Sub btnBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBill.Click
        ' The Bill button does nothing outside Add mode.
        If CurrentMode = Mode.Add Then BillDeposit()
    End Sub

    Private Sub BillDeposit()
        ' ValidateEntry resolves _Client and _Item again from the text boxes, so both are set when
        ' it returns True.
        If ValidateEntry() = True Then
            If CurrentMode = Mode.Add Then
                ' Val reads the amount, and only the date part of the picker is used.
                _Client.AddDepositBilled(_Item, Val(txtBillingAmount.Text.Trim), DTPTrans.Value.Date, txtNotes.Text)
            ElseIf CurrentMode = Mode.Edit Then
                _DepositBilled.Item = _Item
                _DepositBilled.Note = txtNotes.Text
                txtBillingAmount.Enabled = True
            End If
            ' The view is fetched and bound again so that the new bill appears in the grid.
            Me.theBilledView = CurrentSite.GetAllDepositBilled
            dgDepositBilled.DataSource = theBilledView
            ReSetEntryRow()
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click, dgDepositBilled.DoubleClick
        If Me.dgDepositBilled.CurrentRowIndex > -1 Then
            Dim _deposit As New DepositBilled(CType(Me.theBilledView(dgDepositBilled.CurrentRowIndex).Row, OTIISDataSet.tblDepositBilledRow))
            ' A negative amount marks a refund transaction, and those cannot be edited.
            If _deposit.Amt < 0 Then
                OTIISMessageBox.Show("This transaction is made by deposit refund and cannot be modified", _
                                     "Deposit Refund Not Editable", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' Only bills from the period that is currently open can be edited.
            If _deposit.PeriodCode <> CurrentSite.GetOpenPeriod.PeriodCode Then
                OTIISMessageBox.Show("This deposit was entered in the previous period and cannot be edited", _
                                     "Edit Security Deposit Billed", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            LoadDepositBilled()
        End If
    End Sub

    Private Sub UpdateDepositBilled()
        If Not _DepositBilled Is Nothing Then
            ' Val reads the leading number of the text, so "12.5abc" gives 12.5.
            _DepositBilled.Amt = Val(txtBillingAmount.Text)
            ' The item changes only when the typed code resolves; an unknown code keeps the bill's
            ' current item.
            _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
            If Not _Item Is Nothing Then
                _DepositBilled.Item = _Item
            End If
            _DepositBilled.Note = txtNotes.Text
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.dgDepositBilled.CurrentRowIndex > -1 Then
            Dim _deposit As New DepositBilled(CType(Me.theBilledView(dgDepositBilled.CurrentRowIndex).Row, OTIISDataSet.tblDepositBilledRow))
            ' An unpaid bill can be deleted by anyone after a confirmation that defaults to No.
            If Not _deposit.Paid Then
                If OTIISMessageBox.Show("Are you sure to delete the Security Deposit Transaction?", _
                                    "Delete Security Deposit Billed", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                    _deposit.Delete()
                End If
            Else
                ' A paid bill is refused only when its amount is zero or more and the user is not
                ' an administrator. A paid refund (negative amount) or any paid bill chosen by an
                ' administrator is deleted without a confirmation prompt.
                If _deposit.Amt >= 0 AndAlso CurrentUser.IsAdmin = False Then
                    OTIISMessageBox.Show("The security deposit has already been billed and cannot be deleted." & ChrW(13) & ChrW(10) & _
                                        "To remove the deposit from this client please arrange for the deposit to be refunded", _
                                        "Remove Security Deposit Billed", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    _deposit.Delete()
                End If
            End If
        End If
    End Sub

    Private Sub LoadDepositBilled()
        ' Switches to Edit mode and fills the entry row from the grid row at CurrentRowIndex.
        CurrentMode = Mode.Edit
        StatusBarPanel2.Text = "MODE: " & CurrentMode.ToString
        StatusBarPanel1.Text = "Edit Security Deposit"
        Me._DepositBilled = New DepositBilled(CType(Me.theBilledView(dgDepositBilled.CurrentRowIndex).Row, OTIISDataSet.tblDepositBilledRow))
        txtBillingAmount.Enabled = Not _DepositBilled.Paid
        If Not _DepositBilled Is Nothing Then
            Me.txtClient.Text = Me._DepositBilled.Client.ClientCode
            ' The client cannot be changed while a bill is being edited; ReSetEntryRow makes the
            ' box editable again.
            txtClient.ReadOnly = True
            Me.txtBillingAmount.Text = Me._DepositBilled.Amt
            Me.txtItem.Text = Me._DepositBilled.ItemCode
            Me.txtNotes.Text = Me._DepositBilled.Note
            ' The activity box is filled from the item found by code, or cleared when the code no
            ' longer matches an available item.
            _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
            If Not _Item Is Nothing Then
                txtActivity.Text = _Item.ActivityCode
            Else
                txtActivity.Text = ""
            End If
        End If
        ' The amount box is disabled in Edit mode whatever the Paid value was; ReSetEntryRow
        ' enables it again.
        txtBillingAmount.Enabled = False
    End Sub

    ''' <summary>
    ''' Checks client, item and amount in that order. At the first failure it writes a status
    ''' message, moves focus to the faulty box and returns False, so only one problem is reported at
    ''' a time.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please select/enter client"
            txtClient.Focus()
            Return False
        End If
        ' Looked up again from the text even when a client is cached, so the bill goes to the
        ' client whose code is currently typed.
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the system"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If

        If txtItem.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please select/enter Item for this Security Deposit"
            txtItem.Focus()
            Return False
        End If
        _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
        If _Item Is Nothing Then
            StatusBarPanel1.Text = "This item is not available in the current site"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If

        ' "abc" fails this numeric check; "-5" passes it but fails the positive check below, as
        ' does "0".
        If Not IsNumeric(txtBillingAmount.Text.Trim) Then
            StatusBarPanel1.Text = "Invaild amount"
            txtBillingAmount.SelectAll()
            txtBillingAmount.Focus()
            Return False
        End If
        If Val(txtBillingAmount.Text.Trim) <= 0 Then
            StatusBarPanel1.Text = "Invaild amount. Amount must be postive numeric value"
            txtBillingAmount.SelectAll()
            txtBillingAmount.Focus()
            Return False
        End If
        Return True
    End Function

End Class
