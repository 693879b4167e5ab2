' The form gathers an item, prices, quantity, note and date range for one client and turns them
' into recurring charge allocations on that client. ShowRecurringItemList must be called first: it
' stores the client, fills in defaults and shows the form. The item code is looked up through
' CurrentSite when the item box loses focus, after a search, and again inside ValidateEntry. OK
' runs ValidateEntry and, only if it passes, calls CreateRecurringAllocation, which reads the
' private properties. The _AvailableItem field carries the looked-up item from validation to
' creation.
Option Strict On
Option Explicit On
Public Class frmAllocateRecurringItem
    Inherits System.Windows.Forms.Form

#Region "Private Class Member Declarations"
    Private _Client As OTIISSystemLib.Client
    Private _ItemList As ArrayList
    ''' <summary>
    ''' Set by txtItem_Validating and set again by ValidateEntry just before
    ''' CreateRecurringAllocation passes it to the client, so creation uses the item matching the
    ''' final text.
    ''' </summary>
    Private _AvailableItem As OTIISSystemLib.AvailableItem
    Private WithEvents theView As DataView
    ''' <summary>
    ''' Fixed note given to the separate first-month allocation in place of the user's note.
    ''' </summary>
    Private Const NoteForFirstMonth As String = "First Month Charge"
#End Region

#Region "Property"
    ''' <summary>
    ''' Both dates drop the time part, so the month-end comparisons in CreateRecurringAllocation
    ''' work on whole days.
    ''' </summary>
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
    ''' Read only from CreateRecurringAllocation, after ValidateEntry has confirmed the price text
    ''' is present and numeric.
    ''' </summary>
    Private ReadOnly Property Price() As Decimal
        Get
            Price = CDec(CurrentSite.FormatDecimalValue((txtPrice.Text.Trim)))
        End Get
    End Property
    Private ReadOnly Property ListPrice() As Decimal
        Get
            ListPrice = CDec(CurrentSite.FormatDecimalValue((txtListPrice.Text.Trim)))
        End Get
    End Property
    ''' <summary>
    ''' Val reads the numeric value of the text; ValidateEntry has already rejected empty, zero,
    ''' negative and dotted quantities.
    ''' </summary>
    Private ReadOnly Property Qty() As Integer
        Get
            Qty = CInt(Val(txtQty.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property Note() As String
        Get
            Note = txtNote.Text
        End Get
    End Property
#End Region

#Region "Predefine Methods"
    ''' <summary>
    ''' Defaults the end date to the day before the same date next month, so a start of 15 March
    ''' gives an end of 14 April. Setting chkCurrent raises the CheckedChanged handlers when its
    ''' value changes, which disables the end date and selects the first-month Yes option.
    ''' </summary>
    Friend Sub ShowRecurringItemList(ByVal aClient As OTIISSystemLib.Client)
        _Client = aClient
        _ItemList = New ArrayList

        lblCode.Text = _Client.ClientCode
        lblClientName.Text = _Client.CompanyName

        dtpStart.Value = OTIISSystemLib.Globals.OTIISServerTime()
        dtpEnd.Value = OTIISSystemLib.Globals.OTIISServerTime.AddMonths(1).AddDays(-1)
        txtPrice.Text = String.Empty
        txtListPrice.Text = String.Empty
        txtNote.Text = String.Empty
        txtQty.Text = CStr(1)
        chkMarkUp.Checked = True

        StatusBarPanel1.Text = "Allocate Recurring Charge Item"
        txtItem.Text = String.Empty

        chkCurrent.Checked = True
        Me.Show()
    End Sub

    Private Sub chkCurrent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpEnd.Enabled = Not (chkCurrent.Checked)
    End Sub
#End Region

