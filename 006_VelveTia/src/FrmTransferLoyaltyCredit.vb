' Shows a modal dialog that turns a client's loyalty credit into a credit note booked against the
' site's suite item. ShowAdd must be called first: it loads the suite item and the open accounting
' period, resets the fields, limits the transaction date and opens the dialog. Entering or
' searching a client code looks the client up and loads their loyalty credit. The net amount is
' typed in or copied from the credit with the forward button. OK runs ValidateEntry and then calls
' AddCreditNote with the net amount and the gross amount, which includes the item's tax.
Imports OTIISSystemLib

Partial Public Class frmTransferLoyaltyCredit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Current client, or Nothing when the code is blank or the lookup failed. ValidateEntry and
    ''' btnOK_Click depend on this Nothing check.
    ''' </summary>
    Private _Client As Client
    ''' <summary>
    ''' Suite item set by ShowAdd. It supplies the tax rate for GrossAmount and is passed to
    ''' AddCreditNote.
    ''' </summary>
    Private _Item As AvailableItem
    Private _Period As AccountPeriod
    Private _PeriodList As ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Parses the text with the site number format and rounds to 2 places using Decimal.Round's
    ''' default banker's rounding, so 12.345 becomes 12.34.
    ''' </summary>
    Private Property LoyaltyCredit() As Decimal
        Get
            Return Decimal.Round(Decimal.Parse(txtLoyaltyCredit.Text, CurrentSite.NumberFormat), 2)
        End Get
        Set(ByVal Value As Decimal)
            txtLoyaltyCredit.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads the typed net amount through the site's FormatDecimalValue and CalculateDecimalVal
    ''' helpers, so every caller sees the same parsed value.
    ''' </summary>
    Private Property NetAmount() As Decimal
        Get
            Return CurrentSite.CalculateDecimalVal(CurrentSite.FormatDecimalValue(txtNetAmount.Text))
        End Get
        Set(ByVal Value As Decimal)
            txtNetAmount.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' Adds tax at the item's rate for the chosen transaction date. With net 100 and rate 10, the
    ''' result is 100 plus CalculateDecimalVal(10). With no item it equals the net amount.
    ''' </summary>
    Private ReadOnly Property GrossAmount() As Decimal
        Get
            If _Item Is Nothing Then
                Return NetAmount
            Else
                Return NetAmount + CurrentSite.CalculateDecimalVal(NetAmount * _Item.TaxRate(DTPTrans.Value) / 100)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Stops before showing the form when the site has no suite item. Otherwise it clears every
    ''' input and takes the open period that drives the date limits.
    ''' </summary>
    Friend Sub ShowAdd()
        _Item = GetSuite()
        If _Item Is Nothing Then
            OTIISMessageBox.Show("Suite allocation is not available for the current site.", "Item Not Available", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        txtClientName.Text = ""
        txtLoyaltyCredit.Text = 0
        txtClient.Text = ""
        txtNetAmount.Text = 0
        txtNotes.Text = ""
        _Period = CurrentSite.GetOpenPeriod
        StatusBarPanel1.Text = "Transfer Loyalty Credit to Credit Note"
        ' While the server time is less than four days past the period end, dates back to the
        ' period's transaction start are allowed. After that, the earliest date becomes end plus
        ' four days.
        If _Period.EndDate.AddDays(4) > OTIISServerTime() Then
            DTPTrans.MinDate = _Period.TransStartDate
        Else
            ' The value is moved to today first. Setting MinDate above the current value would
            ' otherwise pull the picker to the minimum instead.
            DTPTrans.Value = OTIISServerTime.Date
            DTPTrans.MinDate = _Period.EndDate.AddDays(4)
        End If
        SetLockTextBox()
        txtClient.Focus()
        Me.ShowDialog()
    End Sub
    Private Function GetSuite() As AvailableItem
        Return CurrentSite.GetAvailableItemByType(OTIISItemType.Suite)
    End Function
    Private Sub SetLockTextBox()
        ' An empty context menu replaces the default one, so the net amount box offers no
        ' right-click menu.
        txtNetAmount.ContextMenu = New ContextMenu
    End Sub
    ''' <summary>
    ''' Opens the client picker filtered by the typed code. The loyalty credit box is not filled
    ''' here; txtClient_Validating reloads the client and the credit when focus leaves the code box.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frm As New frmSelectClient
        frm.ShowAllClientsDialog(txtClient.Text.Trim)
        If frm.DialogResult = DialogResult.OK Then
            _Client = frm.Client
            txtClient.Text = frm.Client.ClientCode
            txtClientName.Text = frm.Client.CompanyName
            lblDesc.Text = "Note (" & frm.Client.DefaultLanguage.LanguageName & ")"
            txtClient_Validated(sender, e)
        End If
        frm.Dispose()
        txtClient.Focus()
    End Sub
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' F5 or Alt+Z opens a larger editor seeded with the current note. Focus returns to the notes
    ''' box whether or not the editor is accepted.
    ''' </summary>
    Private Sub txtNotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNotes.KeyDown
        If (e.KeyCode = Keys.F5) Or (e.Alt And e.KeyCode = Keys.Z) Then
            Dim frm As New frmDescription
            frm.ShowDescription(txtNotes.Text)
            If frm.DialogResult = DialogResult.OK Then
                txtNotes.Text = frm.Desc
                txtNotes.SelectAll()
            End If
        End If
        txtNotes.Focus()
    End Sub
    Private Sub txtNetAmount_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNetAmount.Validating
        ' Keeps focus in the net amount box while it exceeds the credit. For example, credit 50
        ' and net 60 give -10, so the field is cancelled.
        If LoyaltyCredit - NetAmount < 0 Then
            e.Cancel = True
            StatusBarPanel1.Text = "Value cannot be greater than the current points"
            txtNetAmount.SelectAll()
        End If
    End Sub
    Private Sub txtClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' Blanking the code drops the client and zeroes both amounts, so stale figures cannot be
        ' submitted.
        If txtClient.Text.Trim.Length = 0 Then
            _Client = Nothing
            txtClientName.Text = ""
            lblDesc.Text = "Note"
            LoyaltyCredit = 0.0
            NetAmount = 0.0
        End If
    End Sub

    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then txtClient.SelectAll()
    End Sub
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' Clearing first means a failed lookup leaves _Client as Nothing. The event is not
        ' cancelled, so the user can move on, and ValidateEntry later reports the missing client.
        _Client = Nothing
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
            Exit Sub
        End If
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
        If _Client Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the System"
        Else
            txtClientName.Text = _Client.CompanyName
            lblDesc.Text = "Note (" & _Client.DefaultLanguage.LanguageName & ")"
            txtLoyaltyCredit.Text = _Client.LoyaltyCredit
        End If
    End Sub
    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        ' Uppercases the displayed code only after a successful lookup, matching the uppercased
        ' code used for the search.
        If _Client IsNot Nothing Then txtClient.Text = txtClient.Text.ToUpper
    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        ' Copies the whole credit into the net amount, floored for currencies without decimals, so
        ' a credit of 12.75 becomes 12.
        If CurrentSite.Country.Currency.UseDecimal Then
            NetAmount = LoyaltyCredit
        Else
            NetAmount = Math.Floor(LoyaltyCredit)
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            ' The net amount is passed twice, along with the gross amount and the note, and the
            ' form closes only after the note is added.
            _Client.AddCreditNote(_Item, DTPTrans.Value.Date, NetAmount, GrossAmount, 0, 0, 0, _
               txtNotes.Text, NetAmount)

            Me.Close()
        End If
    End Sub
    Private Function ValidateEntry() As Boolean
        ' Checks run in order and the first failure sets the status text and focus. The numeric
        ' check must come before FormatDecimalValue is applied to the text.
        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter client code"
            txtClient.Focus()
            Return False
        ElseIf _Client Is Nothing Then
            StatusBarPanel1.Text = "Client Not Found"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        ElseIf txtNetAmount.Text.Trim.Length <= 0 Then
            StatusBarPanel1.Text = "Please enter net amount allocated"
            txtNetAmount.Focus()
            Return False
        ElseIf Not IsNumeric(txtNetAmount.Text.Trim) Then
            StatusBarPanel1.Text = "Net Amount must be numeric value"
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        ElseIf CurrentSite.FormatDecimalValue(txtNetAmount.Text) <= 0 Then
            StatusBarPanel1.Text = "Net Amount cannot be negative value or 0"
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        ElseIf txtNotes.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Note cannot be blank"
            txtNotes.Focus()
            Return False
        ElseIf CurrentSite.Country.Currency.UseDecimal = False And _
            InStr(txtNetAmount.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            ' Rejects any decimal separator when the currency has none; for example, "10.5" with
            ' separator "." fails here.
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtNetAmount.SelectAll()
            txtNetAmount.Focus()
            Return False
        End If
        'Check Net Amount is not more than Loyalty Credit
        If CurrentSite.Country.Currency.UseDecimal Then
            'use decimal into calculation
            If LoyaltyCredit - NetAmount < 0 Then
                StatusBarPanel1.Text = "Amount must be equal to or less than the current points"
                txtNetAmount.SelectAll()
                txtNetAmount.Focus()
                Return False
            End If
        Else
            'No decimal
            If Math.Floor(LoyaltyCredit) - NetAmount < 0 Then
                ' Without decimals the credit is floored before comparing. With credit 12.75, a
                ' net of 13 fails (12 - 13 < 0) and a net of 12 passes.
                StatusBarPanel1.Text = "Amount must be equal to or less than the current points"
                txtNetAmount.SelectAll()
                txtNetAmount.Focus()
                Return False
            End If
        End If

        'check no suite
        If _Client.ActiveSuiteCount <= 0 Then
            ' Warns when the client has no active suite. The default button is No, and answering
            ' No sends focus back to the client code.
            If OTIISMessageBox.Show(_Client.ClientCode & " currently does not have active suite, process anyway?", "Transfer Loyalty Credit", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                txtClient.SelectAll()
                txtClient.Focus()
                Return False
            End If
        End If

        Return True
    End Function
    Private Sub txtNetAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNetAmount.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        ' When the shared key filter marks a keystroke as handled, the key was refused, and the
        ' status bar says why.
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub
End Class
