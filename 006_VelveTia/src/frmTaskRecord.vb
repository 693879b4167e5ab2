' Edits one existing task record in a form. A caller passes a Task to ShowEdit or
' ShowEditForPreview, which copy its fields into the text boxes, fill the group list and show the
' form without blocking. Item, client and sub-client codes are checked against CurrentSite when
' focus leaves a box, or picked through search dialogs opened by button, Alt+Z or F5. Changing the
' unit or the price recomputes the billing amount. Nothing is written back to the Task until OK
' passes ValidateEntry, and in preview mode OK then has the client refresh its preview data.
Option Explicit On 
Imports OTIISSystemLib
Public Class frmTaskRecord

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


#Region "Declaration"
    ''' <summary>
    ''' The record being edited. Only btnOK_Click writes to it, so closing by Cancel leaves it
    ''' unchanged.
    ''' </summary>
    Private _TaskRecord As Task
    ''' <summary>
    ''' _Client and _Item hold the last lookup results and are overwritten by validation, searches
    ''' and GetTaskTimerPrice. ValidateEntry looks both up again just before OK copies them into the
    ''' record.
    ''' </summary>
    Private _Client As Client
    Private _Item As AvailableItem
    ''' <summary>
    ''' Set by the Show method used; only PreviewUpdate makes OK call UpdatePreviewData.
    ''' </summary>
    Private _CurrentMode As Mode
    Private Enum Mode
        PreviewUpdate
        Normal
    End Enum
#End Region


#Region "Property"
    ''' <summary>
    ''' Reading this property also replaces _Item with a fresh lookup of the typed code. With no
    ''' group selected it returns the item's current price; otherwise it returns the price for the
    ''' selected group. The combo index can be passed straight to GetTaskTimerGroup because
    ''' LoadTaskTimerGroup fills the list in TaskTimerGroups order.
    ''' </summary>
    Private ReadOnly Property GetTaskTimerPrice() As Decimal
        Get
            _Item = CurrentSite.GetAvailableItemByCode(txtItemCode.Text.Trim.ToUpper)

            If _Item Is Nothing Then
                Return 0
            Else
                If cboGroup.SelectedIndex <= -1 Then
                    Return _Item.CurrentPrice
                Else
                    Return _Item.GetTaskTimerPrice(theSystem.GetTaskTimerGroup(cboGroup.SelectedIndex))
                End If
            End If
        End Get
    End Property
    Private ReadOnly Property UnitPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtUnitPrice.Text.Trim)
        End Get
    End Property
    ''' <summary>
    ''' Val reads the leading number and ignores trailing text, so "3abc" gives 3. The Integer
    ''' conversion rounds "2.5" to 2, because VB rounds halves to even.
    ''' </summary>
    Private ReadOnly Property Unit() As Decimal
        Get
            Return CType(Val(txtUnit.Text.Trim), Integer)
        End Get
    End Property
#End Region


