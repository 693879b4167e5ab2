' Provides a Windows Forms screen for entering, editing and deleting charge transactions against
' the site's open accounting period. ShowTransaction must run first: it builds the status bar
' panel that later handlers write messages to, fixes the allowed date window from the open period,
' and binds the grid to a DataView that LoadTable reloads whenever the filters or the date change.
' The entry row (client, sub client, item, activity, quantity, charge, billing) is resolved field
' by field in Validating, Validated and Leave handlers, which fill the shared fields _Item,
' _SubClient, _ActivityGroup and, in edit mode, write straight into _Trans. Leaving the billing
' box or pressing Enter in it runs ValidateRowEntry, then adds a new transaction or updates _Trans
' depending on CurrentMode, and ResetTransactionRow returns the row to add mode.
Imports OTIISSystemLib
Imports ValbeRel
Imports OTIISDBLib
Public Class frmTransaction

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Add means a save creates a new transaction from the entry row. Edit means a save writes the
    ''' entry row back into _Trans, which btnEdit_Click loaded from the grid.
    ''' </summary>
    Private Enum Mode
        Add = 0
        Edit = 1
    End Enum
    Private WithEvents tbl As System.Data.DataTable
    ''' <summary>
    ''' The DataView the grid is bound to. LoadTable replaces it each time, and grid row indices are
    ''' used directly as indices into it when building Transaction objects.
    ''' </summary>
    Private theView As System.Data.DataView
    Private _SubClient As OTIISSystemLib.SubClient
    ''' <summary>
    ''' The item resolved from the item box. It is set by txtItem_Validating, ValidateRowEntry and
    ''' btnEdit_Click, and it is Nothing while the box is empty or the code is unknown.
    ''' </summary>
    Private _Item As OTIISSystemLib.AvailableItem
    Private _ActivityGroup As OTIISSystemLib.ActivityGroup
    ''' <summary>
    ''' The open period from ShowTransaction. It is used only to work out the date picker's limits.
    ''' </summary>
    Private _Period As OTIISSystemLib.AccountPeriod
    ''' <summary>
    ''' The transaction being edited, built from a grid row by btnEdit_Click. While in edit mode,
    ''' the client, item and quantity handlers assign to it directly, before any save is confirmed.
    ''' </summary>
    Private _Trans As OTIISSystemLib.Transaction
    Private CurrentMode As Mode
    ''' <summary>
    ''' Set by the billing box's Enter handler after it saves. The next LostFocus of the billing box
    ''' clears the flag and skips saving, so one Enter does not produce a second save.
    ''' </summary>
    Private _IsGenerated As Boolean

#Region " Row Entry Values "

    ''' <summary>
    ''' UnitPrice and BaseCost both read the same charge box. For ordinary items it holds the unit
    ''' price, and for mark-up items it holds the base cost; the two names only show which meaning a
    ''' caller relies on.
    ''' </summary>
    Private ReadOnly Property UnitPrice() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property BaseCost() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property Qty() As Decimal
        Get
            ' Val reads the leading numeric part of the text, so "3abc" gives 3 and "" gives 0.
            ' CInt then rounds to an integer using banker's rounding, so "2.5" gives 2.
            Return CInt(Val(txtQty.Text.Trim))
        End Get
    End Property

    'Calculate the billing amount from the quantity and the unit price or the marked up cost
    Private Sub UpdateBillingAmt()
        ' A quantity of zero or less leaves the billing box untouched. An ordinary item, or no
        ' item at all, bills quantity times unit price, so 3 × 12.50 gives 37.50. A mark-up item
        ' bills quantity times the price the item derives from the base cost.
        If Me.Qty > 0 Then
            If Not _Item Is Nothing Then
                If Not _Item.IsMarkUpItem Then
                    txtBilling.Text = Me.Qty * Me.UnitPrice
                Else
                    txtBilling.Text = Me.Qty * _Item.CurrentPrice(Me.BaseCost)
                End If
            Else
                txtBilling.Text = Me.Qty * Me.UnitPrice
            End If
        End If
    End Sub

    Private ReadOnly Property TransDate() As Date
        Get
            ' Only the date part is kept, so any time of day from the picker is dropped.
            Return dtpTrans.Value.Date
        End Get
    End Property

    Private ReadOnly Property SelectedClient() As OTIISSystemLib.Client
        Get
            ' A client code is looked up only when the trimmed text is exactly 6 characters long;
            ' any other length yields Nothing without a lookup. The lookup is repeated on every
            ' read of this property.
            If txtClient.Text.Trim.Length <> 6 Then
                SelectedClient = Nothing
            Else
                SelectedClient = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
            End If
        End Get
    End Property

#End Region

