' Records a tax amount and notes against a client, either by creating a new transaction through
' the current site or by updating an existing one in place. Callers open the form with ShowAdd or
' ShowEdit, which set the mode and fill the fields. The client code is looked up against the
' current site and checked for suspension when the box is validated, and again when OK is pressed.
' ValidateEntry must pass before anything is written; the form then closes and disposes itself,
' and Cancel does the same without saving.
Imports OTIISSystemLib

Public Class frmTaxTransaction

    Private _Trans As TaxTransaction
    ''' <summary>
    ''' btnOK_Click uses the mode to choose between adding a new transaction and writing to _Trans,
    ''' which only ShowEdit sets.
    ''' </summary>
    Private CurrentMode As Mode

    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Only a trimmed code of exactly six characters is looked up, so input such as "AB12" yields
    ''' Nothing without querying the site.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As Client
        Get
            If txtClient.Text.Trim.Length <> 6 Then
                Return Nothing
            Else
                Return Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
            End If
        End Get
    End Property

    Private ReadOnly Property Amount() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtAmount.Text.Trim)
        End Get
    End Property

    ''' <summary>
    ''' In edit mode the client cannot change: the search button is disabled, which also turns off
    ''' the F5 and Alt+Z shortcuts, and OK writes back only Amount and Notes.
    ''' </summary>
    Friend Sub ShowEdit(ByVal Trans As TaxTransaction)
        _Trans = Trans
        CurrentMode = Mode.Edit
        txtClient.Text = _Trans.Client.ClientCode
        txtClientName.Text = _Trans.Client.CompanyName
        txtAmount.Text = _Trans.Amount
        txtNotes.Text = _Trans.Notes

        btnSearchClient.Enabled = False

        StatusBarPanel1.Text = "Edit a tax transaction"
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' _Trans is not cleared here, but add mode never reads it.
    ''' </summary>
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        txtAmount.Text = String.Empty
        txtNotes.Text = String.Empty

        StatusBarPanel1.Text = "Add a tax transaction"
        MyBase.Show()
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        SearchClient()
    End Sub

    Private Sub SearchClient()
        Dim IC As New frmSelectClient
        ' The typed code is passed to the selection dialog, and DialogResult is read after that
        ' call returns.
        IC.ShowAllClientsDialog(txtClient.Text.Trim)
        If IC.DialogResult = DialogResult.OK Then
            txtClient.Text = IC.Client.ClientCode
            txtClientName.Text = IC.Client.CompanyName
        End If
        IC.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then txtClient.SelectAll()
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim.Length = 0 Then txtClientName.Text = String.Empty
    End Sub

    ''' <summary>
    ''' e.Cancel is never set, so focus can leave the box with an unknown or suspended client;
    ''' ValidateEntry is what blocks saving such a client.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        Dim IC As Client = Me.SelectedClient
        If Not IC Is Nothing Then
            If IC.Suspend = True Then
                txtClient.SelectAll()
                StatusBarPanel1.Text = "This client is currently suspended"
            Else
                txtClientName.Text = IC.CompanyName
            End If
        End If
    End Sub

    Private Sub txtClient_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Leave
        txtClient.Text = txtClient.Text.ToUpper
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Shortcuts follow the search button's state, so they do nothing while editing.
        If Not btnSearchClient.Enabled Then Exit Sub
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.ValidateEntry() = True Then
            If CurrentMode = Mode.Add Then
                ' Amount is converted through FormatDecimalValue only after ValidateEntry has
                ' confirmed the text is numeric.
                Globals.CurrentSite.AddTaxTransaction(Me.SelectedClient, Me.Amount, txtNotes.Text)
            Else
                _Trans.Amount = Me.Amount
                _Trans.Notes = txtNotes.Text
            End If
            Me.Close()
            MyBase.Dispose()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress
        Globals.ValidateDecimalKeyPress(sender, e, False)
        ' ValidateDecimalKeyPress marks a rejected key as handled, and that flag is what triggers
        ' the hint.
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' Checks run in this order: client entered, client found, client not suspended, amount
    ''' entered, amount numeric. The first failure sets the status text, focuses the box at fault
    ''' and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please select a client for a tax transaction"
            txtClient.Focus()
            Return False
        End If
        Dim IC As Client = Me.SelectedClient
        If IC Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the System"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If
        If IC.Suspend = True Then
            StatusBarPanel1.Text = "This client is currently suspended"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If

        If txtAmount.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter Tax Amount"
            txtAmount.Focus()
            Return False
        End If
        If Not IsNumeric(txtAmount.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value for Tax Amount"
            txtAmount.Focus()
            Return False
        End If
        Return True
    End Function

End Class