#Region "Public Method"
    ''' <summary>
    ''' Differs from ShowEdit only in setting the mode to PreviewUpdate.
    ''' </summary>
    Friend Sub ShowEditForPreview(ByVal aTask As Task)
        _TaskRecord = aTask
        _CurrentMode = Mode.PreviewUpdate
        With _TaskRecord
            txtUsername.Text = .Username
            txtClient.Text = .ClientCode
            txtSubClient.Text = .SubclientCode
            txtItemCode.Text = .ItemCode
            txtDuration.Text = .Duration.ToString
            ' Setting the unit and price boxes fires their TextChanged handlers, which recompute
            ' the billing amount. The stored BillingAmt is then written over that result, so the
            ' saved figure shows until the user edits a value.
            txtUnit.Text = .Unit
            txtUnitPrice.Text = .UnitCharge
            txtBillingAmt.Text = .BillingAmt
            txtDescription.Text = .Description
            txtOriginalUnit.Text = .OriginalUnit
            dtpTrans.Value = .TransDate
            LoadTaskTimerGroup()
            ' Attached only after LoadTaskTimerGroup has chosen the initial group. That first
            ' selection therefore does not replace the record's saved unit charge with a list
            ' price.
            AddHandler cboGroup.SelectedIndexChanged, AddressOf cboGroup_SelectedIndexChanged
        End With
        StatusBarPanel1.Text = "Edit Task Record"
        Me.Show()
        txtUnit.SelectAll()
        txtUnit.Focus()
    End Sub
    Friend Sub ShowEdit(ByVal aTask As Task)
        _TaskRecord = aTask
        _CurrentMode = Mode.Normal
        With _TaskRecord
            txtUsername.Text = .Username
            txtClient.Text = .ClientCode
            txtSubClient.Text = .SubclientCode
            txtItemCode.Text = .ItemCode
            txtDuration.Text = .Duration.ToString
            txtUnit.Text = .Unit
            txtUnitPrice.Text = .UnitCharge
            txtBillingAmt.Text = .BillingAmt
            txtDescription.Text = .Description
            txtOriginalUnit.Text = .OriginalUnit
            dtpTrans.Value = .TransDate
            LoadTaskTimerGroup()
            AddHandler cboGroup.SelectedIndexChanged, AddressOf cboGroup_SelectedIndexChanged
        End With
        StatusBarPanel1.Text = "Edit Task Record"
        Me.Show()
        txtUnit.SelectAll()
        txtUnit.Focus()
    End Sub
#End Region


#Region "Private Method"
    Private Sub SetLockTextBox()
        ' An empty ContextMenu replaces the default cut, copy and paste menu, so right-clicking
        ' these boxes offers no paste.
        txtUnitPrice.ContextMenu = New ContextMenu
        txtUnit.ContextMenu = New ContextMenu
    End Sub
    Private Sub LoadTaskTimerGroup()
        Dim aTaskTimerGroup As TaskTimerGroup
        Dim lUser As User
        cboGroup.Items.Clear()
        For Each aTaskTimerGroup In theSystem.TaskTimerGroups
            cboGroup.Items.Add(aTaskTimerGroup.Description)
        Next
        lUser = theSystem.GetUser(_TaskRecord.Username)
        ' Prefers the group assigned to the record's user. Failing that, it selects the first
        ' group if there is any; with no groups the selection stays at -1.
        If Not lUser Is Nothing AndAlso Not lUser.TaskTimerGroup Is Nothing Then cboGroup.SelectedItem = lUser.TaskTimerGroup.Description Else If cboGroup.Items.Count > 0 Then cboGroup.SelectedIndex = 0
    End Sub
    Private Sub cboGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Writing the price fires txtUnitPrice_TextChanged, so the billing amount follows the new
        ' group price.
        If cboGroup.SelectedIndex > -1 Then txtUnitPrice.Text = CType(GetTaskTimerPrice, String)
    End Sub
    Private Sub txtUnit_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnit.TextChanged
        If txtUnit.Text.Trim.Length <> 0 Then Me.UpdateBillingAmt()
    End Sub
    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmSelectClient As New frmSelectClient
        ' The current text is passed in, presumably to seed the client search.
        frmSelectClient.ShowAllClientsDialog(txtClient.Text.Trim)
        If frmSelectClient.DialogResult = DialogResult.OK Then
            _Client = frmSelectClient.Client
            txtClient.Text = frmSelectClient.Client.ClientCode
            ' _Client is already set from the dialog, so calling Validated uppercases the shown
            ' code just as leaving the box would.
            Call txtClient_Validated(sender, e)
        End If
        frmSelectClient.Dispose()
        txtClient.Focus()
    End Sub
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then Call btnSearchClient_Click(sender, e) Else If e.KeyCode = Keys.F5 Then Call btnSearchClient_Click(sender, e)
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim frmSearchItem As New frmSearchItem
        Dim aSearchString As String = ""
        ' A code that already matches an item is not passed on, so the dialog opens unfiltered.
        ' Only an unknown code is used as the search text.
        If CurrentSite.GetAvailableItemByCode(txtItemCode.Text.Trim) Is Nothing Then aSearchString = txtItemCode.Text.Trim
        frmSearchItem.ShowAllTaskTimerItems(aSearchString)
        If frmSearchItem.DialogResult = DialogResult.OK Then
            _Item = frmSearchItem.SelectedItem
            txtItemCode.Text = _Item.ItemCode
            ' GetTaskTimerPrice looks the selected code up again and takes the price for the
            ' current group.
            txtUnitPrice.Text = CType(GetTaskTimerPrice, String)
            txtItemCode.SelectAll()
        End If
        frmSearchItem.Dispose()
        txtItemCode.Focus()
    End Sub
    Private Sub txtItemCode_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtItemCode.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then Call btnSearchItem_Click(sender, e)
        If e.KeyCode = Keys.F5 Then Call btnSearchItem_Click(sender, e)
    End Sub
    Private Sub btnSearchSub_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchSub.Click
        Dim frmSearch As frmSearch = New frmSearch
        ' Sub-clients can only be listed for a client whose code resolves. Otherwise the user is
        ' sent back to the client box and no dialog opens.
        Dim lClient As Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If Not (lClient Is Nothing) Then
            If txtSubClient.Text.Trim.Length > 0 Then
                frmSearch.ShowAllSubClient(lClient, txtSubClient.Text.Trim)
            Else
                frmSearch.ShowAllSubClient(lClient)
            End If
        Else
            StatusBarPanel1.Text = "Please select a client before searching sub client"
            Beep()
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Sub
        End If
        If frmSearch.DialogResult = DialogResult.OK Then
            txtSubClient.Text = frmSearch.SubClient.SubClientCode
        End If
        frmSearch.Dispose()
    End Sub
    Private Sub txtSubClient_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtSubClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then Call btnSearchSub_Click(sender, e)
        If e.KeyCode = Keys.F5 Then Call btnSearchSub_Click(sender, e)
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then txtClient.SelectAll()
    End Sub
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' Cleared first so that a blank or unknown code leaves no earlier client behind. This
        ' handler never cancels, so focus can leave even when the code is not found.
        _Client = Nothing
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
            Exit Sub
        End If
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
        If _Client Is Nothing Then StatusBarPanel1.Text = "Client not found in the System"
    End Sub
    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        ' Uppercases only codes that resolved, so an unknown code keeps the typed casing.
        If Not _Client Is Nothing Then txtClient.Text = txtClient.Text.ToUpper
    End Sub
    Private Sub txtItemCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCode.GotFocus
        If txtItemCode.Text.Trim.Length > 0 Then txtItemCode.SelectAll()
    End Sub
    ''' <summary>
    ''' Unlike client validation, this cancels on an unknown code or on an item that is not a
    ''' task-timer item, which keeps focus in the box. A rejected non-task-timer item also clears
    ''' _Item. A blank code is allowed here and is caught later by ValidateEntry.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItemCode.Validating
        If txtItemCode.Text.Trim.Length = 0 Then
            e.Cancel = False
        Else
            _Item = CurrentSite.GetAvailableItemByCode(txtItemCode.Text.Trim.ToUpper)
            If _Item Is Nothing Then
                StatusBarPanel1.Text = "Item not available or not registered in the System"
                txtItemCode.SelectAll()
                e.Cancel = True
            Else
                If _Item.IsTaskTimerItem Then
                    ' The record's item is not set here; OK assigns it from _Item.
                    txtItemCode.Text = _Item.ItemCode
                    e.Cancel = False
                Else
                    StatusBarPanel1.Text = _Item.ItemName & " is not a Task Timer Item"
                    txtItemCode.SelectAll()
                    _Item = Nothing
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
    Private Sub txtUnitPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnitPrice.TextChanged
        Call UpdateBillingAmt()
    End Sub
    Private Sub txtUnitPrice_TextAlignChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnitPrice.TextAlignChanged
        ' Also recalculates when the price box's alignment changes.
        Call UpdateBillingAmt()
    End Sub
    Private Sub UpdateBillingAmt()
        ' The price is multiplied by the integer unit before CalculateDecimalVal is applied. For
        ' example, a price of 12.50 and a unit of 3 pass 37.5.
        txtBillingAmt.Text = CType(CurrentSite.CalculateDecimalVal(UnitPrice * Unit), String)
    End Sub
    ''' <summary>
    ''' Selecting the whole text on click or focus lets a typed value replace the old one in the
    ''' unit and price boxes.
    ''' </summary>
    Private Sub txtTextField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnit.Click, txtUnitPrice.Click, txtUnit.GotFocus, txtUnitPrice.GotFocus
        If TypeOf sender Is TextBox Then CType(sender, TextBox).SelectAll()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.ValidateEntry() Then
            ' Every assigned value comes from lookups that ValidateEntry has just refreshed, so
            ' _Item and _Client match the codes on screen.
            _TaskRecord.Item = _Item
            _TaskRecord.Unit = CType(Me.Unit, Integer)
            _TaskRecord.UnitCharge = Me.UnitPrice
            _TaskRecord.Description = txtDescription.Text
            _TaskRecord.Client = _Client
            ' The sub-client is resolved through the client just validated, using the uppercased
            ' code.
            _TaskRecord.SubClient = _Client.GetSubClient(txtSubClient.Text.Trim.ToUpper)
            ' Takes only the date part, dropping the picker's time of day.
            _TaskRecord.TransDate = dtpTrans.Value.Date
            ' Runs after the record is updated so that the refreshed preview reflects the new
            ' values.
            UpdatePreviewInvoice()
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Sub UpdatePreviewInvoice()
        If _CurrentMode = Mode.PreviewUpdate Then
            _Client.UpdatePreviewData()
        End If
    End Sub
    ''' <summary>
    ''' Checks run in order: item code present, item exists, client code present, client exists,
    ''' unit present, numeric and not negative. The first failure shows a status message, moves
    ''' focus to its box and returns False. A unit of 0 passes, while "abc" stops at the IsNumeric
    ''' check.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtItemCode.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Item Code cannot be blank"
            txtItemCode.Focus()
            Return False
        Else
            _Item = CurrentSite.GetAvailableItemByCode(txtItemCode.Text.Trim)
            If _Item Is Nothing Then
                StatusBarPanel1.Text = "Item code could not found in the system"
                txtItemCode.SelectAll()
                txtItemCode.Focus()
                Return False
            ElseIf txtClient.Text.Trim.Length = 0 Then
                StatusBarPanel1.Text = "Client Code cannot be blank"
                txtClient.Focus()
                Return False
            Else
                _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
                If _Client Is Nothing Then
                    StatusBarPanel1.Text = "Client Code could not found in the system"
                    txtClient.SelectAll()
                    txtClient.Focus()
                    Return False
                ElseIf txtUnit.Text.Trim.Length = 0 Then
                    StatusBarPanel1.Text = "Unit Value cannot be blank"
                    txtUnit.Focus()
                    Return False
                ElseIf Not IsNumeric(txtUnit.Text.Trim) Then
                    StatusBarPanel1.Text = "Unit Value must be numeric value"
                    txtUnit.Focus()
                    Return False
                ElseIf Not (Val(txtUnit.Text.Trim) >= 0) Then
                    StatusBarPanel1.Text = "Unit Value must be greater than or equal to 1"
                    txtUnit.Focus()
                    Return False
                Else
                    Return True
                End If
            End If
        End If
    End Function
    Private Sub txtUnit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUnit.KeyPress
        Call ValidateIntegerKeyPress(sender, e)
        ' When the shared validator marks the key as handled, the character is not entered and a
        ' hint appears in the status bar.
        If e.Handled Then StatusBarPanel1.Text = "Please enter positive integer value"
    End Sub
    Private Sub txtUnitPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUnitPrice.KeyPress
        Call ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub
#End Region


End Class
