' Collects a new Smart Office connection allocation for one client: VLAN, item, prices, quantity,
' connection counts and charge period. ShowAdd fills the controls from the client and shows the
' form. The VLAN and item boxes are checked when focus leaves them, and either box can be filled
' through a lookup dialog. OK runs ValidateEntry, which ends in CheckVLANAvailability, then
' GenerateNewSmartOffice turns the choices into one or two charge records on the client. _VLAN and
' _Item are shared state, set by the lookups and validation and read when the records are added.
Imports OTIISSystemLib

Partial Class frmAllocateSmartOffice

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Set only by ShowAdd, so ShowAdd must run before any handler, because validation reads its
    ''' ClientID.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client
    Private _SmartOffice As OTIISSystemLib.SmartOffice
    Private WithEvents theView As DataView 'Data View Object

    ''' <summary>
    ''' Resolved from the VLAN box text in txtVLAN_Validating, ValidateEntry and btnOK_Click. It is
    ''' cleared when the VLAN is active for another client.
    ''' </summary>
    Private _VLAN As OTIISSystemLib.VLAN
    ''' <summary>
    ''' The cached item. It is looked up again only when the item box text no longer matches its
    ''' ItemCode, so repeated validation of the same code skips the lookup.
    ''' </summary>
    Private _Item As OTIISSystemLib.AvailableItem

    Private ReadOnly Property StartDate() As Date
        Get
            Return dtpStart.Value.Date
        End Get
    End Property
    Private ReadOnly Property EndDate() As Date
        Get
            Return dtpEnd.Value.Date
        End Get
    End Property
    ''' <summary>
    ''' Val reads the leading number and gives 0 when the text starts with no digit, so "12abc"
    ''' yields 12 and "" yields 0.
    ''' </summary>
    Private ReadOnly Property NoOfConnection() As Integer
        Get
            Return Val(txtConnection.Text.Trim())
        End Get
    End Property
    Private ReadOnly Property VPNConnection() As Integer
        Get
            Return Val(txtVPN.Text.Trim())
        End Get
    End Property
    ''' <summary>
    ''' A non-numeric entry becomes 0 here, which ValidateEntry rejects before it checks IsNumeric.
    ''' </summary>
    Private ReadOnly Property Qty() As Integer
        Get
            Return Val(txtQty.Text.Trim())
        End Get
    End Property
    ''' <summary>
    ''' ValidateEntry confirms the text is numeric before this is read on OK.
    ''' </summary>
    Private ReadOnly Property Price() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtListPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property Note() As String
        Get
            Return txtNote.Text
        End Get
    End Property
    Friend Overloads Sub ShowAdd(ByVal aClient As OTIISSystemLib.Client)

        _Client = aClient
        StatusBarPanel1.Text = "Select VLAN for new Smart Office Connection"

        txtVLAN.Text = ""
        ' _Item is Nothing on a fresh form. If an earlier search on this instance set it, its code
        ' and current price are shown again. Otherwise the item fields are blanked.
        If _Item IsNot Nothing Then
            txtItem.Text = _Item.ItemCode
            txtItemName.Text = _Item.ItemName
            txtListPrice.Text = _Item.CurrentPrice()
            txtPrice.Text = _Item.CurrentPrice()
            txtChargeUnit.Text = _Item.ChargeUnit.Description
        Else
            txtItem.Text = ""
            txtItemName.Text = ""
            txtListPrice.Text = ""
            txtPrice.Text = ""
            txtChargeUnit.Text = ""
            txtChargeUnit.Text = ""
        End If
        ' Defaults of one standard and no VPN connection. When the client already has allocations,
        ' its primary VLAN and that VLAN's counts replace these defaults.
        txtConnection.Text = 1
        txtVPN.Text = 0
        If _Client.SmartOfficeAllocationCount > 0 Then
            txtVLAN.Text = _Client.GetPrimaryVLAN
            txtConnection.Text = _Client.GetNoOfConnectionOnVLAN(txtVLAN.Text)
            txtVPN.Text = _Client.GetNoOfVPNConnectionOnVLAN(txtVLAN.Text)
        End If

        dtpStart.Value = OTIISServerTime()

        ' The default end is the last day of the month-long period from today: a start on 15 Mar
        ' gives 15 Apr minus one day, so 14 Apr.
        dtpEnd.Value = OTIISServerTime().AddMonths(1).AddDays(-1).Date

        ' rbtnYes is set after chkCurrent, so a CheckedChanged event raised here, which selects
        ' No, does not override the Yes default.
        chkCurrent.Checked = True
        rbtnYes.Checked = True
        rbtnNo.Checked = False
        lblCode.Text = _Client.ClientCode
        lblClientName.Text = _Client.CompanyName

        txtNote.Text = ""
        txtQty.Text = 1
        StatusBarPanel1.Text = ""
        chkMarkUp.Checked = True
        dtpStart.Focus()
        MyBase.Show()
    End Sub

#Region "VLAN Code"

    ''' <summary>
    ''' Checking the box makes the charge open-ended, so the end date is disabled and the separate
    ''' first-month charge is switched off.
    ''' </summary>
    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpEnd.Enabled = Not chkCurrent.Checked
        If chkCurrent.Checked Then
            rbtnYes.Checked = False
            rbtnNo.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Only an OK result copies the chosen VLAN number. Focus then goes back to the box, so
    ''' txtVLAN_Validating checks the value when the user leaves it.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim mForm As New frmSelectAvailableVLAN
        mForm.ShowVLAN()
        If mForm.DialogResult = Windows.Forms.DialogResult.OK Then
            txtVLAN.Text = mForm.VLAN.VLAN
        End If
        txtVLAN.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z and F5 both open the VLAN lookup.
    ''' </summary>
    Private Sub txtVLAN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVLAN.KeyDown

        If e.Alt And e.KeyCode = Keys.Z Then
            btnSelect_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSelect_Click(sender, e)
        End If
    End Sub
    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown

        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchItem_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Both price and list price start at the item's current price, and only the price box is meant
    ''' for editing. An OK result with no selected item clears the item fields.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim mForm As New frmSearchItem
        mForm.ShowAllSmartOfficeItems()
        If mForm.DialogResult = Windows.Forms.DialogResult.OK Then
            _Item = mForm.SelectedItem
            If _Item IsNot Nothing Then
                txtPrice.Text = _Item.CurrentPrice
                txtListPrice.Text = _Item.CurrentPrice
                txtItem.Text = _Item.ItemCode
                txtItemName.Text = _Item.ItemName
                txtChargeUnit.Text = _Item.ChargeUnit.Description
            Else
                txtItem.Text = ""
                txtItemName.Text = ""
                txtListPrice.Text = ""
                txtPrice.Text = ""
                txtChargeUnit.Text = ""
            End If
        End If

        txtItem.Focus()

    End Sub
    ''' <summary>
    ''' An empty box passes here and is checked again on OK. Setting e.Cancel keeps focus in the box
    ''' until the entry is fixed.
    ''' </summary>
    Private Sub txtVLAN_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVLAN.Validating
        If txtVLAN.Text.Trim.Length = 0 Then Exit Sub
        If CurrentSite.GetVLAN(txtVLAN.Text.Trim()) Is Nothing Then
            e.Cancel = True
            txtVLAN.SelectAll()
            StatusBarPanel1.Text = "Invalid VLAN No"
        Else
            _VLAN = CurrentSite.GetVLAN(txtVLAN.Text.Trim())
            ' A VLAN with no active allocation, or one held by this same client, is accepted. One
            ' held by another client is rejected and the box is cleared.
            If _VLAN.GetActiveVLAN IsNot Nothing Then
                If _VLAN.GetActiveVLAN.ClientID <> _Client.ClientID Then
                    e.Cancel = True
                    txtVLAN.SelectAll()
                    StatusBarPanel1.Text = "VLAN " & _VLAN.VLAN & " is being used by " & _VLAN.GetActiveVLAN.ClientID
                    _VLAN = Nothing
                    txtVLAN.Text = ""
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only checks that the code exists. The item type is checked in ValidateEntry.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        If txtItem.Text.Trim.Length = 0 Then Exit Sub
        If _Item Is Nothing OrElse _Item.ItemCode <> txtItem.Text.Trim Then
            _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
        End If
        If _Item Is Nothing Then
            e.Cancel = True
            txtItem.SelectAll()
            StatusBarPanel1.Text = "Invalid Item Code"
        Else
            txtPrice.Text = _Item.CurrentPrice
            txtListPrice.Text = _Item.CurrentPrice
            txtChargeUnit.Text = _Item.ChargeUnit.Description

        End If
    End Sub
    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ValidateEntry already resolved _VLAN. If adding the records throws, the message is shown
        ' and the form stays open with its entries kept.
        If ValidateEntry() = False Then Exit Sub
        _VLAN = CurrentSite.GetVLAN(txtVLAN.Text.Trim())
        Try
            GenerateNewSmartOffice()
        Catch ex As Exception
            OTIISMessageBox.Show(ex.Message, "Smart Office Allocation", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' The first month ends on M = StartDate + 1 month - 1 day; for a start on 10 Jan, M is 9 Feb.
    ''' With a first-month charge and an open end, a first-month record is added plus an open
    ''' connection from 10 Feb. With an end of 31 Jan (before M), one ranged connection is added.
    ''' With an end of 9 Feb, only the first-month record is added. With an end of 30 Apr, the
    ''' first-month record is added plus a connection from 10 Feb to 30 Apr. Without a first-month
    ''' charge, one open or ranged connection is added.
    ''' </summary>
    Private Sub GenerateNewSmartOffice()
        If rbtnYes.Checked Then
            If chkCurrent.Checked Then
                _Client.AddSmartOfficeForFirstMonth(_VLAN, _Item, StartDate, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note & " First Month Charge")
                _Client.AddSmartOfficeConnection(_VLAN, _Item, StartDate.AddMonths(1).Date, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note, chkMarkUp.Checked)
            Else
                If EndDate < StartDate.AddMonths(1).AddDays(-1) Then
                    _Client.AddSmartOfficeConnection(_VLAN, _Item, StartDate, EndDate, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note, chkMarkUp.Checked)
                ElseIf EndDate = StartDate.AddMonths(1).AddDays(-1) Then
                    _Client.AddSmartOfficeForFirstMonth(_VLAN, _Item, StartDate, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note & " First Month Charge")
                Else
                    _Client.AddSmartOfficeForFirstMonth(_VLAN, _Item, StartDate, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note & " First Month Charge")
                    _Client.AddSmartOfficeConnection(_VLAN, _Item, StartDate.AddMonths(1).Date, EndDate, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note, chkMarkUp.Checked)
                End If
            End If
        Else
            If chkCurrent.Checked Then
                _Client.AddSmartOfficeConnection(_VLAN, _Item, StartDate, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note, chkMarkUp.Checked)
            Else
                _Client.AddSmartOfficeConnection(_VLAN, _Item, StartDate, EndDate, Price, ListPrice, Qty, NoOfConnection, VPNConnection, Note, chkMarkUp.Checked)
            End If
        End If
        ' The connection counts are written to the active VLAN allocation only when one exists
        ' after the records are added.
        If _VLAN.GetActiveVLAN IsNot Nothing Then
            _VLAN.GetActiveVLAN.NoOfStandardConnection = NoOfConnection
            _VLAN.GetActiveVLAN.NoOfVPNConnection = VPNConnection
        End If
    End Sub
    ''' <summary>
    ''' The checks run in order, and the first failure shows its message, focuses the field and
    ''' returns False. A zero connection count is allowed. A zero or non-numeric quantity fails
    ''' because Val turns non-numeric text into 0. The item must be of type SmartOffice or BizLite.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        ElseIf Not IsNumeric(txtPrice.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return False
        ElseIf CurrentSite.FormatDecimalValue(txtPrice.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return False
        ElseIf txtConnection.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter No of Connection"
            txtConnection.Focus()
            Return False
        ElseIf Not IsNumeric(txtConnection.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value, please enter No of Connection"
            txtConnection.SelectAll()
            txtConnection.Focus()
            Return False
        ElseIf NoOfConnection < 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtConnection.Focus()
            Return False
        ElseIf Qty = 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter Unit Quantity"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        ElseIf Not IsNumeric(txtQty.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value, please enter Unit Quantity"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        Else
            _VLAN = CurrentSite.GetVLAN(txtVLAN.Text.Trim())
            If _VLAN Is Nothing Then
                txtVLAN.SelectAll()
                txtVLAN.Focus()
                StatusBarPanel1.Text = "VLAN is not found in the system"
                Return False
            End If
            ' The same cache rule as txtItem_Validating, in case the item box was never validated.
            If _Item Is Nothing OrElse _Item.ItemCode <> txtItem.Text.Trim Then
                _Item = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
            End If
            If _Item Is Nothing Then
                StatusBarPanel1.Text = "Invalid Item Code, please select valid item code"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False
            ElseIf Not (_Item.ItemType = OTIISSystemLib.OTIISItemType.SmartOffice Or _Item.ItemType = OTIISSystemLib.OTIISItemType.BizLite) Then
                StatusBarPanel1.Text = "Invalid Item Code, please select valid item code"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False
            Else
                Return CheckVLANAvailability()
            End If
        End If
    End Function
    ''' <summary>
    ''' Repeats the ownership check because the VLAN text may have been accepted before another
    ''' client took it. An open-ended charge needs no date check.
    ''' </summary>
    Private Function CheckVLANAvailability() As Boolean
        If _VLAN.GetActiveVLAN IsNot Nothing Then
            If _VLAN.GetActiveVLAN.ClientID <> _Client.ClientID Then
                StatusBarPanel1.Text = "This VLAN is already allocated to " & _VLAN.GetActiveVLAN.ClientID
                txtVLAN.SelectAll()
                txtVLAN.Focus()
                Return False
            End If
        End If
        If chkCurrent.Checked Then
            Return True 'If no end date for continuous charge, there is no need to do further check
        ElseIf Not chkCurrent.Checked AndAlso EndDate < StartDate Then
            StatusBarPanel1.Text = "Invalid Entry. End date cannot be prior to the start date"
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Keys rejected by ValidateDecimalKeyPress come back with Handled set, which cancels the
    ''' keystroke and shows the hint.
    ''' </summary>
    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled = True Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub
    ''' <summary>
    ''' One handler limits the quantity, VLAN and connection boxes to integer keystrokes.
    ''' </summary>
    Private Sub txtConnection_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress, txtVLAN.KeyPress, txtConnection.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub
#End Region

End Class
