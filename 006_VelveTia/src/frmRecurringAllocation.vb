' A Windows form for editing an existing recurring allocation. ShowEdit copies the object's values
' into the controls and shows the form. btnOK_Click runs ValidateEntry, then writes price,
' quantity, start date, note and either the current flag or the end date back onto the object held
' in _RecurringAllocation. ShowEdit must run before OK or Advance is clicked, because both work on
' that field. When a non-current allocation's end date falls before its last billed date, saving
' offers a credit back to the end date.
Imports OTIISSystemLib

Partial Public Class frmRecurringAllocation

    Private _RecurringAllocation As OTIISSystemLib.RecurringAllocation
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Shared methods "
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
    Private ReadOnly Property Price() As Decimal
        Get
            ' Parses the trimmed text through the site's decimal formatting, so the value is only
            ' meaningful after ValidateEntry has accepted the price.
            Return CurrentSite.FormatDecimalValue(Me.txtPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property ListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(Me.txtListPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property Qty() As Integer
        Get
            ' Val reads only the leading numeric part, so "12abc" gives 12 and an empty box gives
            ' 0; ValidateEntry rejects these before the value is used.
            Return CInt(Val(Me.txtQty.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property Note() As String
        Get
            Return txtNote.Text
        End Get
    End Property

#End Region

#Region " form Constructor Showing options "
    Friend Sub ShowEdit(ByVal aRecurringAllocation As RecurringAllocation)
        CurrentMode = Mode.Edit
        _RecurringAllocation = aRecurringAllocation
        txtItemCode.Text = _RecurringAllocation.ItemCode
        txtDescription.Text = _RecurringAllocation.ItemName
        txtPrice.Text = _RecurringAllocation.Price
        txtListPrice.Text = _RecurringAllocation.ListPrice
        txtQty.Text = _RecurringAllocation.Qty
        txtChargeUnit.Text = _RecurringAllocation.ChargeUnit.ToString
        dtpStart.Value = _RecurringAllocation.StartDate
        ' A current allocation has no real end date, so the locked end picker just shows the day
        ' before the same day next month; a start on the 15th shows the 14th. OK calls
        ' SetAsCurrent instead of saving this value.
        If _RecurringAllocation.IsCurrent Then
            dtpEnd.Enabled = False
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
            chkCurrent.Checked = True
        Else
            dtpEnd.Value = _RecurringAllocation.EndDate
            ' For a non-current allocation, the end date stays editable unless the first month is
            ' prorated.
            CheckFirstMonthProrataData()
        End If
        If _RecurringAllocation.Terminated Then
            StatusBarPanel1.Text = "This allocation is terminated and cannot be modified"
        Else
            StatusBarPanel1.Text = "Enter Recurring Allocation Details"
        End If

        txtNote.Text = _RecurringAllocation.Note
        Me.Show()
        txtPrice.SelectAll()
        txtPrice.Focus()
    End Sub

#End Region

    Private Const NoteForFirstMonth As String = "First Month Charge"


    Private Sub CheckFirstMonthProrataData()
        ' A prorated first month locks both the current checkbox and the end date.
        chkCurrent.Enabled = Not _RecurringAllocation.FirstMonthProrata
        dtpEnd.Enabled = Not _RecurringAllocation.FirstMonthProrata
    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpEnd.Enabled = Not chkCurrent.Checked
    End Sub

    Private Sub btnAdvance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvance.Click
        Dim frmAdvancedOption As New frmAdvancedOption
        frmAdvancedOption.ShowAdvancedOption(_RecurringAllocation)
        ' The advanced dialog received the same allocation, so the enabled state is read again
        ' from its flags once the dialog returns.
        chkCurrent.Enabled = Not _RecurringAllocation.FirstMonthProrata
        dtpEnd.Enabled = Not _RecurringAllocation.IsCurrent
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If
        With _RecurringAllocation
            ' The billing restart prompt appears only when the start date has changed. If the user
            ' answers yes, a new start on the 10th sets LastDateBilled to the 9th, so billing
            ' resumes from the new start.
            If .StartDate.Date <> StartDate.Date AndAlso _
                OTIISMessageBox.Show("Would you like to start billing this recurring charge from " & StartDate.ToShortDateString & "?", _
                            "Update last billed date", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                .LastDateBilled = StartDate.AddDays(-1)
            End If
            .Price = Price
            .StartDate = StartDate
            .Qty = Qty
            .Note = txtNote.Text
            ' The over-charge check runs only for non-current allocations, after the new end date
            ' has been stored.
            If chkCurrent.Checked Then
                .SetAsCurrent()
            Else
                .EndDate = EndDate
                CheckOverCharge()
            End If

        End With
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CheckOverCharge()
        ' Both conditions must hold: billing already covers days past the new end date, and the
        ' price is positive. Free allocations never prompt. The default button is No, so pressing
        ' Enter skips the credit.
        If _RecurringAllocation.LastDateBilled > EndDate And _RecurringAllocation.Price > 0 Then
            If OTIISMessageBox.Show("Up to " & _RecurringAllocation.LastDateBilled & " has already been charged in last invoice." & _
                        ControlChars.NewLine & "Do you want to enter credit note for this overcharge?", "Over Charge", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                _RecurringAllocation.CreditBack(EndDate)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The checks run in order and stop at the first failure, which sets a status message, focuses
    ''' the field and returns False. Price must be non-empty, numeric and not negative, so zero
    ''' passes. When the currency has no decimals, the decimal separator is also refused. Quantity
    ''' must be non-empty, numeric, not negative and free of ".".
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.txtPrice.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtPrice.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtPrice.Text.Trim) Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtPrice.SelectAll()
            Me.txtPrice.Focus()
            Return False
        ElseIf Val(Me.txtPrice.Text.Trim) < 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            Me.txtPrice.SelectAll()
            Me.txtPrice.Focus()
            Return False
        ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(Me.txtPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            Me.StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            Me.txtPrice.SelectAll()
            Me.txtPrice.Focus()
            Return False
        ElseIf Me.txtQty.Text.Trim.Length = 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive integer value"
            Me.txtQty.Focus()
            Return False
        ElseIf Not IsNumeric(Me.txtQty.Text.Trim) Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive integer value"
            Me.txtQty.SelectAll()
            Me.txtQty.Focus()
            Return False
        ElseIf Val(Me.txtQty.Text.Trim) < 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive integer value"
            Me.txtQty.SelectAll()
            Me.txtQty.Focus()
            Return False
        ElseIf InStr(Me.txtQty.Text, ".") > 0 Then
            Me.StatusBarPanel1.Text = "Invalid value, please enter positive integer value"
            Me.txtQty.SelectAll()
            Me.txtQty.Focus()
            Return False
        ElseIf Not chkCurrent.Checked AndAlso StartDate > EndDate Then
            Me.StatusBarPanel1.Text = "Invalid value, Start Date must be prior to the End Date"
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
            dtpEnd.Focus()
            Return False
        ElseIf Not chkCurrent.Checked AndAlso dtpEnd.Value < dtpStart.Value Then
            Me.StatusBarPanel1.Text = "Invalid Entry. End date cannot be prior to the start date"
            dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' The helper marks a rejected key by setting e.Handled, and the status hint appears only
        ' in that case.
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' Same pattern as the price box, using the integer key filter.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then
            Me.StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
