' Runs a modal dialog that records a security-deposit refund for a client. ShowRefund fills the
' fields from the given client and held amount, switches to refund mode and blocks in ShowDialog.
' The client and item are looked up again from their text boxes by code each time they are read.
' The amount is checked both when the field is validated and in ValidateEntry. btnOK posts the
' refund through the client only after every check passes, and the held amount passed to
' ShowRefund is the upper limit.
Option Explicit On

Public Class frmManageDepositAmt

#Region " Windows Form Designer generated code "

    Private Enum Mode
        Add
        Refund
    End Enum

    Private _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' The held amount given to ShowRefund; the refund must not go above it.
    ''' </summary>
    Private _OriginalAmt As Decimal
    Private _MaxRefund As Decimal
    ''' <summary>
    ''' The upper-limit check and the posting in btnOK both run only when this is Refund; otherwise
    ''' OK just closes the dialog.
    ''' </summary>
    Private CurrentMode As Mode

    ''' <summary>
    ''' Looks up the typed code on every read, so a changed or unmatched code gives a different
    ''' client or Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedClient() As OTIISSystemLib.Client
        Get
            Return Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property SelectedItem() As OTIISSystemLib.AvailableItem
        Get
            Return Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
        End Get
    End Property

    ''' <summary>
    ''' CDec throws on text that is not numeric, so btnOK reads this only after ValidateEntry has
    ''' passed the IsNumeric check.
    ''' </summary>
    Private ReadOnly Property AmountRefund() As Decimal
        Get
            Return CDec(txtAmtRefund.Text.Trim)
        End Get
    End Property

    Friend Sub ShowRefund(ByVal AmtHeld As Decimal, ByVal Client As OTIISSystemLib.Client)
        _Client = Client
        _OriginalAmt = AmtHeld
        CurrentMode = Mode.Refund
        Me.btnSearchClient.Visible = False
        Me.btnSearchItem.Visible = True
        txtBalance.Text = CStr(Client.CurrentTotalOutStandingBalance)
        txtClient.Text = Client.ClientCode
        ' Must come after txtClient is set, because GetDefaultItemCode reads SelectedClient from
        ' that box.
        txtItem.Text = Me.GetDefaultItemCode()
        txtAmtHeld.Text = CStr(Client.CurrentSecurityDepositHeld)
        StatusBarPanel1.Text = String.Empty
        txtNote.Text = String.Empty
        ' Starts at the full held amount, for example 500, and is selected so that typing replaces
        ' it.
        txtAmtRefund.Text = CStr(AmtHeld)
        DTPDepositDate.Value = OTIISSystemLib.Globals.OTIISServerTime().Date
        txtAmtRefund.SelectAll()
        txtAmtRefund.Focus()
        Me.SetLockTextBox()
        Me.ShowDialog()
    End Sub
#End Region

    Private Sub SetLockTextBox()
        ' An empty menu replaces the text box's built-in right-click edit menu.
        txtAmtRefund.ContextMenu = New ContextMenu
    End Sub

    Private Function GetDefaultItemCode() As String
        Dim item As OTIISSystemLib.AvailableItem
        ' Uses the client's type ID when the code matches a client, and the current site's type
        ' otherwise.
        If Me.SelectedClient Is Nothing Then
            item = GetAvailableDefaultItem(Globals.CurrentSite.SiteType.SiteTypeID)
        Else
            item = GetAvailableDefaultItem(Me.SelectedClient.ClientType.ID)
        End If
        If item Is Nothing Then
            Return String.Empty
        Else
            Return item.ItemCode
        End If
    End Function

    ''' <summary>
    ''' ChineseMedicinesCentre maps to the Card item and Physio to the Session item; any other value
    ''' returns Nothing, which leaves the item code empty.
    ''' </summary>
    Private Function GetAvailableDefaultItem(ByVal SiteType As OTIISSystemLib.OTIISSiteType) As OTIISSystemLib.AvailableItem
        Select Case SiteType
            Case OTIISSystemLib.OTIISSiteType.ChineseMedicinesCentre
                Return Globals.CurrentSite.GetAvailableItemByType(OTIISSystemLib.OTIISItemType.Card)
            Case OTIISSystemLib.OTIISSiteType.Physio
                Return Globals.CurrentSite.GetAvailableItemByType(OTIISSystemLib.OTIISItemType.Session)
        End Select
        Return Nothing
    End Function

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim F As New frmSelectClient
        Dim initValue As String = String.Empty

        ' Text that already matches a client is not passed as the search's starting value.
        If Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            initValue = txtClient.Text.Trim
        End If

        F.ShowAllClientsDialog(initValue)

        If F.DialogResult = Windows.Forms.DialogResult.OK Then
            txtClient.Text = F.Client.ClientCode
        End If
        F.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z or F5 opens the same search as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim F As New frmSearchItem

        F.ShowAllAvailableItems(txtItem.Text.Trim)

        If F.DialogResult = Windows.Forms.DialogResult.OK Then
            txtItem.Text = F.SelectedItem.ItemCode
        End If
        txtItem.Focus()
        F.Dispose()

    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchItem_Click(sender, e)
        End If
    End Sub

    Private Sub txtAmtRefund_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAmtRefund.Validating
        ' Val reads the leading number, so "600" against a held 500 cancels the validation and
        ' keeps focus in the box.
        If CurrentMode = Mode.Refund AndAlso Val(txtAmtRefund.Text.Trim) > _OriginalAmt Then
            StatusBarPanel1.Text = "Amount cannot be greater than the held amount"
            txtAmtRefund.SelectAll()
            txtAmtRefund.Focus()
            e.Cancel = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When a check fails, the dialog stays open and the reason is shown in the status bar.
        If Not ValidateEntry() Then Exit Sub
        If CurrentMode = Mode.Refund Then
            Me.SelectedClient().AddDepositRefund(Me.SelectedItem, Me.AmountRefund, DTPDepositDate.Value.Date, txtNote.Text)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the checks in order: empty, numeric, within the held amount, decimal use, client and
    ''' item. The first failure sets the status text, focuses the bad field and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtAmtRefund.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please enter amount to refund"
            txtAmtRefund.SelectAll()
            txtAmtRefund.Focus()
            Return False
        End If

        If Not IsNumeric(txtAmtRefund.Text.Trim) Then
            StatusBarPanel1.Text = "Please enter numerice value"
            txtAmtRefund.SelectAll()
            txtAmtRefund.Focus()
            Return False
        End If

        If CurrentMode = Mode.Refund AndAlso Val(txtAmtRefund.Text.Trim) > _OriginalAmt Then
            StatusBarPanel1.Text = "Amount cannot be greater than the held amount"
            txtAmtRefund.SelectAll()
            txtAmtRefund.Focus()
            Return False
        End If

        ' If the currency does not allow decimals, any separator in the text rejects it; for
        ' example "10.50" fails when the separator is ".".
        If Not Globals.CurrentSite.Country.Currency.UseDecimal And InStr(txtAmtRefund.Text, Globals.CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " + Globals.CurrentSite.Country.Currency.Description
            txtAmtRefund.SelectAll()
            txtAmtRefund.Focus()
            Return False
        End If

        If Me.SelectedClient Is Nothing Then
            StatusBarPanel1.Text = "Please select client"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If

        If Me.SelectedItem Is Nothing Then
            StatusBarPanel1.Text = "Please select item"
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Leaves key filtering to Globals.ValidateDecimalKeyPress and shows a message when that call
    ''' marks the key as handled.
    ''' </summary>
    Private Sub txtAmtRefund_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Globals.ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If

    End Sub
End Class
