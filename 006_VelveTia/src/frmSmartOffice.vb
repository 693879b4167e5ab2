' Edits an existing Smart Office allocation in a modeless window. ShowEdit copies the allocation's
' values into the controls, the user changes the item, dates, price and quantities, and OK writes
' them back onto that same object. Item and VLAN codes can be typed and checked when the box loses
' focus, or picked from search dialogs opened by button, Alt+Z or F5. ValidateEntry checks the
' numeric fields first, then the VLAN, the item type and the date range, and stops at the first
' failure with a message in the status bar. _Client, _Item and _VLAN are shared between these
' handlers.
Imports OTIISSystemLib.Constants
Public Class frmSmartOffice
    Inherits System.Windows.Forms.Form

#Region " Public Methods "

    ''' <summary>
    ''' Fills the form from the given allocation and shows it without blocking the caller. The VLAN
    ''' box and its picker are disabled, so the VLAN cannot be changed in this mode.
    ''' </summary>
    Friend Sub ShowEdit(ByVal SmartOffice As OTIISSystemLib.SmartOffice)
        _SmartOffice = SmartOffice
        _Client = SmartOffice.Client
        txtVLAN.Text = SmartOffice.VLAN.VLAN
        lblCode.Text = SmartOffice.Client.ClientCode
        txtItem.Text = SmartOffice.ItemCode
        txtItemName.Text = SmartOffice.ItemName
        lblClientName.Text = SmartOffice.Client.CompanyName

        dtpStart.Value = SmartOffice.StartDate
        ' For a current allocation the end date shown is one month from the start less a day. For
        ' example, a start on the 15th gives the 14th of the next month.
        If SmartOffice.IsCurrent Then
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
            dtpEnd.Enabled = False

            chkCurrent.Checked = True
        Else
            chkCurrent.Checked = False
            dtpEnd.Value = SmartOffice.EndDate
            ' This must run after chkCurrent is set. Setting the checkbox raises CheckedChanged,
            ' which would otherwise re-enable dtpEnd after a first-month prorata allocation had
            ' disabled it.
            CheckFirstMonthProrataData()
        End If

        btnSelect.Enabled = False
        txtVLAN.Enabled = False

        txtPrice.Text = SmartOffice.Price
        txtListPrice.Text = SmartOffice.ListPrice
        txtNote.Text = SmartOffice.Note
        txtQty.Text = SmartOffice.Qty

        txtConnection.Text = SmartOffice.TotalConnections

        txtNote.Text = SmartOffice.Note

        txtChargeUnit.Text = SmartOffice.ChargeUnit.ToString

        Me.Text = "O.T.I.I.S -Smart Office Connection-"

        If _SmartOffice.Terminated Then
            StatusBarPanel1.Text = "This allocation was terminated"
        Else
            StatusBarPanel1.Text = "Update Smart Office Allocation"
        End If
        ' The active-VLAN button is enabled only when the allocation has one, so
        ' btnActiveVLAN_Click does not pass Nothing to the active-VLAN form.
        btnActiveVLAN.Enabled = Not _SmartOffice.ActiveVLAN Is Nothing
        gbConnDetails.Focus()
        txtConnection.Focus()
        txtConnection.SelectAll()
        Me.Show()


    End Sub

#End Region

