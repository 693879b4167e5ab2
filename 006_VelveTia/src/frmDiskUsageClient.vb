''' <summary>
''' A form for setting a client's disk usage custom rate and free usage, opened through ShowEdit for
''' an existing client or ShowAdd for a client picked by code or search. Either entry method sets
''' CurrentMode and _Client and fills the fields before showing the form. On OK, ValidateEntry looks
''' the client up again from the typed code and checks the fields. The parsed values are then
''' written straight onto that client object. Key press handlers filter characters as they are typed
''' and report rejected keys in the status bar.
''' </summary>
Public Class frmDiskUsageClient

    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set by ShowEdit and the search button, then replaced by the lookup in ValidateEntry before
    ''' OK writes to it.
    ''' </summary>
    Dim _Client As OTIISSystemLib.Client
    Dim CurrentMode As Mode


    Friend Sub ShowEdit(ByVal Client As OTIISSystemLib.Client)
        CurrentMode = Mode.Edit
        _Client = Client
        txtClientID.Text = _Client.ClientCode
        txtRate.Text = _Client.DiskUsageCustomRate
        txtComp.Text = _Client.DiskUsageCompliment

        ' Locking the code in Edit mode keeps the lookup in ValidateEntry on the client being
        ' edited.
        txtClientID.ReadOnly = True
        btnSearchClient.Enabled = False
        StatusBarPanel1.Text = ""

        txtRate.Focus()

        Me.Show()

    End Sub
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        _Client = Nothing

        btnSearchClient.Enabled = True

        txtRate.Text = CurrentSite.DefaultDiskUsageRate
        txtComp.Text = CurrentSite.DefaultDiskUsageCompliment
        txtClientID.Text = String.Empty
        StatusBarPanel1.Text = ""

        txtRate.Focus()

        Me.Show()
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmSelectClient As New frmSelectClient()
        frmSelectClient.ShowAllClientsDialog(txtClientID.Text.Trim)
        ' Only an OK result replaces the code and client; otherwise the typed text stays as it
        ' was.
        If frmSelectClient.DialogResult = DialogResult.OK Then
            txtClientID.Text = frmSelectClient.Client.ClientCode
            _Client = frmSelectClient.Client
        End If
        frmSelectClient.Dispose()

        txtClientID.Focus()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            ' The IsNumeric checks have passed by now; CInt rounds fractional text, e.g. "2.5"
            ' becomes 2.
            _Client.DiskUsageCustomRate = CDec(txtRate.Text)
            _Client.DiskUsageCompliment = CInt(txtComp.Text)

            ' Dispose follows Close, so each ShowEdit or ShowAdd call needs a new instance.
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean

        ' The Nothing check below applies only in Add mode; Edit mode relies on the read-only code
        ' field.
        _Client = CurrentSite.GetClientByCode(txtClientID.Text.Trim)

        If CurrentMode = Mode.Add AndAlso _Client Is Nothing Then
            StatusBarPanel1.Text = "Please select client"
            txtClientID.Focus()
            Return False


        ElseIf txtRate.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Custome rate cannot be empty"
            txtRate.Focus()
            Return False
        ElseIf Not IsNumeric(txtRate.Text) Then
            StatusBarPanel1.Text = "Custome rate has to be a numeric value"
            txtRate.SelectAll()
            txtRate.Focus()
            Return False
        ElseIf txtComp.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Free Usage cannot be empty"
            txtComp.Focus()
            Return False
        ElseIf Not IsNumeric(txtComp.Text) Then
            StatusBarPanel1.Text = "Free Usage has to be a number"
            txtComp.Focus()
            txtComp.SelectAll()
            Return False
        End If

        Return True
    End Function


    Private Sub txtRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRate.KeyPress
        ' A handled event means the character was rejected, so the reason is shown.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub txtComp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComp.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub



End Class