#Region "Button Click"

    ''' <summary>
    ''' An open-ended allocation forces the first-month option to Yes; unchecking leaves the radio
    ''' buttons as they were.
    ''' </summary>
    Private Sub chkCurrentAllocation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCurrent.CheckedChanged
        dtpEnd.Enabled = Not (chkCurrent.Checked)
        If chkCurrent.Checked Then
            rbtnYes.Checked = True
            rbtnNo.Checked = False
        End If
    End Sub


    ''' <summary>
    ''' Both price boxes take the chosen item's current price, so a price typed earlier is replaced.
    ''' _AvailableItem is not set here; ValidateEntry looks the code up again.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim aForm As New frmSearchItem
        aForm.ShowAllRecurringItemsWithoutDiffType(txtItem.Text.Trim)
        If aForm.DialogResult = DialogResult.OK Then
            txtItem.Text = aForm.SelectedItem.ItemCode
            txtListPrice.Text = CStr(aForm.SelectedItem.CurrentPrice)
            txtPrice.Text = CStr(aForm.SelectedItem.CurrentPrice)
        End If
        txtItem.Focus()
        aForm.Dispose()
    End Sub
#End Region

#Region "Textbox Validating and other events"
    ''' <summary>
    ''' Alt+Z and F5 are keyboard shortcuts for the item search.
    ''' </summary>
    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            Call btnSearchItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Call btnSearchItem_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The code is upper-cased before lookup. An unknown code leaves the text and prices as they
    ''' are; ValidateEntry rejects it later.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        _AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If Not (_AvailableItem Is Nothing) Then
            txtItem.Text = _AvailableItem.ItemCode
            txtListPrice.Text = CStr(_AvailableItem.CurrentPrice)
            txtPrice.Text = CStr(_AvailableItem.CurrentPrice)
        End If
    End Sub
#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' On failed validation the form stays open with the reason in the status bar.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            CreateRecurringAllocation()
            Me.Close()
            Me.Dispose()
        End If
    End Sub

#Region "TextBox Validation"
    ''' <summary>
    ''' With first month Yes, the first month is charged as its own allocation with the fixed note;
    ''' with No, a single allocation covers the whole period, open-ended when chkCurrent is checked.
    ''' </summary>
    Private Sub CreateRecurringAllocation()
        If rbtnYes.Checked Then
            If chkCurrent.Checked Then
                _Client.CreateFirstMonthRecurringAllocation(_AvailableItem, StartDate, Price, ListPrice, Qty, NoteForFirstMonth)

                _Client.CreateRecurringAllocation(_AvailableItem, StartDate.AddMonths(1), Price, ListPrice, Qty, Note, chkMarkUp.Checked)
            Else
                ' Example with a start of 10 Jan, whose month end is 9 Feb: an end of 1 Feb gives
                ' one ranged allocation with the user's note and no split; an end of 9 Feb gives
                ' only the first-month charge; an end of 30 Apr gives the first-month charge plus
                ' an allocation from 10 Feb to 30 Apr.
                Select Case EndDate
                    Case Is < StartDate.AddMonths(1).AddDays(-1)
                        _Client.CreateRecurringAllocation(_AvailableItem, StartDate, EndDate, Price, ListPrice, Qty, Note, chkMarkUp.Checked)
                    Case StartDate.AddMonths(1).AddDays(-1)
                        _Client.CreateFirstMonthRecurringAllocation(_AvailableItem, StartDate, Price, ListPrice, Qty, NoteForFirstMonth)
                    Case Else
                        _Client.CreateFirstMonthRecurringAllocation(_AvailableItem, StartDate, Price, ListPrice, Qty, NoteForFirstMonth)

                        _Client.CreateRecurringAllocation(_AvailableItem, StartDate.AddMonths(1), EndDate, Price, ListPrice, Qty, Note, chkMarkUp.Checked)
                End Select
            End If
        Else
            If chkCurrent.Checked Then
                _Client.CreateRecurringAllocation(_AvailableItem, StartDate, Price, ListPrice, Qty, Note, chkMarkUp.Checked)
            Else
                _Client.CreateRecurringAllocation(_AvailableItem, StartDate, EndDate, Price, ListPrice, Qty, Note, chkMarkUp.Checked)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, which sets the status text, moves focus
    ''' to the field and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        _AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If _AvailableItem Is Nothing Then
            StatusBarPanel1.Text = "Invalid Item, please select an item for recurring charge"
            txtItem.Focus()
            txtItem.SelectAll()
            Return (False)

        ElseIf txtPrice.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return (False)

        ElseIf Not IsNumeric(txtPrice.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtPrice.Focus()
            Return (False)

        ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(txtPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
            StatusBarPanel1.Text = "cannot use decimal value for " & CurrentSite.Country.Currency.Description
            txtPrice.SelectAll()
            txtPrice.Focus()
            Return (False)

        ElseIf txtQty.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtQty.Focus()
            Return (False)

        ElseIf Not IsNumeric(txtQty.Text.Trim) Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtQty.Focus()
            Return (False)

        ElseIf Val(txtQty.Text.Trim) <= 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtQty.Focus()
            Return (False)

        ElseIf InStr(txtQty.Text, ".") > 0 Then
            StatusBarPanel1.Text = "Invalid value, please enter positive numeric value"
            txtQty.SelectAll()
            txtQty.Focus()
            Return (False)

        ElseIf chkCurrent.Checked = False Then
            If dtpEnd.Value < dtpStart.Value Then
                StatusBarPanel1.Text = "Invalid Entry. End date cannot be prior to the start date"
                dtpEnd.Value = dtpStart.Value.AddMonths(1).AddDays(-1)
                Return (False)
            End If
        End If
        Return (True)
    End Function

    ''' <summary>
    ''' When the shared integer key check marks the key as handled, the keystroke is dropped and a
    ''' hint is shown.
    ''' </summary>
    Private Sub txtQty_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

    ''' <summary>
    ''' Same keystroke filter as the quantity box, using the decimal variant of the helper.
    ''' </summary>
    Private Sub txtPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
#End Region
End Class
