' Records charges against clients of active sites, other than through the normal client screens,
' and lists the current site's travelling-client transactions in a grid. ShowTransaction prepares
' the form, filling the site combo box and a parallel site list and loading the grid through
' LoadTable, which also totals billing amounts into the status bar. Validating handlers turn typed
' codes into the client, sub client, item and activity objects held in fields, and the quantity
' and charge boxes recompute the billing amount as they change. Leaving the billing box runs
' ValidateRowEntry and then CompleteTransaction, which adds or updates depending on CurrentMode.
' btnEdit_Click enters Edit mode by copying the selected grid row into the fields, and
' ResetTransactionRow returns the form to Add mode.
Imports OTIISSystemLib

Public Class frmTravellingClientTransaction

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region " Class Members "

    Private WithEvents tbl As DataTable
    ''' <summary>
    ''' Data source of the grid, replaced on every LoadTable; its sort expression is copied onto
    ''' each new view so a user's column sort survives reloads.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Holds the active Site objects in the same order as the items of cboTravelSite, so a combo
    ''' index is also an index into this list in SelectedSite and SetSiteSelection.
    ''' </summary>
    Private _SiteList As ArrayList
    Private _TravelingSite As Site

    Private _Item As AvailableItem
    Private _ActivityGroup As ActivityGroup
    Private _Period As AccountPeriod
    ''' <summary>
    ''' Transaction wrapped around the grid row chosen for editing; UpdateTransaction writes the
    ''' field values into it. ResetTransactionRow does not clear it, so txtQty_Leave still sees the
    ''' last edited transaction after the form returns to Add mode.
    ''' </summary>
    Private _Trans As Transaction
    Private _SubClient As SubClient
    ''' <summary>
    ''' Decides whether CompleteTransaction adds or updates, whether LoadTable restores the grid
    ''' row, and whether a date change reloads the grid.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' Looks the trimmed, upper-cased code up in the site chosen in the combo box, doing a fresh
    ''' lookup on each read; Nothing when no site is selected or the code is unknown there.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As Client
        Get
            If Not SelectedSite Is Nothing Then
                Return SelectedSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            End If
            Return Nothing
        End Get
    End Property
    Private ReadOnly Property UnitPrice() As Decimal
        Get
            ' Parses the charge box through the current site's decimal formatting, so the figure
            ' follows that site's culture rather than the machine's.
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property
    ''' <summary>
    ''' Reads the same charge box as UnitPrice; for a mark-up item the box holds a cost, and this
    ''' name is used on those paths.
    ''' </summary>
    Private ReadOnly Property BaseCost() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property Qty() As Decimal
        Get
            ' Val takes the leading number of the text and CInt rounds it to a whole number,
            ' rounding halves to even: "2.7" gives 3, "2.5" gives 2, "12ab" gives 12 and an empty
            ' box gives 0.
            Return CDec(CInt(Val(txtQty.Text.Trim)))
        End Get
    End Property
    Private ReadOnly Property TransDate() As Date
        Get
            ' The time part is dropped so transactions are stored by day, matching the day filter
            ' in LoadTable.
            Return DTPTrans.Value.Date
        End Get
    End Property
    ''' <summary>
    ''' Billing is quantity times price; for a mark-up item the price comes from the item's
    ''' CurrentPrice given the typed cost. For example quantity 3 with a charge of 4.50 on an
    ''' ordinary item gives 13.50. A quantity of zero or less leaves the billing box as it was.
    ''' </summary>
    Private Sub UpdateBillingAmt()
        If Qty > 0 Then
            If Not _Item Is Nothing Then
                If Not _Item.IsMarkUpItem Then
                    txtBilling.Text = (Qty * UnitPrice)
                Else
                    txtBilling.Text = (Qty * _Item.CurrentPrice(BaseCost))
                End If
            Else
                txtBilling.Text = (Qty * UnitPrice)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Add enters a new row; Edit changes the transaction loaded from the grid.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

#Region " Class Property "

    ''' <summary>
    ''' Entry point called by the owner; it needs MdiParent to be set because the wait cursor is
    ''' also shown on the parent, and the Finally block restores both cursors even if loading fails.
    ''' </summary>
    Friend Sub ShowTransaction()
        Try
            Cursor = Cursors.WaitCursor
            Me.MdiParent.Cursor = Cursors.WaitCursor
            CurrentMode = Mode.Add
            LoadSiteList()

            ' The open period is shown in panel 2 first; DisplayTotal, reached through LoadTable
            ' below, later writes the running total into the same panel.
            _Period = Globals.CurrentSite.GetOpenPeriod

            FormatDataGrid()
            txtClientName.Text = ""
            StatusBarPanel2.Text = "Period: " & _Period.ToDescription
            StatusBarPanel3.Text = "User: " & Globals.CurrentUser.Username
            txtClient.Text = ""
            txtClientName.Text = ""
            txtSubClient.Text = ""
            txtActivity.Text = ""
            txtCharge.ReadOnly = True
            txtDescription.Text = ""
            LoadSiteList()
            LoadTable()
            ' The form is shown before the row is reset, because the Focus calls in
            ' ResetTransactionRow only take effect on a visible control.
            Me.Show()
            ResetTransactionRow()
            txtClient.Focus()
        Finally
            Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Coming out of Edit it clears client, item and activity; in Add with chkCopy unchecked it
    ''' keeps the client but clears item and activity and sets the date to server time; with chkCopy
    ''' checked all of these stay so the next row repeats them. Quantity, charge, billing and
    ''' description are reset in every case, and the sub client box is left as it is.
    ''' </summary>
    Private Sub ResetTransactionRow()
        If CurrentMode = Mode.Edit Then
            CurrentMode = Mode.Add
            _TravelingSite = Nothing
            txtClient.Text = ""
            txtClientName.Text = ""
            txtItem.Text = ""
            _Item = Nothing
            _ActivityGroup = Nothing
            txtActivity.Text = ""
        ElseIf chkCopy.Checked = False Then
            _ActivityGroup = Nothing
            txtActivity.Text = ""
            txtItem.Text = ""
            _Item = Nothing
            DTPTrans.Value = OTIISSystemLib.Globals.OTIISServerTime.Date
        End If
        CurrentMode = Mode.Add
        txtClient.Enabled = True
        btnSearchClient.Enabled = True
        cboTravelSite.Enabled = True
        chkDateFilter.Enabled = True
        ' Setting quantity fires TextChanged and so UpdateBillingAmt with the previous charge;
        ' billing is set to zero afterwards so that value does not remain.
        txtQty.Text = 1
        txtCharge.Text = 0
        txtBilling.Text = 0
        txtDescription.Text = ""
        txtMode.Text = "NEW"
        txtClient.ReadOnly = False
        ' Brings the read-only state of quantity and charge into line with whatever _Item is still
        ' held, which matters when chkCopy kept the item.
        UpdateUnitChargeLabel()
        StatusBarPanel1.Text = "Enter Transaction"
        txtClient.SelectAll()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Keeps the sort expression and current row index across the reload. With chkDateFilter
    ''' checked only the picker's day is fetched, otherwise all travelling-client transactions; the
    ''' row index is restored only in Edit mode so the edited row stays selected.
    ''' </summary>
    Friend Sub LoadTable()
        Dim selectedSortExp As String
        If theView Is Nothing Then
            selectedSortExp = String.Empty
        Else
            selectedSortExp = theView.Sort
        End If
        Dim SelectedRowIndex As Integer = dgTransaction.CurrentRowIndex
        If chkDateFilter.Checked = True Then
            theView = Globals.CurrentSite.GetAllTravellingClientTransactions(DTPTrans.Value)
        Else
            theView = Globals.CurrentSite.GetAllTravellingClientTransactions
        End If

        dgTransaction.DataSource = theView
        theView.Sort = selectedSortExp
        If CurrentMode = Mode.Edit Then
            dgTransaction.CurrentRowIndex = SelectedRowIndex
        End If
        DisplayTotal()
    End Sub
    ''' <summary>
    ''' Sums trvBillingAmount over the rows the view exposes, then formats it for the current site
    ''' and appends its currency code; rows of 10.00 and 2.50 show as 12.50 followed by the code.
    ''' </summary>
    Private Sub DisplayTotal()
        Dim _rowView As DataRowView
        Dim AmountTotal As Decimal
        For Each _rowView In theView
            AmountTotal += _rowView.Row("trvBillingAmount")
        Next
        StatusBarPanel2.Text = Globals.CurrentSite.FormatDecimalValue(CStr(AmountTotal)) & " : " & Globals.CurrentSite.Country.Currency.CurrencyCode

    End Sub

    ''' <summary>
    ''' The theView check ignores changes made before the first LoadTable. Edit mode is excluded
    ''' because btnEdit_Click sets the picker to the transaction's date, which would otherwise
    ''' reload the grid under the row being edited.
    ''' </summary>
    Private Sub dtpTrans_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTPTrans.ValueChanged
        If Not theView Is Nothing Then
            If chkDateFilter.Checked = True And Not CurrentMode = Mode.Edit Then
                LoadTable()
            End If
        End If
    End Sub

    Private Sub chkDateFilter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDateFilter.CheckedChanged
        LoadTable()
    End Sub

    ''' <summary>
    ''' Maps the combo index to the parallel site list; Nothing when no entry is selected.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboTravelSite.SelectedIndex > -1 Then
                Return CType(_SiteList(cboTravelSite.SelectedIndex), Site)
            End If
            Return Nothing
        End Get
    End Property
    ''' <summary>
    ''' List and combo are rebuilt together from active sites only, so their indexes stay aligned;
    ''' selecting the first entry raises SelectedIndexChanged, which can clear the client box.
    ''' </summary>
    Private Sub LoadSiteList()
        _SiteList = New ArrayList
        cboTravelSite.Items.Clear()

        For intCount As Integer = 0 To Globals.theSystem.SiteCount - 1
            _TravelingSite = Globals.theSystem.GetSite(intCount)
            If _TravelingSite.ActiveSite Then
                _SiteList.Add(_TravelingSite)
                cboTravelSite.Items.Add(_TravelingSite.SiteName)
            End If
        Next
        If cboTravelSite.Items.Count > 0 Then
            cboTravelSite.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Linear search by SiteID where the last match wins; a site absent from the list, such as an
    ''' inactive one, leaves the selection unchanged. aSite must not be Nothing.
    ''' </summary>
    Private Sub SetSiteSelection(ByVal aSite As Site)
        Dim SelectedIndex As Integer = -1
        Dim count As Integer
        For Each travellingsite As Site In _SiteList
            If travellingsite.SiteID = aSite.SiteID Then
                SelectedIndex = count
            End If
            count += 1
        Next

        If SelectedIndex > -1 Then
            cboTravelSite.SelectedIndex = SelectedIndex
        End If

    End Sub

    ''' <summary>
    ''' Gives every grid column the current site's culture so amounts and dates display in that
    ''' site's format; the loop casts each column style, so all of them must be text box columns.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim tbsTable As DataGridTableStyle
        For Each tbsTable In dgTransaction.TableStyles
            Dim tbsColumn As DataGridTextBoxColumn
            For Each tbsColumn In tbsTable.GridColumnStyles
                tbsColumn.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

    ''' <summary>
    ''' Selecting the whole row keeps the highlight on the row. While editing, moving to another
    ''' cell asks whether to save; Yes updates and returns to Add mode, No stays in Edit.
    ''' </summary>
    Private Sub dgTransaction_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTransaction.CurrentCellChanged
        If dgTransaction.CurrentRowIndex > -1 Then
            dgTransaction.Select(dgTransaction.CurrentRowIndex)
        End If
        If CurrentMode = Mode.Edit Then
            If OTIISMessageBox.Show("Update Transaction?", "Update Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                UpdateTransaction()
                ResetTransactionRow()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Empty context menus replace the default cut and paste menu, so text cannot be pasted past
    ''' the KeyPress filters on these boxes.
    ''' </summary>
    Private Sub SetLockTextBox()
        txtCharge.ContextMenu = New System.Windows.Forms.ContextMenu
        txtQty.ContextMenu = New System.Windows.Forms.ContextMenu
    End Sub
    ''' <summary>
    ''' The dialog is seeded with the typed text and only an OK result is copied into the fields; it
    ''' is disposed because it was shown modally.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim fSearchClient As New frmSelectClient
        fSearchClient.ShowAllTravellingClientsDialog(txtClient.Text)
        If fSearchClient.DialogResult = Windows.Forms.DialogResult.OK Then
            LoadClientOnField(fSearchClient.Client)
        End If
        fSearchClient.Dispose()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' When the activity code resolves, the search is limited to that group and _ActivityGroup is
    ''' set as a side effect. Only the codes are copied back; _Item is resolved later by
    ''' txtItem_Validating.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim fSearchItem As New frmSearchItem
        Dim strFilter As String = txtItem.Text.Trim
        If txtActivity.Text.Trim.Length > 0 Then
            _ActivityGroup = Globals.theSystem.GetActivityGroupByCode(txtActivity.Text.Trim)
            If Not _ActivityGroup Is Nothing Then
                fSearchItem.ShowAllConsumableItems(_ActivityGroup, strFilter)
            Else
                fSearchItem.ShowAllConsumableItems(strFilter)
            End If
        Else
            fSearchItem.ShowAllConsumableItems(strFilter)
        End If
        If fSearchItem.DialogResult = DialogResult.OK Then
            txtItem.Text = fSearchItem.SelectedItem.ItemCode
            txtActivity.Text = fSearchItem.SelectedItem.ActivityCode
        End If
        fSearchItem.Dispose()
        txtItem.Focus()
    End Sub

    ''' <summary>
    ''' _ActivityGroup is cleared first, so cancelling the dialog leaves it Nothing while the
    ''' activity text stays; txtActivity_Validating resolves it again.
    ''' </summary>
    Private Sub btnActivity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnActivity.Click
        _ActivityGroup = Nothing
        Dim fSearchActivity As New frmSearchActivity

        fSearchActivity.ShowActivityDiaglog(txtActivity.Text.Trim)
        If fSearchActivity.DialogResult = DialogResult.OK Then
            _ActivityGroup = fSearchActivity.ActivityGroup
            txtActivity.Text = _ActivityGroup.ActivityCode
        End If
        fSearchActivity.Dispose()
        txtActivity.Focus()
    End Sub

    ''' <summary>
    ''' A sub client can only be searched for once the typed client resolves in the selected site;
    ''' otherwise the user is sent back to the client box.
    ''' </summary>
    Private Sub btnSearchSub_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchSub.Click
        Dim fSearchSubClient As New frmSearch
        Dim aClient As Client = SelectedClient
        If Not aClient Is Nothing Then
            If txtSubClient.Text.Trim.Length <= 0 Then
                fSearchSubClient.ShowAllSubClient(aClient)
            Else
                fSearchSubClient.ShowAllSubClient(aClient, txtSubClient.Text.Trim)
            End If
        Else
            StatusBarPanel1.Text = "Please select a client first"
            txtClient.SelectAll()
            txtClient.Focus()
            Return
        End If
        If fSearchSubClient.DialogResult = DialogResult.OK Then
            _SubClient = fSearchSubClient.SubClient
            txtSubClient.Text = _SubClient.SubClientCode
        End If
        fSearchSubClient.Dispose()
        txtSubClient.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 opens the search dialog; the item and activity boxes use the same keys.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then btnSearchClient_Click(sender, e)
        If e.KeyCode = Keys.F5 Then btnSearchClient_Click(sender, e)
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then btnSearchItem_Click(sender, e)
        If e.KeyCode = Keys.F5 Then btnSearchItem_Click(sender, e)
    End Sub
    Private Sub txtActivity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtActivity.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then btnActivity_Click(sender, e)
        If e.KeyCode = Keys.F5 Then btnActivity_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Alt+Z opens a larger editor for the description and copies it back only on OK.
    ''' </summary>
    Private Sub txtDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            Dim fDescription As New frmDescription
            fDescription.ShowDescription(txtDescription.Text)
            If fDescription.DialogResult = DialogResult.OK Then
                txtDescription.Text = fDescription.Desc
                txtDescription.SelectAll()
            End If
            fDescription.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' F2 clears the client and reloads the grid.
    ''' </summary>
    Private Sub frmTravellingClientTransaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F2 Then
            ResetClientFields()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Also switches the site combo to the client's default site; the code is written first so the
    ''' site change handler finds the client in the new site and keeps the text.
    ''' </summary>
    Private Sub LoadClientOnField(ByVal aClient As Client)
        txtClient.Text = aClient.ClientCode
        SetSiteSelection(aClient.DefaultSite)
        txtClientName.Text = aClient.CompanyName
        lblDesc.Text = "Desc (" & aClient.DefaultLanguage.LanguageName & ")"
    End Sub
    ''' <summary>
    ''' Clearing the client also reloads the grid through LoadTable.
    ''' </summary>
    Private Sub ResetClientFields()
        txtClient.Text = ""
        txtClientName.Text = ""
        lblDesc.Text = "Desc"
        LoadTable()
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then
            txtClient.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Client codes are six characters: an empty box clears the client fields, and at exactly six
    ''' characters the client is looked up and filled in while typing.
    ''' </summary>
    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim.Length = 0 Then
            ResetClientFields()
        ElseIf txtClient.Text.Trim.Length = 6 Then
            If Not SelectedClient Is Nothing Then
                LoadClientOnField(SelectedClient)
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty box may be left; a length other than six, or a suspended client, keeps focus here.
    ''' An unknown six-character code only shows a message, and ValidateRowEntry rejects it later.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
        ElseIf txtClient.Text.Trim.Length <> 6 Then
            StatusBarPanel1.Text = "Client not found in the System"
            e.Cancel = True
        Else
            Dim aClient As Client = SelectedClient
            If aClient Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
            ElseIf aClient.Suspend Then
                txtClient.SelectAll()
                StatusBarPanel1.Text = "This client is currently suspended"
                e.Cancel = True
            ElseIf Not aClient.ClientCode.ToUpper = txtClient.Text.Trim.ToUpper Then
                LoadClientOnField(aClient)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Leave runs before Validating, so the lookup and comparison there see upper-case text.
    ''' </summary>
    Private Sub txtClient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Leave
        txtClient.Text = txtClient.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Skips the lookup when the held sub client's name matches the text; otherwise it needs a
    ''' resolved client and looks the text up in it. A failed lookup shows a message and refocuses
    ''' but does not cancel validation.
    ''' </summary>
    Private Sub txtSubClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSubClient.Validating
        If txtSubClient.Text.Trim.Length = 0 Then
            _SubClient = Nothing
        Else
            If Not _SubClient Is Nothing Then
                If _SubClient.SubClientName.ToUpper = txtSubClient.Text.Trim.ToUpper Then Exit Sub
                _SubClient = Nothing
            End If
            Dim aClient As Client = SelectedClient
            If aClient Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                _SubClient = Nothing
                txtClient.SelectAll()
                txtClient.Focus()
                Exit Sub
            End If
            _SubClient = aClient.GetSubClient(txtSubClient.Text)
            If _SubClient Is Nothing Then
                StatusBarPanel1.Text = "Sub Client not found in the System"
                txtSubClient.SelectAll()
                txtSubClient.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces whatever matched with the sub client's own code.
    ''' </summary>
    Private Sub txtSubClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubClient.Validated
        If Not _SubClient Is Nothing Then
            txtSubClient.Text = _SubClient.SubClientCode
        End If
    End Sub
    Private Sub txtItem_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.GotFocus
        If txtItem.Text.Trim.Length > 0 Then
            txtItem.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Clearing the item clears its activity too, since the activity text is filled from the item.
    ''' </summary>
    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        If txtItem.Text.Trim.Length = 0 Then
            txtActivity.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' _Item is cleared first, so a failed lookup leaves it Nothing; validation never cancels, and
    ''' ValidateRowEntry checks the item again. Task timer and non-consumable items stay in _Item
    ''' and only get a status message.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        _Item = Nothing
        If txtItem.Text.Trim.Length = 0 Then
            e.Cancel = False
        Else
            _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
            If _Item Is Nothing Then
                StatusBarPanel1.Text = "Item not available or not registered in the System"
            Else
                If _Item.ChargeType = OTIISSystemLib.OTIISChargeType.Consumption And Not _Item.IsTaskTimerItem Then
                    UpdateUnitChargeLabel()
                ElseIf _Item.IsTaskTimerItem Then
                    StatusBarPanel1.Text = _Item.ItemName & " is a Task Timer Item"
                Else
                    StatusBarPanel1.Text = _Item.ItemName & " is not a consumable Item"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' With no item both boxes are editable. A mark-up item fixes quantity at 1, makes the charge a
    ''' cost and highlights its label. An ordinary item leaves quantity editable and the charge
    ''' editable only when the item allows discount. Setting BackColor to Nothing gives Color.Empty,
    ''' so the label takes its parent's colour.
    ''' </summary>
    Private Sub UpdateUnitChargeLabel()
        If _Item Is Nothing Then
            lblPrice.BackColor = Nothing
            lblPrice.Text = "Unit Price"
            txtQty.ReadOnly = False
            txtCharge.ReadOnly = False
        Else
            If _Item.IsMarkUpItem Then
                txtCharge.ReadOnly = False
                txtQty.ReadOnly = True
                txtQty.Text = 1
                lblPrice.Text = "Unit Cost"
                lblPrice.BackColor = Color.FromArgb(255, 250, 234)
            Else
                txtQty.ReadOnly = False
                txtCharge.ReadOnly = Not _Item.AllowDiscount
                lblPrice.BackColor = Nothing
                lblPrice.Text = "Unit Price"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the charge with the item's CurrentPrice for a base of zero, replaces the typed code
    ''' and activity with the item's own, and recomputes billing; with no item both amounts become
    ''' zero.
    ''' </summary>
    Private Sub txtItem_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.Validated
        If Not _Item Is Nothing Then
            txtCharge.Text = _Item.CurrentPrice(0)
            txtItem.Text = _Item.ItemCode
            txtActivity.Text = _Item.ActivityCode
            UpdateBillingAmt()
        Else
            txtCharge.Text = 0
            txtBilling.Text = 0
        End If
    End Sub

    Private Sub txtCharge_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharge.Leave
        UpdateBillingAmt()
    End Sub

    ''' <summary>
    ''' After a transaction has been loaded, a missing or mark-up item leaves billing as
    ''' UpdateBillingAmt set it; otherwise billing becomes quantity times unit price. In Edit mode
    ''' the quantity is written into _Trans straight away, before any save is confirmed.
    ''' </summary>
    Private Sub txtQty_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.Leave
        If Not _Trans Is Nothing Then
            If Not _Item Is Nothing Then
                If _Item.IsMarkUpItem Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End If
        If Qty > 0 Then
            txtBilling.Text = Qty * UnitPrice
        End If

        If CurrentMode = Mode.Edit AndAlso (Not _Trans Is Nothing) Then
            _Trans.UnitQty = Qty
        End If
    End Sub

    ''' <summary>
    ''' Recomputes on every keystroke so the billing box follows the quantity.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        UpdateBillingAmt()
    End Sub

    ''' <summary>
    ''' Unlike item validation, an unknown activity code keeps focus here; a known one sets
    ''' _ActivityGroup for the item search.
    ''' </summary>
    Private Sub txtActivity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtActivity.Validating
        If txtActivity.Text.Trim.Length = 0 Then
            e.Cancel = False
        Else
            _ActivityGroup = Globals.theSystem.GetActivityGroupByCode(txtActivity.Text.Trim)
            If _ActivityGroup Is Nothing Then
                StatusBarPanel1.Text = "Activity Group not found in the System"
                txtActivity.SelectAll()
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Upper-cased and trimmed; empty when no sub client is entered.
    ''' </summary>
    Private ReadOnly Property SubClientCode() As String
        Get
            Return txtSubClient.Text.ToUpper.Trim
        End Get
    End Property

    ''' <summary>
    ''' In Edit mode the update needs confirmation, but the reset runs whatever the answer, so No
    ''' leaves Edit mode and clears the row.
    ''' </summary>
    Private Sub CompleteTransaction()
        If CurrentMode = Mode.Edit Then
            If OTIISMessageBox.Show("Update Transaction?", "Update Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                UpdateTransaction()
            End If
        ElseIf CurrentMode = Mode.Add Then
            AddTransaction()
        End If
        ResetTransactionRow()
    End Sub

    ''' <summary>
    ''' _Item is set by ValidateRowEntry just before this runs. The two calls differ by argument
    ''' order: a mark-up row passes the cost before the date and the quantity last, an ordinary row
    ''' passes quantity and unit price first.
    ''' </summary>
    Private Sub AddTransaction()
        If _Item.IsMarkUpItem Then
            Globals.CurrentSite.AddTravellingClientTransaction(_Item, SelectedClient, BaseCost, TransDate, txtDescription.Text, Qty, SubClientCode)
        Else
            Globals.CurrentSite.AddTravellingClientTransaction(_Item, SelectedClient, Qty, UnitPrice, TransDate, txtDescription.Text, SubClientCode)
        End If
    End Sub
    ''' <summary>
    ''' Copies the fields into the loaded transaction one property at a time: a mark-up item sets
    ''' Cost, any other sets the unit charge. The editing user and server time are stamped on it.
    ''' </summary>
    Private Sub UpdateTransaction()
        If Not _Trans Is Nothing Then
            _Trans.UnitQty = Qty
            _Trans.Item = _Item
            If _Item.IsMarkUpItem Then
                _Trans.Cost = BaseCost
            Else
                _Trans.trvUnitCharge = UnitPrice
            End If
            _Trans.TransDate = TransDate
            _Trans.Description = txtDescription.Text
            _Trans.UpdatedBy = Globals.CurrentUser.Username
            _Trans.LastUpdated = OTIISSystemLib.Globals.OTIISServerTime
            _Trans.SubClientCode = Me.SubClientCode
        End If
    End Sub
    ''' <summary>
    ''' Losing focus from the billing box is what commits the row, so tabbing past the last field
    ''' validates and saves it.
    ''' </summary>
    Private Sub txtBilling_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBilling.LostFocus
        If ValidateRowEntry() Then CompleteTransaction()
    End Sub

    ''' <summary>
    ''' Selecting all on click or focus lets a new number replace the old one instead of being
    ''' appended.
    ''' </summary>
    Private Sub txtTextField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharge.Click, txtQty.Click, txtCharge.GotFocus, txtQty.GotFocus
        If TypeOf sender Is TextBox Then
            CType(sender, TextBox).SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Client checks apply only in Add mode because Edit locks the client. The item is always
    ''' looked up again from the text, replacing _Item; a mark-up item needs a cost above zero,
    ''' while an ordinary item accepts any charge. On failure it shows a message and focuses the
    ''' offending box.
    ''' </summary>
    Private Function ValidateRowEntry() As Boolean
        If CurrentMode = Mode.Add Then
            If txtClient.Text.Trim.Length = 0 Then
                StatusBarPanel1.Text = "Please select a Client for a transaction"
                ValidateRowEntry = False
                txtClient.Focus()
                Exit Function
            Else
                Dim aClient As Client = SelectedClient
                If aClient Is Nothing Then
                    StatusBarPanel1.Text = "Travelling Client not found"
                    txtClient.SelectAll()
                    ValidateRowEntry = False
                    txtClient.Focus()
                    Exit Function
                ElseIf aClient.Suspend Then
                    StatusBarPanel1.Text = "This client is currently suspended"
                    txtClient.SelectAll()
                    ValidateRowEntry = False
                    txtClient.Focus()
                    Exit Function
                End If
            End If

        End If
        _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If _Item Is Nothing Then
            StatusBarPanel1.Text = "Item not available or not registered in the System"
            txtItem.SelectAll()
            ValidateRowEntry = False
            txtItem.Focus()
        Else
            If _Item.IsMarkUpItem AndAlso BaseCost <= 0 Then
                StatusBarPanel1.Text = "Cost must be positive numeric value"
                ValidateRowEntry = False
                txtCharge.SelectAll()
                txtCharge.Focus()
            Else
                ValidateRowEntry = True
            End If
        End If

    End Function

    ''' <summary>
    ''' Keys are refused until an item is known and for items that do not allow discount; otherwise
    ''' the shared decimal filter decides, and a refused key gets a status message.
    ''' </summary>
    Private Sub txtCharge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCharge.KeyPress
        If _Item Is Nothing Then
            StatusBarPanel1.Text = "Select or enter Item Code"
            e.Handled = True
            txtItem.Focus()
            Exit Sub
        End If
        If Not _Item.AllowDiscount Then
            StatusBarPanel1.Text = "The charge price of this item cannot be altered"
            e.Handled = True
            Exit Sub
        End If
        If Not _Item.AllowDiscount Then
            StatusBarPanel1.Text = "The charge price of this item cannot be altered"
            e.Handled = True
            Exit Sub
        End If
        Globals.ValidateDecimalKeyPress(sender, e, False)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' A mark-up item keeps quantity at 1, so every key is refused; otherwise only integer keys
    ''' pass.
    ''' </summary>
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        If Not _Item Is Nothing AndAlso _Item.IsMarkUpItem Then
            e.Handled = True
            Exit Sub
        End If
        Globals.ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The grid row index is used directly on theView because the view is the grid's data source.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dgTransaction.CurrentRowIndex > -1 Then
            _Trans = New Transaction(CType(theView.Item(dgTransaction.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCurrentTransactionRow))
            ' Edit mode is set before the picker is changed below, so dtpTrans_ValueChanged does
            ' not reload the grid during loading.
            CurrentMode = Mode.Edit
            txtMode.Text = "EDIT"
            If Not _Trans Is Nothing Then
                txtActivity.Text = _Trans.ActivityCode
                txtClient.Text = _Trans.Client.ClientCode
                _TravelingSite = _Trans.Client.DefaultSite
                txtClient.Enabled = False
                txtClientName.Text = _Trans.Client.CompanyName
                txtSubClient.Text = _Trans.SubClientCode
                btnSearchClient.Enabled = False
                SetSiteSelection(_Trans.Site)
                cboTravelSite.Enabled = False
                txtItem.Text = _Trans.ItemCode
                ' This fires UpdateBillingAmt with the previous charge; the stored billing amount
                ' written below replaces that value.
                txtQty.Text = _Trans.UnitQty
                txtDescription.Text = _Trans.Description
                _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
                DTPTrans.Value = _Trans.TransDate
                UpdateUnitChargeLabel()
                If Not _Trans Is Nothing Then
                    ' A mark-up transaction shows its stored cost in the charge box; any other
                    ' shows its unit charge, editable only if the item allows discount.
                    If _Trans.IsMarkUpTransaction Then
                        txtCharge.Text = _Trans.Cost
                        txtBilling.Text = Val(_Trans.trvBillingAmount)
                    Else
                        txtCharge.Text = Val(_Trans.trvUnitCharge)
                        txtCharge.ReadOnly = Not _Item.AllowDiscount
                        txtBilling.Text = Val(_Trans.trvBillingAmount)
                    End If
                    ' Task timer items keep their item and activity, so the controls that would
                    ' change them are disabled.
                    txtItem.Enabled = Not _Item.IsTaskTimerItem
                    txtActivity.Enabled = Not _Item.IsTaskTimerItem
                    btnSearchItem.Enabled = Not _Item.IsTaskTimerItem
                    btnActivity.Enabled = Not _Item.IsTaskTimerItem
                End If
                chkDateFilter.Enabled = False
                txtQty.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes through a Transaction wrapped around the selected row after confirmation, then
    ''' returns the form to Add mode whatever was chosen.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgTransaction.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure to delete the selected transaction?", "Delete Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Dim aTrans As New Transaction(CType(theView.Item(dgTransaction.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCurrentTransactionRow))
                aTrans.Delete()
            End If
        Else
            StatusBarPanel1.Text = "No current transaction records were found in the system"
        End If

        CurrentMode = Mode.Add
        ResetTransactionRow()
        UpdateUnitChargeLabel()
        txtClient.ReadOnly = False
        StatusBarPanel1.Text = "Enter Transaction"
        txtClient.SelectAll()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Only acts while editing, leaving the loaded transaction unsaved and clearing the row.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If CurrentMode = Mode.Edit Then
            CurrentMode = Mode.Add
            ResetTransactionRow()
            UpdateUnitChargeLabel()
            txtClient.ReadOnly = False
            StatusBarPanel1.Text = "Enter Transaction"
            txtClient.SelectAll()
            txtClient.Focus()
        End If
    End Sub

    ''' <summary>
    ''' If the typed client does not exist in the newly chosen site, the code is cleared, which
    ''' through TextChanged also clears the name and reloads the grid.
    ''' </summary>
    Private Sub cboTravelSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTravelSite.SelectedIndexChanged
        If SelectedClient Is Nothing Then
            txtClient.Text = String.Empty 'force reseting the name of the client
        End If
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' The first table style supplies the column layout for the copied rows.
        Globals.CopyToClipboard(theView, dgTransaction.TableStyles(0))
    End Sub

    ''' <summary>
    ''' F6 edits the description of the selected row directly through its Transaction, without
    ''' entering Edit mode.
    ''' </summary>
    Private Sub dgTransaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTransaction.KeyDown
        If dgTransaction.CurrentRowIndex > -1 AndAlso e.KeyCode = Keys.F6 Then
            Dim trans As New Transaction(CType(theView.Item(dgTransaction.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCurrentTransactionRow))
            Dim frmDesc As New frmDescription
            frmDesc.ShowDescription(trans.Description)
            If frmDesc.DialogResult = Windows.Forms.DialogResult.OK Then
                trans.Description = frmDesc.Desc
            End If
            frmDesc.Dispose()
        End If
    End Sub
End Class