#Region " Class Member Declarations "

    Private WithEvents theView As DataView
    ''' <summary>
    ''' The owning client. Its ClientID is compared with a VLAN's active client to decide whether
    ''' the VLAN is free for this allocation.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client
    Private _SmartOffice As OTIISSystemLib.SmartOffice
    Private _VLAN As OTIISSystemLib.VLAN
    ''' <summary>
    ''' The item last chosen or looked up. It is replaced only when its code no longer matches
    ''' txtItem, so a picked item is not fetched again.
    ''' </summary>
    Private _Item As OTIISSystemLib.AvailableItem


#End Region

#Region " Methods and Event procedure "


    ''' <summary>
    ''' When the first month is billed prorata, neither the end date nor the current flag may be
    ''' changed.
    ''' </summary>
    Private Sub CheckFirstMonthProrataData()
        chkCurrent.Enabled = Not _SmartOffice.FirstMonthProrata
        dtpEnd.Enabled = Not _SmartOffice.FirstMonthProrata
    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpEnd.Enabled = Not chkCurrent.Checked
    End Sub


    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        Dim FindFrm As New frmSelectAvailableVLAN
        FindFrm.ShowVLAN()

        ' The result is read after ShowVLAN returns, and the VLAN number is copied only when that
        ' dialog reports OK.
        If FindFrm.DialogResult = Windows.Forms.DialogResult.OK Then
            txtVLAN.Text = FindFrm.VLAN.VLAN
        End If
        txtVLAN.Focus()
    End Sub

    Private Sub txtVLAN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVLAN.KeyDown
        ' Alt+Z and F5 both open the VLAN picker.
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

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim FindFrm As New frmSearchItem
        FindFrm.ShowAllSmartOfficeItems()
        ' If the dialog returns OK but no item, every item and price field is cleared, so
        ' validation will later reject the empty code.
        If FindFrm.DialogResult = Windows.Forms.DialogResult.OK Then
            _Item = FindFrm.SelectedItem
            If Not _Item Is Nothing Then
                txtListPrice.Text = _Item.CurrentPrice
                txtItem.Text = _Item.ItemCode
                txtItemName.Text = _Item.ItemName
            Else
                txtItem.Text = ""
                txtItemName.Text = ""
                txtListPrice.Text = ""
                txtPrice.Text = ""
            End If
        End If
        txtItem.Focus()
    End Sub

    Private Sub txtVLAN_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVLAN.Validating
        If txtVLAN.Text.Trim.Length <> 0 Then
            If Globals.CurrentSite.GetVLAN(txtVLAN.Text.Trim) Is Nothing Then
                ' Cancelling keeps focus in the box until a known VLAN number is entered.
                e.Cancel = True
                txtVLAN.SelectAll()
                StatusBarPanel1.Text = "Invalid VLAN No"
            Else
                _VLAN = Globals.CurrentSite.GetVLAN(txtVLAN.Text.Trim)
                If Not _VLAN.GetActiveVLAN Is Nothing Then
                    ' A VLAN that is active for another client is rejected, and both the text and
                    ' _VLAN are cleared. A VLAN with no active allocation, or one active for this
                    ' same client, is accepted.
                    If _VLAN.GetActiveVLAN.ClientID <> _Client.ClientID Then
                        e.Cancel = True
                        txtVLAN.SelectAll()
                        StatusBarPanel1.Text = "VLAN " & _VLAN.VLAN & " is being used by " & _VLAN.GetActiveVLAN.ClientID
                        _VLAN = Nothing
                        txtVLAN.Text = ""
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        If txtItem.Text.Trim.Length <> 0 Then
            ' The typed code is looked up unless the item already held from the search dialog
            ' has the same code.
            If _Item Is Nothing OrElse _Item.ItemCode <> txtItem.Text.Trim Then
                _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
            End If
            ' Cancelling keeps focus in the box until the code matches an available item. An empty
            ' box is allowed here and is caught later by ValidateEntry.
            If _Item Is Nothing Then
                e.Cancel = True
                txtItem.SelectAll()
                StatusBarPanel1.Text = "Invalid Item Code"
            End If
        End If
    End Sub

    Private Sub btnAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click

        Dim AdvancedFrm As New frmAdvancedOption
        AdvancedFrm.ShowAdvancedOption(_SmartOffice)
        ' The flags are read again from _SmartOffice after the dialog returns, so the date
        ' controls follow whatever values it holds then. The end date stays disabled for a current
        ' or first-month prorata allocation.
        dtpEnd.Enabled = Not _SmartOffice.IsCurrent AndAlso Not _SmartOffice.FirstMonthProrata
        chkCurrent.Enabled = Not _SmartOffice.FirstMonthProrata
    End Sub

    Private Sub btnActiveVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActiveVLAN.Click
        Dim ActiveVLANFrm As New frmActiveVLAN
        ActiveVLANFrm.ShowEdit(_SmartOffice.ActiveVLAN)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Values are written onto the existing allocation object only after every check passes. If
        ' a check fails, the form stays open with a status message.
        If ValidateEntry() Then
            _VLAN = Globals.CurrentSite.GetVLAN(txtVLAN.Text.Trim)
            _SmartOffice.StartDate = StartDate
            _SmartOffice.Price = Price
            _SmartOffice.Item = _Item
            _SmartOffice.Note = Note

            _SmartOffice.Qty = Qty

            ' A current allocation has no fixed end date. Otherwise the end date is stored before
            ' CheckOverCharge compares it with the last billed date.
            If chkCurrent.Checked Then
                _SmartOffice.SetAsCurrent()
            Else
                _SmartOffice.EndDate = EndDate
                Call CheckOverCharge()
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    Private Sub CheckOverCharge()
        ' This applies only when billing already ran past the new end date and the price is
        ' positive. For example, billing through the 31st with the end set to the 20th offers a
        ' credit back to the 20th. The default button is No.
        If _SmartOffice.LastDateBilled > EndDate And _SmartOffice.Price > 0 Then
            If OTIISMessageBox.Show("Up to " & _SmartOffice.LastDateBilled & " has already been charged in last invoice." & vbCrLf & _
            "Do you want to enter credit note for this charge and update last billed date?", "Over Charge", MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                _SmartOffice.CreditBack(EndDate)

            End If
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order: price, connection count, quantity, VLAN, item, then dates. Only the
    ''' first failure is reported, and the matching box gets focus. An empty quantity fails
    ''' IsNumeric.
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
        ElseIf Price < 0 Then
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
            StatusBar1.Text = "Invalid value, please enter positive numeric value"
            txtConnection.Focus()
            Return False
        ElseIf Not IsNumeric(txtQty.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value, please enter Unit Quantity"
            txtQty.SelectAll()
            txtQty.Focus()
            Return False
        ElseIf Qty <= 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtQty.Focus()
            Return False
        Else
            _VLAN = Globals.CurrentSite.GetVLAN(txtVLAN.Text.Trim)
            If _VLAN Is Nothing Then
                txtVLAN.SelectAll()
                txtVLAN.Focus()
                StatusBarPanel1.Text = "VLAN is not found in the system"
                Return False
            End If
            ' Looks the item up again if the typed code differs from the held item. This keeps
            ' _SmartOffice.Item in step with the text box.
            If _Item Is Nothing OrElse _Item.ItemCode <> txtItem.Text.Trim Then
                _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
            End If
            If (_Item Is Nothing) Then
                StatusBarPanel1.Text = "Invalid Item Code, please select valid item code"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False
            ElseIf (Not (_Item.ItemType = OTIISSystemLib.OTIISItemType.SmartOfficeDataConnection Or _
                          _Item.ItemType = OTIISSystemLib.OTIISItemType.SmartOfficePOTSConnection)) Then
                StatusBarPanel1.Text = "Invalid Item Code, please select valid item code"
                txtItem.SelectAll()
                txtItem.Focus()
                Return False
            Else
                Return CheckVLANAvailability()

            End If
        End If

    End Function

    Private Function CheckVLANAvailability() As Boolean
        If Not _VLAN.GetActiveVLAN Is Nothing AndAlso _VLAN.GetActiveVLAN.ClientID <> _Client.ClientID Then
            StatusBarPanel1.Text = "This VLAN is already allocated to " & _VLAN.GetActiveVLAN.ClientID
            txtVLAN.SelectAll()
            txtVLAN.Focus()
            Return False
        ElseIf Not chkCurrent.Checked AndAlso dtpEnd.Value < dtpStart.Value Then
            StatusBarPanel1.Text = "Invalid Entry. End date cannot be prior to the start date"
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
            Return False
        End If

        Return True
    End Function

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

    Private ReadOnly Property NoOfConnection() As Integer
        Get
            ' Val reads leading digits and returns 0 for an empty box. The Double result becomes
            ' an Integer by rounding.
            Return Val(txtConnection.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property Qty() As Integer
        Get
            Return Val(txtQty.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property Price() As Decimal
        Get
            ' Price parsing is delegated to the site's FormatDecimalValue. ValidateEntry runs
            ' IsNumeric on the text before reading this value.
            Return Globals.CurrentSite.FormatDecimalValue(txtPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtListPrice.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property Note() As String
        Get
            Return txtNote.Text
        End Get
    End Property

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' The keystroke filter marks rejected keys as handled, and that flag is what triggers the
        ' status message.
        Call Globals.ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' One integer-only filter is shared by the connection, VLAN and quantity boxes.
    ''' </summary>
    Private Sub txtConnection_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConnection.KeyPress, txtVLAN.KeyPress, txtQty.KeyPress
        Call Globals.ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
#End Region

End Class
