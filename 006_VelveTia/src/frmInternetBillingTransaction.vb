''' <summary>
''' Lets a user enter a new external billing charge for a client at the logged-on site, or change
''' the amount and note of an existing transaction. Callers open the form through ShowAdd or
''' ShowEdit, which set the shared mode and fill the fields, and the mode then decides what OK does.
''' OK runs ValidateEntry, which looks the client up again from the typed code at CurrentSite. It
''' then either adds a transaction through CurrentSite or writes straight into the held transaction
''' object. Both OK and Cancel close and dispose the form, so each instance serves one entry.
''' </summary>
Public Class frmInternetBillingTransaction
    Inherits System.Windows.Forms.Form

    Private CurrentMode As Mode
    ''' <summary>
    ''' Set only by ShowEdit. In Edit mode OK updates this object in place, so the caller's
    ''' reference sees the new amount and note.
    ''' </summary>
    Private _Trans As OTIISSystemLib.ExternalTransaction
    ''' <summary>
    ''' ValidateEntry overwrites this from the typed code before any add, so the search dialog's
    ''' pick only counts through the code it writes into the text box.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client

    Private Enum Mode
        Add
        Edit
    End Enum

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Friend Sub ShowAdd()
        CurrentMode = Mode.Add
        ' Without a logged-on site the form is never shown, and the caller gets only the message.
        If CurrentSite Is Nothing Then
            OTIISMessageBox.Show("You must log on to the site where you would like to enter transactions", "Enter Transactions", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        txtSiteID.Text = CurrentSite.SiteID
        txtClient.Text = ""
        txtChargeAmount.Text = 0
        txtNote.Text = ""
        txtChargeAmount.Focus()
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal Trans As OTIISSystemLib.ExternalTransaction)
        _Trans = Trans
        CurrentMode = Mode.Edit
        txtSiteID.Text = _Trans.SiteID
        txtClient.Text = _Trans.ClientCode
        ' The client cannot change in Edit mode, and ValidateEntry skips the client check there.
        txtClient.ReadOnly = True
        txtChargeAmount.Text = _Trans.BillingAmount
        txtNote.Text = _Trans.Note
        Me.Show()
        txtChargeAmount.SelectAll()
        txtChargeAmount.Focus()
    End Sub


    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim ClientCode As String = ""
        ' The typed text goes to the search dialog as a starting filter only when it matches no
        ' client at this site. A known code opens the full list with an empty filter.
        If CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            ClientCode = txtClient.Text.Trim
        End If

        Dim SelectClient As New frmSelectClient
        SelectClient.ShowAllClientsDialog(ClientCode)
        If SelectClient.DialogResult = DialogResult.OK Then
            _Client = SelectClient.Client
            txtClient.Text = SelectClient.Client.ClientCode
        End If
        SelectClient.Dispose()
        txtClient.Focus()

    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search from the client box.
        If e.Alt And e.KeyCode = Keys.Z Then
            Call btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Call btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub
        ' Add mode uses _Client exactly as ValidateEntry just resolved it. Val reads the leading
        ' number, so "12.50" becomes 12.5.
        If CurrentMode = Mode.Add Then
            ' ValidateEntry has checked that the amount is numeric and not negative.
            CurrentSite.AddExternalTransaction(_Client, Val(txtChargeAmount.Text), txtNote.Text)
        ElseIf CurrentMode = Mode.Edit Then
            _Trans.Note = txtNote.Text
            _Trans.BillingAmount = Val(txtChargeAmount.Text)
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks run in order: client at this site (when adding), amount present, numeric, not
    ''' negative. The first failure sets the status text and focuses its field.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        ' This lookup runs in both modes, but only Add mode rejects an unknown client. Each
        ' failing branch leaves through Exit Function, which returns the Boolean default False.
        ' For example, "-5" passes IsNumeric and is caught only by the last check.
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If CurrentMode = Mode.Add AndAlso _Client Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the dataSet. Please log in to the site where the client exits"
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Function
        ElseIf txtChargeAmount.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter charge amount"
            txtChargeAmount.SelectAll()
            txtChargeAmount.Focus()
            Exit Function
        ElseIf Not IsNumeric(txtChargeAmount.Text.Trim) Then
            StatusBarPanel1.Text = "Amount must be numeric value"
            txtChargeAmount.SelectAll()
            txtChargeAmount.Focus()
            Exit Function
        ElseIf Val(txtChargeAmount.Text.Trim) < 0 Then
            StatusBarPanel1.Text = "Gross Amount cannot be negative value"
            txtChargeAmount.SelectAll()
            txtChargeAmount.Focus()
            Exit Function
        End If
        Return True
    End Function

    Private Sub txtChargeAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChargeAmount.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        ' The helper setting Handled means the key was rejected, so the status bar says why.
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