#Region " MAIN ENTRY -Called by the parent form"

    ''' <summary>
    ''' Entry point called by the parent form; it sets up the screen in add mode and shows it.
    ''' </summary>
    Friend Sub ShowTransaction()
        CurrentMode = Mode.Add

        ' Must run before anything writes to sbpTransaaction, because ResetTransactionRow below
        ' clears that panel and the panel is created here.
        Me.LoadColorPanel()

        _Period = Globals.CurrentSite.GetOpenPeriod
        Call FormatDataGrid()
        StatusBarPanel3.Text = "User: " & Globals.CurrentUser.Username
        txtReferenceNo.Text = String.Empty
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        txtSubClient.Text = String.Empty
        txtActivity.Text = String.Empty
        txtCharge.ReadOnly = True
        ' The latest allowed date is two months past the end of the open period.
        dtpTrans.MaxDate = _Period.EndDate.AddMonths(2)
        ' Builds the date window. If server time is still earlier than 4 days after the period
        ' end, dates back to the period's transaction start are allowed. Otherwise the earliest
        ' date is period end + 4 days and the picker jumps to today, or to the maximum date if
        ' today is past it. For example, 2 days after period end gives the full period; 10 days
        ' after gives a minimum of end + 4 and a value of today.
        If _Period.EndDate.AddDays(4) > OTIISServerTime() Then
            dtpTrans.MinDate = _Period.TransStartDate.Date
        Else
            dtpTrans.MinDate = _Period.EndDate.AddDays(4)
            If dtpTrans.MaxDate > OTIISServerTime() Then
                dtpTrans.Value = OTIISServerTime().Date
            Else
                dtpTrans.Value = dtpTrans.MaxDate
            End If
        End If
        txtDescription.Text = ""
        ' The filter box is checked before its handler is attached below, so this assignment does
        ' not trigger a reload; LoadTable is called once explicitly instead.
        chkDateFilter.Checked = True
        ResetTransactionRow()
        LoadTable()
        ' These handlers are attached only after the first LoadTable, so each later toggle of a
        ' filter box reloads the grid.
        AddHandler chkDateFilter.CheckedChanged, AddressOf Me.chkBoxes_CheckedChanged
        AddHandler chkUserFilter.CheckedChanged, AddressOf Me.chkBoxes_CheckedChanged
        AddHandler chkTravel.CheckedChanged, AddressOf Me.chkBoxes_CheckedChanged

        SetLockTextBox()
        Me.Show()
        txtClient.Focus()
    End Sub

#End Region

#Region " Display Transaction "

    'Reset the fields in the row entry and set the mode to add when exit edit mode
    Private Sub ResetTransactionRow()
        ' Leaving edit mode clears the whole entry row, including the client. In add mode the
        ' client is always kept, and with chkCopy checked the item, activity and description are
        ' kept as well, so the next entry repeats them.
        If CurrentMode = Mode.Edit Then
            txtClient.Text = String.Empty
            txtClientName.Text = String.Empty
            txtItem.Text = String.Empty
            _Item = Nothing
            _ActivityGroup = Nothing
            txtActivity.Text = String.Empty
            txtDescription.Text = String.Empty
        Else
            If Not chkCopy.Checked Then
                _ActivityGroup = Nothing
                txtActivity.Text = String.Empty
                txtItem.Text = String.Empty
                _Item = Nothing
                txtDescription.Text = String.Empty
            End If
        End If

        ' The quantity is set before the charge and billing are cleared. The quantity's
        ' TextChanged recalculation therefore runs first, and billing still ends at 0.
        txtQty.Text = CStr(1)
        txtCharge.Text = CStr(0)
        txtBilling.Text = CStr(0)
        txtSubClient.Text = String.Empty
        txtReferenceNo.Text = String.Empty
        ' Re-evaluates the sub client box against whatever client remains; it is disabled and
        ' cleared when the client has been emptied.
        Call SetUpSubClientField()
        ' The mode is switched only after the branch above has checked which mode is being left.
        CurrentMode = Mode.Add
        txtMode.Text = "NEW"
        txtClient.ReadOnly = False
        ' Runs after the switch to add mode, so a kept mark-up item gets quantity 1 and a kept
        ' ordinary item gets its current price back in the charge box.
        Call UpdateUnitChargeLabel()
        chkDateFilter.Enabled = True
        sbpTransaaction.Text = String.Empty
        txtClient.SelectAll()
        txtClient.Focus()
    End Sub

    'Load the transaction records, filtered by date, user and travel as checked
    Private Sub LoadTable()
        ' The old view is kept so its sort order carries over to the new view. The grid's row
        ' position is restored only while in edit mode.
        Dim aView As System.Data.DataView = theView
        Dim aRowIndex As Integer = dgTransaction.CurrentRowIndex
        If chkDateFilter.Checked Then
            ' With the date filter checked, the picker's date is passed to the query; otherwise
            ' only the user and travel filters apply.
            theView = Globals.CurrentSite.GetAllCurrentTransactions(dtpTrans.Value, chkUserFilter.Checked, chkTravel.Checked)
        Else
            theView = Globals.CurrentSite.GetAllCurrentTransactions(chkUserFilter.Checked, chkTravel.Checked)
        End If
        If Not aView Is Nothing Then
            theView.Sort = aView.Sort
        End If
        dgTransaction.DataSource = theView
        If aRowIndex > -1 AndAlso Me.CurrentMode = Mode.Edit Then
            dgTransaction.CurrentRowIndex = aRowIndex
        End If

        dgTransaction.DataSource = theView

        sbpTransaaction.Text = String.Empty
        ' The total is recomputed from the new view each time the grid is reloaded.
        Call DisplayTotal()
    End Sub

    'Display the total billing amount of the current transaction records 
    Private Sub DisplayTotal()
        Dim aRowView As System.Data.DataRowView
        Dim total As Decimal
        ' Sums BillingAmount over the rows the view currently exposes; an empty view shows 0. The
        ' result is formatted by the site and followed by the site country's currency code.
        For Each aRowView In theView
            total += aRowView.Row("BillingAmount")
        Next
        StatusBarPanel2.Text = Globals.CurrentSite.FormatDecimalValue(total) & " : " & Globals.CurrentSite.Country.Currency.CurrencyCode
    End Sub

    'Call LoadTable when chkBoxes state changed
    Private Sub chkBoxes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call LoadTable()
    End Sub

    'Format the numeric value in the data grid according the Current site Display format
    Private Sub FormatDataGrid()
        Dim aTableStyle As DataGridTableStyle
        ' Applies the site's culture to every column style of every table style. The loop variable
        ' is typed as a text box column, so every column style must be of that type.
        For Each aTableStyle In dgTransaction.TableStyles
            Dim aColumn As DataGridTextBoxColumn
            For Each aColumn In aTableStyle.GridColumnStyles
                aColumn.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

    'Ask to update the transaction being edited when the user moves to another row
    Private Sub dgTransaction_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTransaction.CurrentCellChanged
        ' Moving to another row while editing asks whether to save. Answering No leaves edit mode
        ' and the entry row as they were; answering Yes saves the changes and resets the row to
        ' add mode.
        If dgTransaction.CurrentRowIndex > -1 Then
            dgTransaction.Select(dgTransaction.CurrentRowIndex)
            If CurrentMode = Mode.Edit Then
                If OTIISMessageBox.Show("Update Transaction?", "Update Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.Yes Then
                    Exit Sub
                Else
                    Call UpdateTransaction()
                End If
                Call ResetTransactionRow()
            End If
        End If
    End Sub

    'Edit the description of the selected transaction when F6 is pressed
    Private Sub dgTransaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTransaction.KeyDown
        ' F6 on a grid row opens the description dialog for a Transaction built from that row. The
        ' new text is assigned to that object only when the dialog returns OK.
        If dgTransaction.CurrentRowIndex > -1 AndAlso e.KeyCode = Keys.F6 Then
            Dim aTrans As New Transaction(theView.Item(dgTransaction.CurrentRowIndex).Row())
            Dim aDescForm As New frmDescription
            aDescForm.ShowDescription(aTrans.Description)
            If aDescForm.DialogResult = DialogResult.OK Then
                aTrans.Description = aDescForm.Desc
            End If
            aDescForm.Dispose()
        End If
    End Sub

#End Region

#Region " Row Entry - add, edit and delete "

    'Give the charge and quantity boxes an empty context menu so that nothing can be pasted through the right-click menu
    Private Sub SetLockTextBox()
        txtCharge.ContextMenu = New ContextMenu
        txtQty.ContextMenu = New ContextMenu
    End Sub

    'Search and set the selected client to the txtClient field
    Private Sub SearchClient()
        Dim aClientSearchForm As New frmSelectClient

        ' Any text already typed is passed in as the starting filter for the client search.
        aClientSearchForm.ShowAllClientsDialog(txtClient.Text.Trim)
        If aClientSearchForm.DialogResult = DialogResult.OK Then
            txtClient.Text = aClientSearchForm.Client.ClientCode
            txtClientName.Text = aClientSearchForm.Client.CompanyName
            ' The description label shows the client's default language, so the user knows which
            ' language to write the description in.
            lblDesc.Text = "Desc (" & aClientSearchForm.Client.DefaultLanguage.LanguageName & ")"
            ' SelectedClient looks the client up again from the code just written, which decides
            ' whether the sub client box is enabled.
            Call SetUpSubClientField()
        End If
        aClientSearchForm.Dispose()
        txtClient.Focus()
    End Sub

    'Search and set the selected item to the txtItem field, using the entered item and activity as criteria
    Private Sub SeachItem()
        Dim aSearchForm As New frmSearchItem
        Dim Criteria As String = txtItem.Text.Trim
        ' The activity narrows the item search only when its code resolves to an activity group;
        ' an unknown activity code falls back to an unfiltered search. As a side effect,
        ' _ActivityGroup is replaced here.
        If txtActivity.Text.Trim.Length > 0 Then
            _ActivityGroup = Globals.theSystem.GetActivityGroupByCode(txtActivity.Text.Trim)
            If Not _ActivityGroup Is Nothing Then
                aSearchForm.ShowAllConsumableItems(_ActivityGroup, Criteria)
            Else
                aSearchForm.ShowAllConsumableItems(Criteria)
            End If
        Else
            aSearchForm.ShowAllConsumableItems(Criteria)
        End If
        If aSearchForm.DialogResult = DialogResult.OK Then
            ' Only the text boxes are filled. _Item is resolved later by txtItem_Validating, when
            ' focus leaves the item box that is focused below.
            txtItem.Text = aSearchForm.SelectedItem.ItemCode
            txtActivity.Text = aSearchForm.SelectedItem.ActivityCode
        End If
        aSearchForm.Dispose()
        txtItem.Focus()
    End Sub

    'Enable the sub client field only if the selected client has sub clients
    Private Sub SetUpSubClientField()
        Dim aClient As OTIISSystemLib.Client = SelectedClient
        ' Disabling the box also clears its text and _SubClient, so a stale sub client never
        ' survives a change of client.
        If Not aClient Is Nothing AndAlso aClient.SubClientCount > 0 Then
            txtSubClient.Enabled = True
            txtSubClient.BackColor = Color.White
            txtSubClient.TabStop = True
            btnSearchSub.Enabled = True
        Else
            txtSubClient.Enabled = False
            txtSubClient.BackColor = Color.LightGray
            txtSubClient.TabStop = False
            btnSearchSub.Enabled = False
            txtSubClient.Text = String.Empty
            _SubClient = Nothing
        End If
    End Sub

    Private Sub AddTransaction()
        ' Callers must set _Item first; ValidateRowEntry does this just before each save. The two
        ' overloads differ in their arguments: mark-up items pass the base cost and place the
        ' quantity after the description, while ordinary items pass the quantity and the unit
        ' price. In both cases the sub client is passed as the trimmed code text.
        If _Item.IsMarkUpItem Then
            Globals.CurrentSite.AddTransaction(_Item, SelectedClient, BaseCost, TransDate, txtDescription.Text, _
                CInt(Me.Qty), txtReferenceNo.Text, Me.txtSubClient.Text.Trim)
        Else
            Globals.CurrentSite.AddTransaction(_Item, SelectedClient, CInt(Me.Qty), UnitPrice, TransDate, _
                                          txtDescription.Text, txtReferenceNo.Text, Me.txtSubClient.Text.Trim)
        End If
    End Sub

    'Write the row entry back to the transaction being edited
    Private Sub UpdateTransaction()
        ' Nothing happens when no transaction is loaded. Only one of cost and unit charge is
        ' written, chosen by the item's mark-up flag, and _Item must already be set.
        If Not _Trans Is Nothing Then

            _Trans.UnitQty = CInt(Me.Qty)
            _Trans.Item = _Item
            _Trans.SupplierReferenceNo = txtReferenceNo.Text
            If _Item.IsMarkUpItem Then
                _Trans.Cost = BaseCost
            Else
                _Trans.UnitCharge = UnitPrice
            End If
            _Trans.TransDate = Me.TransDate
            _Trans.Description = txtDescription.Text

            _Trans.UpdatedBy = Globals.CurrentUser.Username
            _Trans.LastUpdated = OTIISServerTime()
            _Trans.SubClientCode = Me.txtSubClient.Text.Trim
        End If
    End Sub

#End Region

#Region " Controls Event "

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Call SearchClient()
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Call SeachItem()
    End Sub

    Private Sub btnActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivity.Click
        ' The group is cleared before the dialog opens, so cancelling leaves no activity group
        ' even though the activity text is kept.
        _ActivityGroup = Nothing
        Dim aSearchActivityForm As New frmSearchActivity
        Call aSearchActivityForm.ShowActivityDiaglog(txtActivity.Text.Trim)
        If aSearchActivityForm.DialogResult = DialogResult.OK Then
            _ActivityGroup = aSearchActivityForm.ActivityGroup
            txtActivity.Text = _ActivityGroup.ActivityCode
        End If
        aSearchActivityForm.Dispose()
        txtActivity.Focus()
    End Sub

    Private Sub btnSearchSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchSub.Click
        Dim aSearchForm As New frmSearch
        Dim aClient As OTIISSystemLib.Client = SelectedClient
        If Not aClient Is Nothing Then
            ' Typed sub client text, when present, is passed as the starting filter for the
            ' search.
            If txtSubClient.Text.Trim.Length <= 0 Then
                aSearchForm.ShowAllSubClient(aClient)
            Else
                aSearchForm.ShowAllSubClient(aClient, txtSubClient.Text.Trim)
            End If
        Else
            ' Sub clients can only be searched once a valid client is entered; the user is sent
            ' back to the client box.
            sbpTransaaction.Text = "Please select a client first"
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Sub
        End If

        If aSearchForm.DialogResult = DialogResult.OK Then
            _SubClient = aSearchForm.SubClient
            Me.txtSubClient.Text = _SubClient.SubClientCode
        End If
        aSearchForm.Dispose()
        txtSubClient.Focus()
    End Sub

    'Search for a client on Alt+Z or F5
    Private Sub txtClient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Comparison binds tighter than And, so this reads as Alt held together with Z.
        If e.Alt And e.KeyCode = Keys.Z Then
            Call SearchClient()
        ElseIf e.KeyCode = Keys.F5 Then
            Call SearchClient()
        End If
    End Sub

    'Search for an item on Alt+Z or F5
    Private Sub txtItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' And binds tighter than OrElse, so this reads as (Alt and Z) or F5, which matches the
        ' client box's behaviour.
        If e.Alt And e.KeyCode = Keys.Z OrElse e.KeyCode = Keys.F5 Then
            Call SeachItem()
        End If
    End Sub

    Private Sub txtActivity_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtActivity.KeyDown
        If e.Alt And e.KeyCode = Keys.Z OrElse e.KeyCode = Keys.F5 Then
            Call btnActivity_Click(sender, e)
        End If
    End Sub

    Private Sub txtSubClient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSubClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z OrElse e.KeyCode = Keys.F5 Then
            Call btnSearchSub_Click(sender, e)
        End If
    End Sub

    Private Sub txtDescription_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            Dim aDescForm As New frmDescription
            aDescForm.ShowDescription(txtDescription.Text)
            If aDescForm.DialogResult = DialogResult.OK Then
                txtDescription.Text = aDescForm.Desc
                txtDescription.SelectAll()
            End If
            aDescForm.Dispose()
        End If
    End Sub

    'Reset the row entry and reload the transactions when F2 is pressed
    Private Sub frmTransaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F2 Then
            txtClient.Text = String.Empty
            txtClientName.Text = String.Empty
            Call ResetTransactionRow()
            Call LoadTable()
        End If
    End Sub

    'Select the client code when the text box receives focus
    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then
            txtClient.SelectAll()
        End If
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' Clearing the client also clears the shown name and resets the description label to its
        ' plain text.
        If txtClient.Text.Trim.Length = 0 Then
            txtClientName.Text = String.Empty
            lblDesc.Text = "Desc"
        End If
    End Sub

    'Display the client name of the selected client code and change the current transaction client if the form is in edit mode
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' A suspended client only sets a message and exits. Cancel is not set, so focus still
        ' moves on and the sub client box is not refreshed. A valid client in edit mode is written
        ' to _Trans at once, before any save is confirmed. An unknown or wrong-length code leaves
        ' the shown name unchanged.
        Dim aClient As OTIISSystemLib.Client = SelectedClient
        If Not aClient Is Nothing Then
            If aClient.Suspend Then
                txtClient.SelectAll()
                sbpTransaaction.Text = "This client is currently suspended"
                Exit Sub
            Else
                txtClientName.Text = aClient.CompanyName
                lblDesc.Text = "Desc (" & aClient.DefaultLanguage.LanguageName & ")"
                If CurrentMode = Mode.Edit Then
                    If Not _Trans Is Nothing Then
                        _Trans.Client = aClient
                    End If
                End If
            End If

        End If
        Call SetUpSubClientField()
    End Sub

    Private Sub txtClient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Leave
        ' Leave fires before Validating, so the code is already upper case when it is looked up.
        txtClient.Text = txtClient.Text.ToUpper
    End Sub

    'Look up the sub client of the selected client from the entered code
    Private Sub txtSubClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSubClient.Validating
        ' An empty box clears the sub client. If the text equals the cached sub client's name,
        ' ignoring case, the cached sub client is kept; otherwise it is dropped and looked up
        ' again below.
        If txtSubClient.Text.Trim.Length = 0 Then
            _SubClient = Nothing
            Exit Sub
        ElseIf Not _SubClient Is Nothing Then
            If _SubClient.SubClientName.ToUpper = txtSubClient.Text.Trim.ToUpper Then
                Exit Sub
            Else
                _SubClient = Nothing
            End If
        End If
        Dim aClient As OTIISSystemLib.Client = SelectedClient
        If aClient Is Nothing Then
            sbpTransaaction.Text = "Client not found in the System"
            _SubClient = Nothing
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Sub
        Else
            ' The lookup goes through the selected client, so only that client's sub clients can
            ' match.
            _SubClient = aClient.GetSubClient(txtSubClient.Text)

            If _SubClient Is Nothing Then
                ' Cancel is never set, so focus still leaves after this message even though
                ' _SubClient stays Nothing.
                sbpTransaaction.Text = "Sub Client not found in the System"
                txtSubClient.SelectAll()
                txtSubClient.Focus()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub txtSubClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubClient.Validated
        If Not _SubClient Is Nothing Then
            ' After a successful lookup, the box shows the sub client's code in place of whatever
            ' text was typed.
            txtSubClient.Text = _SubClient.SubClientCode
        End If
    End Sub

    Private Sub txtItem_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.GotFocus
        If txtItem.Text.Trim.Length > 0 Then
            txtItem.SelectAll()
        End If
    End Sub

    'Clear the activity when the item is cleared
    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        If txtItem.Text.Trim.Length = 0 Then
            txtActivity.Text = String.Empty
        End If
    End Sub

    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        ' An empty box clears the item. Otherwise the code is looked up in upper case.
        ' Unit-charged items that are not task timer items refresh the charge fields. Task timer
        ' items move focus to the quantity box. Any other charge type shows a message but keeps
        ' _Item set. Cancel is never set to True, so focus always leaves.
        If txtItem.Text.Trim.Length = 0 Then
            _Item = Nothing
            e.Cancel = False
        Else
            _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
            If _Item Is Nothing Then
                sbpTransaaction.Text = "Item not available or not registered in the system"
                Exit Sub
            End If
            If _Item.ChargeType = OTIISChargeType.ChargeByUnit And Not _Item.IsTaskTimerItem Then
                Call UpdateUnitChargeLabel()
                e.Cancel = False
            ElseIf _Item.IsTaskTimerItem Then
                sbpTransaaction.Text = _Item.ItemName & " is a Task Timer Item"
                txtQty.Focus()
                e.Cancel = False
            Else
                sbpTransaaction.Text = _Item.ItemName & " is not a consumable Item"
            End If
        End If
    End Sub

    'Set the label to Unit Cost with a back color if the item is a markup item
    'show unit price if the item is not a mark up item
    Private Sub UpdateUnitChargeLabel()
        ' New Color is Color.Empty, which returns the label to its default background.
        If _Item Is Nothing Then
            lblPrice.BackColor = New Color
            lblPrice.Text = "Unit Price"
            txtQty.ReadOnly = False
            txtCharge.ReadOnly = False
            Exit Sub
        End If
        ' For mark-up items the charge box holds a cost the user types. In edit mode the quantity
        ' comes from _Trans, so _Trans must be loaded before this runs in that mode.
        If _Item.IsMarkUpItem Then
            txtCharge.ReadOnly = False
            txtQty.ReadOnly = False
            If CurrentMode = Mode.Edit Then
                txtQty.Text = _Trans.UnitQty
            Else
                txtQty.Text = CStr(1)
            End If
            lblPrice.Text = "Unit Cost"
            lblPrice.BackColor = Color.FromArgb(CType(255, Byte), CType(250, Byte), CType(234, Byte))
        Else
            txtQty.ReadOnly = False
            ' For ordinary items the charge box can be edited only when the item allows discounts,
            ' and it is refilled with the item's current price, overwriting what was shown.
            txtCharge.ReadOnly = Not _Item.AllowDiscount
            txtCharge.Text = _Item.CurrentPrice
            lblPrice.BackColor = New Color
            lblPrice.Text = "Unit Price"
        End If

    End Sub

    'Change the current transaction item and unit charge
    Private Sub txtItem_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.Validated
        If Not _Item Is Nothing Then
            ' In add mode an ordinary item's current price is filled in; in edit mode the charge
            ' already shown is left in place.
            If Not _Item.IsMarkUpItem And CurrentMode = Mode.Add Then
                txtCharge.Text = _Item.CurrentPrice
            End If

            ' Replaces the typed text with the item's own code and activity, then recalculates
            ' billing.
            txtItem.Text = _Item.ItemCode
            txtActivity.Text = _Item.ActivityCode
            UpdateBillingAmt()
            If Me.CurrentMode = Mode.Edit Then
                ' In edit mode the new item is assigned to _Trans immediately, before any save is
                ' confirmed.
                If Not _Trans Is Nothing Then _Trans.Item = _Item
            End If
        Else
            ' An unresolved item zeroes the charge and billing boxes.
            txtCharge.Text = CStr(0)
            txtBilling.Text = CStr(0)
        End If
    End Sub

    Private Sub txtCharge_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharge.Leave
        UpdateBillingAmt()
    End Sub

    'Change the current transaction unit Qty, unit charge if the form is in edit mode
    Private Sub txtQty_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.Leave
        ' In edit mode the quantity is written to _Trans when focus leaves. An ordinary item bills
        ' quantity × unit price, so 4 × 2.50 gives 10.00. A mark-up item also stores the base cost
        ' and shows the billing amount that the Transaction itself reports.
        If CurrentMode = Mode.Edit Then
            If Not _Trans Is Nothing Then
                If _Trans.IsMarkUpTransaction = False Then
                    _Trans.UnitQty = CInt(Me.Qty)
                    txtBilling.Text = Me.Qty * Me.UnitPrice
                Else
                    _Trans.UnitQty = CInt(Me.Qty)
                    _Trans.Cost = Me.BaseCost
                    txtBilling.Text = _Trans.BillingAmount
                End If
            End If
        End If
    End Sub

    Private Sub txtQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        ' Runs on each keystroke. A cleared box gives Qty 0, which leaves the last billing amount
        ' showing.
        UpdateBillingAmt()
    End Sub

    'Reload the transactions when the date changes, if the date filter is checked and the form is not in edit mode
    Private Sub dtpTrans_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTrans.ValueChanged
        ' The guard skips date changes made before the first LoadTable. Edit mode is excluded, so
        ' setting the picker from a loaded transaction in btnEdit_Click does not reload the grid.
        If theView Is Nothing = False Then
            If chkDateFilter.Checked = True And CurrentMode <> Mode.Edit Then
                Call LoadTable()
            End If
        End If
    End Sub

    'Add a new transaction if the form is in add mode and edit the current transaction if the form is in edit mode
    Private Sub txtBilling_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBilling.LostFocus
        ' Consumes the flag set by the Enter handler, so the save that already happened there is
        ' not repeated.
        If _IsGenerated Then
            _IsGenerated = False
            Exit Sub
        End If
        If Not ValidateRowEntry() Then Exit Sub
        ' In edit mode a save needs confirmation, but the row is reset whether or not the user
        ' confirms. Values the field handlers already assigned to _Trans are not undone here.
        If CurrentMode = Mode.Edit Then
            If OTIISMessageBox.Show("Update Transaction?", "Update Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Call UpdateTransaction()
            End If
        ElseIf CurrentMode = Mode.Add Then
            Call AddTransaction()
        End If
        Call ResetTransactionRow()
    End Sub

    Private Sub txtBilling_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBilling.KeyDown
        ' Enter saves with no confirmation, even in edit mode.
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If Not ValidateRowEntry() Then Exit Sub
        If CurrentMode = Mode.Edit Then
            Call UpdateTransaction()
        ElseIf CurrentMode = Mode.Add Then
            Call AddTransaction()
        End If
        Call ResetTransactionRow()
        ' Set last, so the billing box's next LostFocus is skipped.
        _IsGenerated = True
    End Sub

    'Select the whole text when a text box is clicked or receives focus
    Private Sub txtTextField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                txtQty.Click, txtQty.GotFocus, _
                txtItem.Click, txtItem.GotFocus, txtCharge.Click, txtCharge.GotFocus, _
                txtActivity.Click, txtActivity.GotFocus, txtClient.Click, txtClient.GotFocus
        ' Every handled control is a TextBox; the check only guards the cast.
        If TypeOf sender Is TextBox Then
            CType(sender, TextBox).SelectAll()
        End If
    End Sub

#End Region

#Region "validation "

    ''' <summary>
    ''' Checks run in this order: client text, item text, item lookup, client lookup, client
    ''' suspension, sub client membership, and a positive cost for mark-up items. The first failure
    ''' writes a message, focuses the offending box and returns False. For example, a 3-character
    ''' client code passes the first check but fails as "not found", because SelectedClient needs
    ''' exactly 6 characters.
    ''' </summary>
    Private Function ValidateRowEntry() As Boolean
        If txtClient.Text.Trim.Length = 0 Then
            sbpTransaaction.Text = "Please select a client for a transaction"
            txtClient.Focus()
            Return False
        ElseIf txtItem.Text.Trim.Length = 0 Then
            sbpTransaaction.Text = "Please select Item for a transaction"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        Else
            ' Resolves _Item again from the current text, so a save always uses the item that
            ' matches the box rather than an earlier lookup.
            _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
            If _Item Is Nothing Then
                sbpTransaaction.Text = "Item not available or not registered in the System"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False
            Else

                Dim aClient As OTIISSystemLib.Client = SelectedClient
                If aClient Is Nothing Then
                    sbpTransaaction.Text = "Client not found in the System"
                    txtClient.SelectAll()
                    txtClient.Focus()
                    Return False
                ElseIf aClient.Suspend Then
                    sbpTransaaction.Text = "This client is currently suspended"
                    txtClient.SelectAll()
                    txtClient.Focus()
                    Return False
                ElseIf txtSubClient.Text.Trim.Length > 0 AndAlso aClient.GetSubClient(txtSubClient.Text.Trim) Is Nothing Then
                    sbpTransaaction.Text = "This sub client does not associated with this client"
                    txtSubClient.SelectAll()
                    txtSubClient.Focus()
                    Return False
                End If

                ' Only mark-up items need a positive cost; an ordinary item with a zero charge
                ' passes.
                If _Item.IsMarkUpItem AndAlso BaseCost <= 0 Then
                    sbpTransaaction.Text = "Cost must be positive numeric value"
                    txtCharge.SelectAll()
                    txtCharge.Focus()
                    Return False
                End If

            End If

            Return True
        End If

    End Function

    'Allow only numeric keys in the charge box when the price of the item may be altered
    Private Sub txtCharge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCharge.KeyPress
        ' Typing in the charge box is blocked until an item is chosen and while that item
        ' disallows discounts. Otherwise the shared decimal key filter decides, and it reports a
        ' rejected key through e.Handled.
        If _Item Is Nothing Then
            sbpTransaaction.Text = "Select or enter Item Code"
            e.Handled = True
            txtItem.Focus()
        ElseIf Not _Item.AllowDiscount Then
            sbpTransaaction.Text = "The charge price of this item cannot be altered"
            e.Handled = True
        Else
            ValidateDecimalKeyPress(sender, e, False)
            If e.Handled Then
                sbpTransaaction.Text = "Please enter numeric value"
            End If
        End If

    End Sub
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' The shared integer key filter rejects a key by setting e.Handled, and the status panel
        ' then explains why.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            sbpTransaaction.Text = "Please enter numeric value"
        End If
    End Sub

