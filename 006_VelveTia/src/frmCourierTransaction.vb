' Lets a user record, edit and delete courier charge transactions for the site's open accounting
' period, with existing transactions shown in a grid filtered by date and client. ShowTransaction
' must be called first: it loads the courier charge item, the open period, the allowed date range
' and the courier, zone, weight and surcharge combos, then shows the form. Choosing a courier,
' zone or weight, or changing the surcharge, runs LoadChargePrice, which prices the shipment from
' the selected courier's tables and caches the courier, zone and weight objects that
' AddTransaction and UpdateTransaction later pass on. A row is committed when the charge box is
' validated: ValidateRowEntry checks the inputs, CurrentMode picks add or update, and
' ResetTransactionRow returns the form to add mode. Edit mode is entered from the grid with
' btnEdit, which loads the selected row into _Trans.
Imports OTIISSystemLib
Imports OTIISDBLib.OTIISDataSet
Imports SasplibException
Public Class frmCourierTransaction
    ''' <summary>
    ''' Rows shown in dgTransaction; btnEdit and btnDelete index into it with the grid's current row
    ''' index, and it stays Nothing until the first LoadTable, which dtpTrans_ValueChanged checks
    ''' for.
    ''' </summary>
    Private theView As DataView
    Private _Client As Client
    Private _Item As AvailableItem
    Private _Period As AccountPeriod
    ''' <summary>
    ''' Transaction loaded by btnEdit_Click for editing; UpdateTransaction writes into it and does
    ''' nothing while it is Nothing.
    ''' </summary>
    Private _Trans As Transaction
    ''' <summary>
    ''' Together with the next two fields, the last courier, zone and weight picked by
    ''' LoadChargePrice, LoadZone, LoadWeight or ValidateRowEntry; AddTransaction and
    ''' UpdateTransaction use these cached objects rather than reading the combos again.
    ''' </summary>
    Private _Courier As Courier
    Private _CourierZone As CourierZone
    Private _CourierWeight As CourierWeight
    ''' <summary>
    ''' Decides whether a commit adds or updates; set to Add by ShowTransaction and
    ''' ResetTransactionRow and to Edit by btnEdit_Click.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' Parsed through the site's decimal formatting from the trimmed charge text; ValidateRowEntry
    ''' rejects values of zero or less.
    ''' </summary>
    Private ReadOnly Property Charge() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property

    ''' <summary>
    ''' Every courier transaction is recorded as a single unit.
    ''' </summary>
    Private ReadOnly Property Qty() As Decimal
        Get
            Return 1
        End Get
    End Property

    Private ReadOnly Property TransDate() As Date
        Get
            Return Me.dtpTrans.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' Index 0 of cboApplySurCharge means apply; any other index, including no selection, means no
    ''' surcharge.
    ''' </summary>
    Private ReadOnly Property ApplySurcharge() As Boolean
        Get
            If Me.cboApplySurCharge.SelectedIndex = 0 Then
                Return True
            End If
            Return False
        End Get
    End Property
    ''' <summary>
    ''' Returned as a multiplier, not a percentage: with the surcharge applied and 15 in txtPercent,
    ''' Val gives 15, so the rate is 15 / 100 + 1 = 1.15; an empty box makes Val return 0 and the
    ''' rate 1.0. Without the surcharge the result is 1.0.
    ''' </summary>
    Private ReadOnly Property SurchargeRate() As Decimal
        Get
            If Me.ApplySurcharge Then
                If Me.cboApplySurCharge.SelectedIndex > -1 Then
                    Return CDec((Val(Me.txtPercent.Text) / 100) + 1)
                Else
                    If Not IsNumeric(txtPercent.Text) Or Globals.CurrentSite.FormatDecimalValue(Me.txtPercent.Text) <= 0 Then
                        Return 1.0
                    End If
                    Return CDec((Val(Me.txtPercent.Text) / 100) + 1)
                End If
            End If
            Return 1.0
        End Get
    End Property

    ''' <summary>
    ''' Entry point for the form; if the site has no courier charge item, the user is told and the
    ''' form is closed and disposed before any other setup.
    ''' </summary>
    Friend Sub ShowTransaction()
        _Item = Globals.CurrentSite.GetAvailableItemByType(OTIISItemType.CourierCharge)
        If _Item Is Nothing Then
            OTIISMessageBox.Show(OTIISItemType.CourierCharge.ToString + " is not available in current working site, Please contact your local support team", "Item not availeble", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If

        'Setup Mode
        CurrentMode = Mode.Add

        ' The open period drives both the status bar text and the date limits below.
        _Period = Globals.CurrentSite.GetOpenPeriod

        txtClientName.Text = ""

        StatusBar1.Panels(1).Text = "Period: " + _Period.ToDescription()
        StatusBar1.Panels(2).Text = "User: " + Globals.CurrentUser.Username

        ' Reset textboxes
        txtClient.Text = ""

        ' Make Charge Price Only Readable (Forcing User to go through Price Book)
        txtCharge.ReadOnly = True

        ' Transactions may be dated up to two months past the period end.
        dtpTrans.MaxDate = _Period.EndDate.AddMonths(2)

        ' Until four days after the period end, the whole open period stays postable from its
        ' TransStartDate; later than that, the date defaults to the server time and the earliest
        ' allowed date moves to four days after the period end. For example, with the server time
        ' six days past the period end, end + 4 lies in the past, so MinDate becomes end + 4.
        ' btnEdit_Click and btnDelete_Click refuse rows dated before MinDate.
        If _Period.EndDate.AddDays(4) > OTIISSystemLib.Globals.OTIISServerTime Then
            dtpTrans.MinDate = _Period.TransStartDate
        Else
            dtpTrans.Value = OTIISSystemLib.Globals.OTIISServerTime
            dtpTrans.MinDate = _Period.EndDate.AddDays(4)
        End If

        txtDescription.Text = ""
        txtReferenceNo.Text = ""

        ' Overrides the read-only setting above: the charge is editable only when the item allows
        ' discounts, matching the key filter in txtCharge_KeyPress.
        txtCharge.ReadOnly = Not _Item.AllowDiscount

        txtCharge.Text = 0
        ' A change in this check state raises chkDateFilter_CheckedChanged, which runs LoadTable
        ' and fills the grid.
        chkDateFilter.Checked = True

        ' LoadCourier selects the first courier, whose change event already fills zones, weights
        ' and the price; LoadZone and LoadWeight then refill them for the current courier, and
        ' LoadSurcharge reprices through cboApplySurCharge's change event when its index changes.
        FormatDataGrid()
        LoadCourier()
        LoadZone()
        LoadWeight()
        LoadSurcharge()

        SetLockTextBox()
        ' The form is shown before ResetTransactionRow so that its Focus calls act on a visible
        ' control.
        Me.Show()

        Me.ResetTransactionRow()

        ' setup cursor focus and set mode to add new transaction
        Me.txtClient.Focus()


    End Sub

    ''' <summary>
    ''' Rebuilds theView for all clients, limited to the picked date when the date filter is on, and
    ''' copies the previous view's sort so the grid keeps its order. In edit mode the grid's
    ''' previous row index is restored so the row being edited stays current.
    ''' </summary>
    Private Sub LoadTable()
        Dim tempView As DataView = theView
        Dim rowIndex As Integer = Me.dgTransaction.CurrentRowIndex

        If Me.chkDateFilter.Checked Then
            theView = Globals.CurrentSite.GetAllCourierTransactions(Me.dtpTrans.Value, "")
        Else
            theView = Globals.CurrentSite.GetAllCourierTransactions("")
        End If
        If Not tempView Is Nothing Then
            theView.Sort = tempView.Sort
        End If
        Me.dgTransaction.DataSource = theView
        If Me.CurrentMode = 1 Then
            Me.dgTransaction.CurrentRowIndex = rowIndex
        End If
    End Sub

    ''' <summary>
    ''' Skipped before the first LoadTable, so setting the picker during ShowTransaction does not
    ''' query transactions.
    ''' </summary>
    Private Sub dtpTrans_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTrans.ValueChanged
        If Not Me.theView Is Nothing Then
            Me.LoadTable()
        End If
    End Sub

    ''' <summary>
    ''' Acts only in edit mode with a loaded transaction. The courier combo lists couriers in
    ''' theSystem's order, so a matching courier's position is also its combo index; if several
    ''' codes match, the last wins. Zones, weights and price are reloaded explicitly because
    ''' assigning an unchanged SelectedIndex raises no change event.
    ''' </summary>
    Private Sub SetCourierSelection()
        Dim count As Integer
        Dim index As Integer = -1
        If Not _Trans Is Nothing AndAlso Me.CurrentMode <> Mode.Add Then
            For count = 0 To Globals.theSystem.CourierCount - 1
                If Globals.theSystem.GetCourier(count).CourierCode = _Trans.CourierCode Then
                    index = count
                End If
            Next
            If index > -1 Then
                cboCourier.SelectedIndex = index
            End If
            LoadZone()
            LoadWeight()
            ' When courier, zone and weight are all selected, this recomputes txtCharge from the
            ' courier tables and txtPercent, replacing the UnitCharge that btnEdit_Click placed
            ' there.
            LoadChargePrice()
        End If
    End Sub

    ''' <summary>
    ''' Combo positions mirror theSystem's courier indices, which LoadChargePrice, LoadZone,
    ''' LoadWeight and ValidateRowEntry rely on when they call GetCourier with SelectedIndex.
    ''' </summary>
    Private Sub LoadCourier()
        For i As Integer = 0 To Globals.theSystem.CourierCount - 1
            cboCourier.Items.Add(Globals.theSystem.GetCourier(i).Name)
        Next
        If cboCourier.Items.Count > 0 Then
            ' Selecting the first courier raises cboCourier_SelectedIndexChanged, which loads
            ' zones, weights and the price.
            cboCourier.SelectedIndex = 0

        Else
            cboZone.Items.Clear()
            cboWeight.Items.Clear()
        End If
    End Sub
    Private Sub cboCourier_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCourier.SelectedIndexChanged
        If cboCourier.SelectedIndex > -1 Then
            LoadZone()
            LoadWeight()
            LoadChargePrice()
        End If
    End Sub

    ''' <summary>
    ''' Prices only when courier, zone and weight are all selected; otherwise txtCharge keeps its
    ''' text. GetChargePrice's result with SurchargeRate is rounded to two decimals for currencies
    ''' that use decimals, else floored: 12.347 becomes 12.35 or 12. Also caches _Courier,
    ''' _CourierZone and _CourierWeight for saving.
    ''' </summary>
    Private Sub LoadChargePrice()
        If cboCourier.SelectedIndex > -1 Then
            _Courier = Globals.theSystem.GetCourier(cboCourier.SelectedIndex)
            If cboZone.SelectedIndex > -1 Then
                _CourierZone = _Courier.GetCourierZone(cboZone.SelectedIndex)
                If cboWeight.SelectedIndex > -1 Then
                    _CourierWeight = _Courier.GetCourierWeight(cboWeight.SelectedIndex)
                    If _Courier.Country.Currency.UseDecimal Then
                        txtCharge.Text = CDec(Math.Round(_Courier.GetChargePrice(_Courier.GetCourierZone(cboZone.SelectedIndex), _Courier.GetCourierWeight(cboWeight.SelectedIndex), SurchargeRate), 2))
                    Else
                        txtCharge.Text = CDec(Math.Floor(_Courier.GetChargePrice(_Courier.GetCourierZone(cboZone.SelectedIndex), _Courier.GetCourierWeight(cboWeight.SelectedIndex), SurchargeRate)))
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The zone handler is detached while items are added and selected, so that selecting does not
    ''' reprice; callers price once afterwards. In edit mode the zone whose code matches _Trans is
    ''' chosen, otherwise the first, and the drop-down is sized to show every zone.
    ''' </summary>
    Private Sub LoadZone()
        cboZone.Items.Clear()
        If cboCourier.SelectedIndex > -1 Then
            RemoveHandler cboZone.SelectedIndexChanged, AddressOf cboZone_SelectedIndexChanged
            _Courier = Globals.theSystem.GetCourier(cboCourier.SelectedIndex)
            Dim i As Integer
            Dim index As Integer = -1
            For i = 0 To _Courier.ZoneCount - 1
                cboZone.Items.Add(_Courier.GetCourierZone(i).Description)
                If Not _Trans Is Nothing And Me.CurrentMode = Mode.Edit Then
                    If _Courier.GetCourierZone(i).ZoneCode = _Trans.ZoneCode Then
                        index = i
                    End If
                End If
            Next
            If index > -1 Then
                cboZone.SelectedIndex = index
                cboZone.MaxDropDownItems = cboZone.Items.Count

            Else
                If cboZone.Items.Count > 0 Then
                    cboZone.SelectedIndex = 0
                    cboZone.MaxDropDownItems = cboZone.Items.Count
                End If
            End If
            AddHandler cboZone.SelectedIndexChanged, AddressOf cboZone_SelectedIndexChanged
        End If
    End Sub
    Private Sub cboZone_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboZone.SelectedIndexChanged
        If cboZone.SelectedIndex > -1 Then
            LoadChargePrice()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as LoadZone for weights; the edit-mode match compares each weight
    ''' value with the transaction's WeightCode, and the combo lists the weight values themselves.
    ''' </summary>
    Private Sub LoadWeight()
        RemoveHandler cboWeight.SelectedIndexChanged, AddressOf cboWeight_SelectedIndexChanged
        cboWeight.Items.Clear()
        If cboCourier.SelectedIndex > -1 Then
            _Courier = Globals.theSystem.GetCourier(cboCourier.SelectedIndex)
            Dim i As Integer
            Dim index As Integer = -1
            For i = 0 To _Courier.WeightCount - 1
                cboWeight.Items.Add(_Courier.GetCourierWeight(i).Weight)
                If Not _Trans Is Nothing And Me.CurrentMode = Mode.Edit Then

                    If _Courier.GetCourierWeight(i).Weight = _Trans.WeightCode Then
                        index = i
                    End If
                End If
            Next
            If index > -1 Then
                cboWeight.SelectedIndex = index
            Else
                If cboWeight.Items.Count > 0 Then
                    cboWeight.SelectedIndex = 0
                End If
            End If
            AddHandler cboWeight.SelectedIndexChanged, AddressOf cboWeight_SelectedIndexChanged
        End If
    End Sub

    Private Sub cboWeight_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWeight.SelectedIndexChanged
        If cboWeight.SelectedIndex > -1 Then
            LoadChargePrice()
        End If
    End Sub

    Private Sub LoadSurcharge()
        Me.txtPercent.Text = 0
        Me.cboApplySurCharge.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The percent box is usable only while a surcharge is applied; switching either way reprices,
    ''' since SurchargeRate falls back to 1.0 without a surcharge.
    ''' </summary>
    Private Sub cboApplySurCharge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboApplySurCharge.SelectedIndexChanged
        Me.txtPercent.Enabled = Me.ApplySurcharge
        LoadChargePrice()
    End Sub

    ''' <summary>
    ''' A non-numeric percent keeps focus in the box through e.Cancel, but the price is still
    ''' recomputed; SurchargeRate reads the text with Val, which takes only its leading numeric
    ''' part.
    ''' </summary>
    Private Sub txtPercent_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPercent.Validating
        If Me.ApplySurcharge Then
            If Me.txtPercent.Text.Trim.Length <> 0 Then
                If Not IsNumeric(txtPercent.Text) Then
                    Me.StatusBarPanel1.Text = "Please enter numeric value"
                    e.Cancel = True
                End If
                LoadChargePrice()
            End If
        End If
    End Sub


    ''' <summary>
    ''' After an edit the client is cleared; after an add it is kept only when chkCopy is checked,
    ''' which also keeps description and reference for the next entry. Clearing txtClient raises
    ''' TextChanged, which drops _Client and the client name. The method always ends in add mode
    ''' with the client box unlocked.
    ''' </summary>
    Private Sub ResetTransactionRow()
        ''reset mode
        If Me.CurrentMode = 1 Then
            _Client = Nothing
            Me.txtClient.Text = ""
        End If
        If Not Me.chkCopy.Checked Then
            txtDescription.Text = ""
            txtReferenceNo.Text = ""
            Me.txtClient.Text = ""
        End If
        Me.CurrentMode = 0
        txtMode.Text = "NEW"
        Me.txtClient.ReadOnly = False
        Me.txtClient.Enabled = True
        Me.StatusBarPanel1.Text = "Enter Transaction"
        Me.chkDateFilter.Enabled = True
        Me.txtClient.SelectAll()
        Me.txtClient.Focus()
    End Sub

    Private Sub chkDateFilter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDateFilter.CheckedChanged
        Me.LoadTable()
    End Sub

    ''' <summary>
    ''' Moving to another grid cell while editing offers to save the pending edit and then returns
    ''' to add mode; declining leaves edit mode active.
    ''' </summary>
    Private Sub dgTransaction_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTransaction.CurrentCellChanged
        If dgTransaction.CurrentRowIndex > -1 Then
            dgTransaction.Select(dgTransaction.CurrentRowIndex)
            If (CurrentMode = 1) Then
                If OTIISMessageBox.Show("Update Transaction?", "Update Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    Me.UpdateTransaction()
                    Me.ResetTransactionRow()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the site culture to each column's formatting; because of the loop variable's type,
    ''' each column style must be a DataGridTextBoxColumn.
    ''' </summary>
    Private Sub FormatDataGrid()
        For Each ds As DataGridTableStyle In dgTransaction.TableStyles
            For Each dc As DataGridTextBoxColumn In ds.GridColumnStyles
                dc.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub SetLockTextBox()
        ' An empty context menu replaces the default one, so the charge box offers no right-click
        ' paste.
        txtCharge.ContextMenu = New ContextMenu()
    End Sub


    ''' <summary>
    ''' Seeds the search dialog with the typed code; on OK, the chosen client fills the code, the
    ''' name, the cached _Client and the description label's language. The dialog is disposed either
    ''' way.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmClient As New frmSelectClient
        frmClient.ShowAllClientsDialog(txtClient.Text)
        If frmClient.DialogResult = DialogResult.OK Then
            txtClient.Text = frmClient.Client.ClientCode
            txtClientName.Text = frmClient.Client.CompanyName
            _Client = frmClient.Client
            lblDesc.Text = "Desc (" + frmClient.Client.DefaultLanguage.LanguageName + ")"
        End If
        frmClient.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            Dim FormDesc As New frmDescription
            FormDesc.ShowDescription(txtDescription.Text)
            If FormDesc.DialogResult = Windows.Forms.DialogResult.OK Then
                txtDescription.Text = FormDesc.Desc
                txtDescription.SelectAll()
            End If
            FormDesc.Dispose()
        End If
    End Sub

    Private Sub frmCourierTransaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F2 abandons the current entry: it clears the client, returns to add mode and reloads the
        ' grid.
        If e.KeyCode = Keys.F2 Then
            _Client = Nothing
            txtClient.Text = ""
            txtClientName.Text = ""
            Me.ResetTransactionRow()
            Me.LoadTable()
        End If
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then
            txtClient.SelectAll()
        End If
    End Sub
    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim.Length = 0 Then
            txtClientName.Text = ""
            _Client = Nothing
            Me.lblDesc.Text = "Desc"
        End If
    End Sub

    ''' <summary>
    ''' A cached client that is suspended blocks leaving the box; one whose code still matches the
    ''' text needs nothing more, and otherwise it is discarded and looked up again. An empty code
    ''' reloads the grid for all clients; an unknown or terminated code only shows a status message
    ''' and leaves the grid unchanged; a found client filters the grid by its ClientID under the
    ''' same date filter as LoadTable. Unlike LoadTable, the new view does not copy the previous
    ''' sort.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If Not _Client Is Nothing Then
            If _Client.Suspend Then
                StatusBarPanel1.Text = "This client is currently suspended"
                e.Cancel = True
                Exit Sub
            End If
            If _Client.ClientCode.ToUpper = txtClient.Text.Trim.ToUpper Then
                Exit Sub
            End If
            _Client = Nothing
            Me.txtClientName.Text = ""

        End If
        If txtClient.Text.Trim.Length <= 0 Then
            theView.Dispose()
            If chkDateFilter.Checked Then
                theView = Globals.CurrentSite.GetAllCourierTransactions(dtpTrans.Value, "")
            Else
                theView = Globals.CurrentSite.GetAllCourierTransactions("")
            End If
            e.Cancel = False
        Else
            _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClientName.Text = ""
                ' Exits without e.Cancel, so focus can still leave the box; ValidateRowEntry
                ' repeats the lookup before saving.
                Exit Sub
            ElseIf _Client.Terminated Then
                StatusBarPanel1.Text = "This client is currently suspended"
                txtClient.SelectAll()
                Exit Sub
            Else
                theView.Dispose()
                If chkDateFilter.Checked Then
                    theView = Globals.CurrentSite.GetAllCourierTransactions(dtpTrans.Value, _Client.ClientID)

                Else
                    theView = Globals.CurrentSite.GetAllCourierTransactions(_Client.ClientID)
                End If
                Me.lblDesc.Text = "Desc (" & _Client.DefaultLanguage.LanguageName & ")"
            End If
        End If
        Me.dgTransaction.DataSource = theView

    End Sub

    Private Sub txtClient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Leave
        ' Codes are kept in uppercase; lookups also uppercase the trimmed text.
        txtClient.Text = txtClient.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Relies on ValidateRowEntry having just refreshed _Client, _Courier, _CourierZone and
    ''' _CourierWeight. The typed charge is not passed; the courier, zone, weight and SurchargeRate
    ''' multiplier are.
    ''' </summary>
    Private Sub AddTransaction()
        Dim NewTran As Transaction
        NewTran = Globals.CurrentSite.AddTransaction(_Item, _Client, Qty, TransDate, txtDescription.Text, _Courier, _CourierZone, _CourierWeight, SurchargeRate, Me.txtReferenceNo.Text)
    End Sub

    ''' <summary>
    ''' Writes the form's values back into the loaded transaction, stamping the user and the server
    ''' time; _CourierZone and _CourierWeight must already be set, which a True result from
    ''' ValidateRowEntry ensures.
    ''' </summary>
    Private Sub UpdateTransaction()
        If Not _Trans Is Nothing Then
            _Trans.UnitQty = Qty
            _Trans.Item = _Item
            _Trans.Description = txtDescription.Text
            _Trans.SupplierReferenceNo = Me.txtReferenceNo.Text
            _Trans.UpdatedBy = Globals.CurrentUser.Username
            _Trans.LastUpdated = OTIISSystemLib.Globals.OTIISServerTime
            _Trans.Courier(_CourierZone.ZoneCode, _CourierWeight.Weight) = _Courier
            _Trans.UnitCharge = Charge
            _Trans.TransDate = TransDate
        End If
    End Sub

    ''' <summary>
    ''' Leaving the charge box is the commit point: a valid row is updated after confirmation in
    ''' edit mode, or added at once in add mode, and the form returns to add mode either way, even
    ''' when the update is declined.
    ''' </summary>
    Private Sub txtCharge_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharge.Validated
        If ValidateRowEntry() Then
            If CurrentMode = 1 Then
                If (OTIISMessageBox.Show("Update Transaction?", "Update Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes) Then
                    UpdateTransaction()
                End If
            ElseIf CurrentMode = 0 Then
                AddTransaction()
            End If
            Me.ResetTransactionRow()
        End If
    End Sub

    Private Sub txtBilling_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If ValidateRowEntry() Then
                If CurrentMode = 1 Then
                    UpdateTransaction()
                ElseIf CurrentMode = 0 Then
                    AddTransaction()
                End If
                Me.ResetTransactionRow()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole charge on focus or click, so typing replaces it.
    ''' </summary>
    Private Sub txtTextField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCharge.GotFocus, txtCharge.Click
        If TypeOf (sender) Is TextBox Then
            CType(sender, TextBox).SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in this order and stop at the first failure, which sets a status message and
    ''' focuses the control to correct. A pass re-fetches _Client by its uppercased code and caches
    ''' the selected courier, zone and weight objects that AddTransaction and UpdateTransaction use.
    ''' </summary>
    Private Function ValidateRowEntry() As Boolean

        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please select a Client for a transaction"
            txtClient.Focus()
            Return False
        ElseIf _Item Is Nothing Then
            StatusBarPanel1.Text = "Item not available or not registered in the System"
            Return False
        End If

        _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the System"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        ElseIf _Client.Suspend Then
            StatusBarPanel1.Text = "This client is currently suspended"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If

        If Charge <= 0 Then
            StatusBarPanel1.Text = "Charge must be positive numeric value"
            Me.txtCharge.SelectAll()
            Me.txtCharge.Focus()
            Return False
        End If


        If Me.txtReferenceNo.Text.Trim.Length <= 0 Then
            StatusBarPanel1.Text = "Please enter Reference No (Invoice No from the Courier)"
            Me.txtReferenceNo.SelectAll()
            Me.txtReferenceNo.Focus()
            Return False
        End If

        If Me.cboCourier.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select courier"
            Me.cboCourier.Focus()
            Return False
        Else
            _Courier = Globals.theSystem.GetCourier(cboCourier.SelectedIndex)
        End If

        If cboZone.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select zone"
            Me.cboZone.Focus()
            Return False
        Else
            _CourierZone = _Courier.GetCourierZone(cboZone.SelectedIndex)
        End If

        If cboWeight.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select weight"
            Me.cboWeight.Focus()
            Return False
        Else
            _CourierWeight = _Courier.GetCourierWeight(cboWeight.SelectedIndex)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Blocks every key when the item is missing or does not allow discounts; otherwise
    ''' ValidateDecimalKeyPress decides, and a rejected key shows a status message.
    ''' </summary>
    Private Sub txtCharge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCharge.KeyPress
        If _Item Is Nothing Then
            StatusBarPanel1.Text = OTIISItemType.CourierCharge.ToString + " is not available in current working site, Please contact your local support team"
            e.Handled = True
        ElseIf Not _Item.AllowDiscount Then            ' See if Item Discount is Allow
            StatusBarPanel1.Text = "The charge price of this item cannot be altered"
            e.Handled = True
        Else
            ValidateDecimalKeyPress(sender, e, False)
            If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
        End If

    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub

    ''' <summary>
    ''' Allows digits, one minus sign, one site decimal separator, and Backspace, KeyDelete and
    ''' Enter; any other key is swallowed. For example, with 12.5 already typed and a period as
    ''' separator, a second period is blocked because InStr finds the first.
    ''' </summary>
    Private Sub txtPercent_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPercent.KeyPress
        Select Case e.KeyChar
            Case "0" To "9" : e.Handled = False
            Case "-"
                If InStr(CType(sender, TextBox).Text, "-") > 0 Then
                    e.Handled = True
                Else
                    e.Handled = False
                End If
            Case Globals.CurrentSite.CurrencyDecimalSeparator
                e.Handled = InStr(sender.Text, Globals.CurrentSite.CurrencyDecimalSeparator) > 0
            Case ChrW(Keys.Back), ChrW(KeyDelete), ChrW(Keys.Enter) : e.Handled = False
            Case Else : e.Handled = True
        End Select
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The grid's current row index is used directly as the index into theView, its DataSource.
    ''' Rows dated before dtpTrans.MinDate are refused; because CurrentMode is already Edit at that
    ''' point, ResetTransactionRow also clears the client. _Client is not set here; ValidateRowEntry
    ''' looks it up from txtClient before any save.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dgTransaction.CurrentRowIndex > -1 Then
            CurrentMode = Mode.Edit
            txtMode.Text = "EDIT"
            _Trans = New Transaction(theView.Item(dgTransaction.CurrentRowIndex).Row)
            If _Trans.TransDate < dtpTrans.MinDate Then
                _Trans = Nothing
                Me.ResetTransactionRow()
                StatusBarPanel1.Text = "This transaction is in the previous period and cannot be modifiled"
                Exit Sub
            End If
            If Not _Trans Is Nothing Then
                txtClient.Text = _Trans.Client.ClientCode
                txtClientName.Text = _Trans.Client.CompanyName
                txtClient.Enabled = False
                txtCharge.Text = _Trans.UnitCharge
                txtDescription.Text = _Trans.Description
                Me.txtReferenceNo.Text = _Trans.SupplierReferenceNo
                Me.txtPercent.Text = _Trans.SurchargeRate
                If Not _Item Is Nothing Then
                    txtCharge.ReadOnly = Not _Item.AllowDiscount
                End If

            End If
            ' Selects the transaction's courier, zone and weight, which reprices txtCharge from
            ' the tables.
            SetCourierSelection()
            ' The date filter stays locked until ResetTransactionRow enables it again.
            chkDateFilter.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Uses the same grid-to-view indexing and period check as btnEdit_Click. After the prompt, the
    ''' form returns to add mode with a zero charge whether or not the row was deleted.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim trans As Transaction
        If dgTransaction.CurrentRowIndex > -1 Then
            trans = New Transaction(theView.Item(dgTransaction.CurrentRowIndex).Row)
            If trans.TransDate < dtpTrans.MinDate Then
                StatusBarPanel1.Text = "This transaction is in the previous period and cannot be modifiled"
                Exit Sub
            End If
            If OTIISMessageBox.Show("Are you sure to delete the selected transaction?", "Delete Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                trans.Delete()
            End If
            Me.CurrentMode = Mode.Add
            Me.ResetTransactionRow()
            Me.txtCharge.Text = 0
        Else
            StatusBarPanel1.Text = "No current transaction records were found in the system"
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Only abandons an edit. Because the mode is set to 0 first, ResetTransactionRow skips its
    ''' edit-mode branch, so the client is cleared only when chkCopy is unchecked.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Me.CurrentMode = 1 Then
            ''reset mode
            Me.CurrentMode = 0
            Me.ResetTransactionRow()
            Me.txtCharge.Text = 0
        End If

    End Sub

    Private Sub frmCourierTransaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Add and Edit take the default values 0 and 1, which the literal comparisons with CurrentMode
    ''' elsewhere depend on.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum
End Class
