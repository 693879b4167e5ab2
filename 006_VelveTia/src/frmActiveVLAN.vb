Imports OTIISSystemLib

''' <summary>
''' Marks an available VLAN as in use by a client with its standard and VPN connections, or edits
''' the connections of an active VLAN.
''' </summary>
Public Class frmActiveVLAN

    ''' <summary>
    ''' Set only by ShowEdit; btnOK_Click treats Nothing as add mode and otherwise updates this
    ''' object in place.
    ''' </summary>
    Private _ActiveVLAN As ActiveVLAN
    ''' <summary>
    ''' Holds the VLAN confirmed in frmSelectAvailableVLAN and stays Nothing until one is picked.
    ''' </summary>
    Private _VLAN As VLAN

    Friend Sub ShowAdd()
        ' Add mode starts with one standard and no VPN connection, which already passes the
        ' at-least-one-connection check.
        txtNoOfConnection.Text = "1"
        txtVPNConnection.Text = "0"
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Friend Sub ShowEdit(ByVal theActiveVLAN As ActiveVLAN)
        _ActiveVLAN = theActiveVLAN
        txtVLAN.Text = theActiveVLAN.VLANNo
        ' In edit mode the VLAN and client are fixed, so only the connection counts can change.
        btnSelectVLAN.Enabled = False
        txtClient.Text = theActiveVLAN.ClientID
        txtClient.ReadOnly = True
        txtNoOfConnection.Text = CStr(theActiveVLAN.NoOfStandardConnection)
        txtVPNConnection.Text = CStr(theActiveVLAN.NoOfVPNConnection)
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnSelectVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectVLAN.Click
        Dim mForm As New frmSelectAvailableVLAN
        mForm.ShowVLAN()
        ' A cancelled selection leaves any earlier _VLAN and txtVLAN text unchanged.
        If mForm.DialogResult = DialogResult.OK Then
            _VLAN = mForm.VLAN
            txtVLAN.Text = _VLAN.VLAN
        End If
        mForm.Dispose()
    End Sub

    Private Sub Connection_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNoOfConnection.KeyPress, txtVPNConnection.KeyPress
        ValidateIntegerKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim theClient As Client = Nothing
        ' The client is looked up only when adding, with the code trimmed and upper-cased, so "
        ' ab1 " is searched as "AB1".
        If _ActiveVLAN Is Nothing Then theClient = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
        If _ActiveVLAN Is Nothing AndAlso _VLAN Is Nothing Then
            lblMsg.Text = "Please select a VLAN"
        ElseIf _ActiveVLAN Is Nothing AndAlso theClient Is Nothing Then
            lblMsg.Text = "Please enter a client code of this site"
            txtClient.Focus()
        ElseIf Not IsNumeric(txtNoOfConnection.Text) OrElse Not IsNumeric(txtVPNConnection.Text) Then
            lblMsg.Text = "Please enter the number of connections"
        ElseIf CInt(txtNoOfConnection.Text) + CInt(txtVPNConnection.Text) = 0 Then
            lblMsg.Text = "A VLAN needs at least one connection"
        Else
            If _ActiveVLAN Is Nothing Then
                ' Only the add path creates a record, through CurrentSite.AddActiveVLAN.
                CurrentSite.AddActiveVLAN(_VLAN, theClient, CInt(txtNoOfConnection.Text), CInt(txtVPNConnection.Text))
            Else
                _ActiveVLAN.NoOfStandardConnection = CInt(txtNoOfConnection.Text)
                _ActiveVLAN.NoOfVPNConnection = CInt(txtVPNConnection.Text)
            End If
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