#End Region

#Region "button Event"

    'close the form.
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is disposed straight after closing.
        Me.Close()
        Me.Dispose()
    End Sub

    'Transfer value from the selected record to the textbox and change the mode to edit mode if the transaction may be modified
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Editing needs a selected grid row. Transactions entered from another site, transactions
        ' dated before the earliest allowed date, and courier transactions are all refused with a
        ' message.
        If dgTransaction.CurrentRowIndex <= -1 Then Exit Sub

        _Trans = New Transaction(theView.Item(dgTransaction.CurrentRowIndex).Row())
        If _Trans.IsTravellingTransaction Then
            Me.sbpTransaaction.Text = "This transaction is entered by users in " & _Trans.TravellingSite.SiteName & " and can only be modified by users in that location"
            Exit Sub
        End If
        If _Trans.TransDate < dtpTrans.MinDate Then
            _Trans = Nothing
            sbpTransaaction.Text = "This transaction is in the previous period and cannot be modifiled"
            Exit Sub
        End If
        If _Trans.IsCourierTransaction Then
            _Trans = Nothing
            sbpTransaaction.Text = "This transaction was created via courier transaction form and cannot be modifiled"
            Exit Sub
        End If
        ' The mode is switched before the picker's value is set below, so dtpTrans_ValueChanged
        ' does not reload the grid.
        CurrentMode = Mode.Edit
        txtMode.Text = "EDIT"
        If Not _Trans Is Nothing Then
            txtActivity.Text = _Trans.ActivityCode
            txtClient.Text = _Trans.Client.ClientCode
            txtClientName.Text = _Trans.Client.CompanyName
            txtReferenceNo.Text = _Trans.SupplierReferenceNo
            txtItem.Text = _Trans.ItemCode
            txtQty.Text = _Trans.UnitQty
            txtDescription.Text = _Trans.Description
            dtpTrans.Value = _Trans.TransDate
            ' The item is resolved from the stored item code, so _Item is set before the charge
            ' fields are configured.
            _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
            ' Runs before the stored charge is loaded, so the current price it fills in for
            ' ordinary items is overwritten by the transaction's own unit charge or cost.
            Call UpdateUnitChargeLabel()

            If Not _Trans Is Nothing Then
                If _Trans.IsMarkUpTransaction Then
                    txtCharge.Text = _Trans.Cost
                    txtBilling.Text = _Trans.BillingAmount
                Else
                    txtCharge.ReadOnly = (Not _Item.AllowDiscount)
                    txtCharge.Text = _Trans.UnitCharge
                    txtBilling.Text = _Trans.BillingAmount
                End If
                ' Task timer items lock the item and activity fields and their search buttons, so
                ' only the other fields can change.
                txtItem.Enabled = Not _Item.IsTaskTimerItem
                txtActivity.Enabled = Not _Item.IsTaskTimerItem
                btnSearchItem.Enabled = Not _Item.IsTaskTimerItem
                btnActivity.Enabled = Not _Item.IsTaskTimerItem
            End If
            ' The date filter is locked while editing, so the grid view stays the same.
            chkDateFilter.Enabled = False
            txtQty.Focus()
        End If
    End Sub

    'Delete the current transaction records
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Deleting needs a selected row, and transactions entered from another site are refused.
        If dgTransaction.CurrentRowIndex <= -1 Then
            sbpTransaaction.Text = "No current transaction records were found in the system"
            Exit Sub
        End If
        Dim th As New Transaction(theView.Item(dgTransaction.CurrentRowIndex).Row())
        If th.IsTravellingTransaction Then
            Me.sbpTransaaction.Text = "This transaction is entered by users in " & th.TravellingSite.SiteName & " and can only be deleted by users in that locaion"
            Exit Sub
        End If
        If OTIISMessageBox.Show("Are you sure to delete the selected transaction?", "Delete Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            ' The delete happens only on Yes, but the entry row is reset to add mode either way.
            th.Delete()
        End If
        CurrentMode = Mode.Add
        Call ResetTransactionRow()
        txtClient.ReadOnly = False
    End Sub

    'Reset the form to add mode
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Only acts in edit mode; it discards the edit by resetting the row, without saving.
        If CurrentMode = Mode.Edit Then
            CurrentMode = Mode.Add
            Call ResetTransactionRow()
            txtClient.ReadOnly = False
        End If
    End Sub
#End Region

#Region "Color Panel"
    ''' <summary>
    ''' Created by LoadColorPanel rather than by the designer, so it is Nothing until
    ''' ShowTransaction has run.
    ''' </summary>
    Friend WithEvents sbpTransaaction As ValbeRel.CustomControl.ColorPanel
    Private Sub LoadColorPanel()
        ' Rebuilds the status bar so the custom panel comes first, for messages in red that spring
        ' to fill the free width, followed by the total panel and the user panel.
        StatusBar1.Panels.Clear()
        sbpTransaaction = New ValbeRel.CustomControl.ColorPanel(StatusBar1)
        StatusBar1.Panels.Add(sbpTransaaction)
        StatusBar1.Panels.Add(StatusBarPanel2)
        StatusBar1.Panels.Add(StatusBarPanel3)
        With sbpTransaaction
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub
#End Region

End Class
