' Provides a form that adds or edits a client's net billing record for the current site. ShowAdd
' or ShowEdit sets the mode, fills the fields and shows the form non-modally. Key shortcuts and
' lookup dialogs help pick the client and VLAN. On OK, ValidateEntry checks every field; in Add
' mode it also resolves the client and VLAN into fields that btnOK_Click passes to
' AddNetBillingInfo, while Edit mode writes values straight onto the existing record.
Imports OTIISSystemLib

Public Class frmNetbillingInfo

    ''' <summary>
    ''' Set only by ShowEdit; Edit mode reads from this record and writes back to it.
    ''' </summary>
    Private _NetBillingInfo As NetBillingInfo
    ''' <summary>
    ''' Set by the client search, the Validating handler and ValidateEntry; in Add mode the
    ''' ValidateEntry lookup decides which client receives the new record.
    ''' </summary>
    Private _Client As Client
    ''' <summary>
    ''' Resolved from the VLAN text only inside ValidateEntry, so the Add path in btnOK_Click
    ''' depends on validation running first.
    ''' </summary>
    Private _VLAN As VLAN
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum

    Friend Sub ShowAdd()
        ' Mode must be set before LoadChargeType runs, because that method picks its selection
        ' from it.
        CurrentMode = Mode.Add
        txtClient.Text = ""
        txtMaxChargeCap.Text = 0
        txtUsageCap.Text = 0
        txtVLAN.Text = ""
        txtStandard.Text = 1
        txtVPN.Text = 0
        ' Rates and the complimentary value start from the current site location's defaults.
        txtComplimentary.Text = CurrentSite.Location.DefaultComplementary
        txtChargePerMin.Text = CurrentSite.Location.DefaultChargePerMin
        txtChargePerMB.Text = CurrentSite.Location.DefaultChargePerMB

        txtComplimentary.SelectAll()
        txtComplimentary.Focus()

        StatusBarPanel1.Text = ""
        LoadChargeType()
        txtVLAN.ForeColor = Color.Black
        txtClient.ForeColor = Color.Black
        txtStandard.ForeColor = Color.Black
        txtVPN.ForeColor = Color.Black
        ' Client and VLAN are made editable so they can be typed or picked for a new record.
        txtVLAN.ReadOnly = False
        txtClient.ReadOnly = False
        txtStandard.ReadOnly = False
        txtVPN.ReadOnly = False
        Me.Show()
        txtStandard.Focus()
    End Sub
    ''' <summary>
    ''' Fills the combo in a fixed order, so index 0 is CallBilling and index 1 is IPCamaraBilling.
    ''' Stored charge types are one-based: a value of 2 selects index 1, and btnOK_Click reverses
    ''' this by adding 1.
    ''' </summary>
    Private Sub LoadChargeType()
        cboChargeType.Items.Clear()
        cboChargeType.Items.Add(OTIISNetBillingType.CallBilling)
        cboChargeType.Items.Add(OTIISNetBillingType.IPCamaraBilling)
        If CurrentMode = Mode.Add Then
            cboChargeType.SelectedIndex = CurrentSite.Location.DefaultChargeType - 1
        ElseIf CurrentMode = Mode.Edit Then
            ' Needs _NetBillingInfo already assigned, which ShowEdit does before calling here.
            cboChargeType.SelectedIndex = _NetBillingInfo.ChargeType - 1
        End If
    End Sub
    Friend Sub ShowEdit(ByVal NetBillingInfo As NetBillingInfo)
        CurrentMode = Mode.Edit
        _NetBillingInfo = NetBillingInfo
        txtClient.Text = _NetBillingInfo.Client.ClientCode
        txtMaxChargeCap.Text = _NetBillingInfo.Client.MaxCap
        txtUsageCap.Text = _NetBillingInfo.Client.UsageCap
        txtVLAN.Text = _NetBillingInfo.VLANNo
        txtStandard.Text = _NetBillingInfo.NoOfConnection
        txtVPN.Text = _NetBillingInfo.VPNConnection
        txtComplimentary.Text = _NetBillingInfo.Complementary
        txtChargePerMin.Text = _NetBillingInfo.ChargePerMin
        txtChargePerMB.Text = _NetBillingInfo.ChargePerMB

        txtComplimentary.SelectAll()
        txtComplimentary.Focus()
        LoadChargeType()
        ' Client and VLAN identify the record, so Edit mode locks them and leaves caps, counts,
        ' rates and charge type changeable.
        btnSearchClient.Enabled = False
        btnVLAN.Enabled = False
        txtClient.ReadOnly = True
        txtVLAN.ReadOnly = True

        StatusBarPanel1.Text = ""
        Me.Show()
        txtStandard.Focus()
    End Sub

    ''' <summary>
    ''' Copies only the chosen VLAN number into the text box when the picker returns OK; the VLAN
    ''' object itself is looked up again from that text in ValidateEntry.
    ''' </summary>
    Private Sub btnVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVLAN.Click
        Dim vlan As New frmSelectAvailableVLAN
        vlan.ShowAllVLAN()
        If vlan.DialogResult = Windows.Forms.DialogResult.OK Then
            txtVLAN.Text = vlan.VLAN.VLAN
        End If
        txtVLAN.Focus()
        vlan.Dispose()
    End Sub

    Private Sub txtVLAN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVLAN.KeyDown
        ' Edit mode keeps the VLAN fixed, so the shortcuts do nothing there.
        If CurrentMode = Mode.Edit Then Exit Sub
        ' Alt+Z or F5 opens the same picker as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnVLAN_Click(sender, e)

        ElseIf e.KeyCode = Keys.F5 Then
            btnVLAN_Click(sender, e)
        End If
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim Client As New frmSelectClient
        ' The trimmed text already typed is passed to the client picker.
        Client.ShowAllClientsDialog(txtClient.Text.Trim)
        If Client.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Both the field and the text are updated, though ValidateEntry looks the client up
            ' again by code in Add mode.
            _Client = Client.Client
            txtClient.Text = Client.Client.ClientCode
            txtClient.Focus()
        End If
        txtClient.Focus()
        Client.Dispose()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If CurrentMode = Mode.Edit Then Exit Sub
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)

        End If

        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' An empty box may be left without any lookup. Otherwise the code is looked up in upper case,
    ''' and if no client matches, validation is cancelled so focus stays in the box.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
        Else
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                txtClient.SelectAll()
                txtClient.Focus()
                e.Cancel = True
            Else
                ' Shows the code in upper case once it is known to match a client.
                txtClient.Text = txtClient.Text.ToUpper
            End If
        End If

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Nothing is saved and the form stays open unless ValidateEntry passes; that call also sets
    ''' _Client and _VLAN for the Add path.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                ' Val converts each validated text to a number. Arguments go in this order: per-MB
                ' rate, per-minute rate, complimentary value, standard connections, VPN
                ' connections.
                _Client.AddNetBillingInfo(_VLAN, Val(txtChargePerMB.Text()), Val(txtChargePerMin.Text()), Val(txtComplimentary.Text()), Val(txtStandard.Text), Val(txtVPN.Text))
            ElseIf CurrentMode = Mode.Edit Then
                _NetBillingInfo.NoOfConnection = Val(txtStandard.Text)
                _NetBillingInfo.VPNConnection = Val(txtVPN.Text)
                ' The caps are stored on the linked client object rather than on the billing
                ' record itself.
                _NetBillingInfo.Client.MaxCap = Val(txtMaxChargeCap.Text)
                _NetBillingInfo.Client.UsageCap = Val(txtUsageCap.Text)
                _NetBillingInfo.Complementary = Val(txtComplimentary.Text())
                _NetBillingInfo.ChargePerMin = Val(txtChargePerMin.Text.Trim)
                _NetBillingInfo.ChargePerMB = Val(txtChargePerMB.Text.Trim)
                ' Converts the zero-based combo index back to the one-based charge type, so index
                ' 0 stores 1.
                _NetBillingInfo.ChargeType = cboChargeType.SelectedIndex + 1
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Checks fields one at a time in a fixed order and stops at the first failure, writing a
    ''' status message and focusing the offending control. Each numeric field must be non-empty,
    ''' pass IsNumeric and be zero or more; for example "-3" fails while "0" passes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtMaxChargeCap.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter max charge cap"
            txtMaxChargeCap.Focus()
            Return False

        ElseIf Not IsNumeric(txtMaxChargeCap.Text.Trim) Or Val(txtMaxChargeCap.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Value must be positive numeric"
            txtMaxChargeCap.Focus()
            Return False

        ElseIf txtStandard.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter no of connection(s)"
            txtStandard.Focus()
            Return False

        ElseIf Not IsNumeric(txtStandard.Text.Trim) Or Val(txtStandard.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Value must be positive numeric"
            txtStandard.Focus()
            Return False

        ElseIf txtVPN.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter no of VPN Connection"
            txtVPN.Focus()
            Return False

        ElseIf Not IsNumeric(txtVPN.Text.Trim) Or Val(txtVPN.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Value must be positive numeric"
            txtVPN.Focus()
            Return False

        ElseIf txtUsageCap.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter max charge cap"
            txtUsageCap.Focus()
            Return False

        ElseIf Not IsNumeric(txtUsageCap.Text.Trim) Or Val(txtUsageCap.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Value must be positive numeric"
            txtUsageCap.Focus()
            Return False

        ElseIf txtChargePerMB.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter charge rate"
            txtChargePerMB.Focus()
            Return False

        ElseIf Not IsNumeric(txtChargePerMB.Text.Trim) Or Val(txtChargePerMB.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Value must be positive numeric"
            txtChargePerMB.Focus()
            Return False

        ElseIf txtChargePerMin.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter charge rate"
            txtChargePerMin.Focus()
            Return False

        ElseIf Not IsNumeric(txtChargePerMin.Text.Trim) Or Val(txtChargePerMin.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Please enter charge rate"
            txtChargePerMin.Focus()
            Return False

        ElseIf txtComplimentary.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter complementary"
            txtComplimentary.Focus()
            Return False

        ElseIf Not IsNumeric(txtComplimentary.Text.Trim) Or Val(txtComplimentary.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Value must be positive numeric"
            txtComplimentary.Focus()
            Return False
        ElseIf cboChargeType.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select charge Type"
            cboChargeType.Focus()
            Return False

        ElseIf CurrentMode = Mode.Edit Then
            Return True
        Else
            ' Add mode reads the client again from the typed code and keeps the result for
            ' btnOK_Click.
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
            If _Client Is Nothing Then
                StatusBarPanel1.Text = "Client Not Found"
                txtClient.SelectAll()
                txtClient.Focus()
                Return False
            Else
                ' If the VLAN is active for a different client, the user is asked to confirm. No
                ' rejects the entry, and Yes continues to the duplicate check. AndAlso means the
                ' question is asked only when an active assignment to another client exists.
                _VLAN = CurrentSite.GetVLAN(txtVLAN.Text)
                If _VLAN Is Nothing Then
                    StatusBarPanel1.Text = "VLAN Not Found"
                    txtVLAN.SelectAll()
                    txtVLAN.Focus()
                    Return False
                ElseIf Not _VLAN.GetActiveVLAN Is Nothing AndAlso _VLAN.GetActiveVLAN.ClientID <> _Client.ClientID AndAlso _
                            OTIISMessageBox.Show("VLAN " & _VLAN.VLAN & " is currently used by " & _VLAN.GetActiveVLAN.ClientCode & vbCrLf & "Are you sure to add this net billing information?", "VLAN Already in use", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then
                    txtVLAN.SelectAll()
                    txtVLAN.Focus()
                    Return False

                ElseIf Not (_Client.GetNetBillingInfo(_VLAN.VLAN, CurrentSite.Location.LocationCode)) Is Nothing Then 'ক্লায়েন্ট এবং lacation এর জন্য বিল না থাকে
                    ' Rejects a second record for the same client, VLAN and site location.
                    StatusBarPanel1.Text = "There are already net billing information data for this client"
                    txtClient.SelectAll()
                    txtClient.Focus()

                    Return False
                Else
                    Return True
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Money and cap fields accept decimal input; when the shared helper marks a keystroke handled,
    ''' the key is discarded and the status bar explains why.
    ''' </summary>
    Private Sub txtChargePerMB_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChargePerMB.KeyPress, txtChargePerMin.KeyPress, txtMaxChargeCap.KeyPress, txtUsageCap.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub
    ''' <summary>
    ''' Counts, the complimentary value and the VLAN number accept whole numbers only, using the
    ''' integer form of the same check.
    ''' </summary>
    Private Sub txtComplementary_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComplimentary.KeyPress, txtStandard.KeyPress, txtVLAN.KeyPress, txtVPN.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub
End Class
