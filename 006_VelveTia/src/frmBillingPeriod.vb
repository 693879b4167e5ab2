' Adds or edits a billing period for one location. ShowAdd and ShowAddDialog put the form in Add
' mode and set the start date from the server clock; the start-date change handler then fills in
' the end date and period code. ShowEdit loads an existing period and detaches that handler before
' setting its dates. OK validates both markups, then either asks the location to add a new period
' or writes the markups back onto the loaded period.
Option Strict On
Imports OTIISSystemLib

Partial Public Class frmBillingPeriod

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _BillingPeriod As BillingPeriod
    Private _Location As Location
    Private CurrentMode As Mode
    Private Const Approved As String = "APPROVED"
    Private Const NotApproved As String = "NOT APPROVED"

    ''' <summary>
    ''' Periods normally run from the 21st of one month to the 20th of the next.
    ''' </summary>
    Private Const StartDay As Integer = 21
    Private Const EndDay As Integer = 20
    ''' <summary>
    ''' December and January break that pattern: the period ending in December stops on the 10th,
    ''' and the one ending in January starts on 11 December.
    ''' </summary>
    Private Const DecebmerEndDay As Integer = 10
    Private Const JanuaryStartDay As Integer = 11
    Private Const December As Integer = 12
    Private Const January As Integer = 1

    Private Enum Mode
        Add
        Edit
    End Enum


    ''' <summary>
    ''' In Add mode btnApprove is hidden, so approval can only be toggled on an existing period.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Location As Location)
        CurrentMode = Mode.Add
        _Location = Location
        btnApprove.Visible = False
        txtPeriodCode.Text = String.Empty
        txtLocation.Text = _Location.LocationCode
        txtTimeMarkup.Text = CStr(1)
        txtMBMarkUp.Text = CStr(1)

        ' Setting the start date raises dtpFrom_ValueChanged, which derives dtpTo and the period
        ' code from it.
        dtpFrom.Value = GetStartDate(OTIISSystemLib.Globals.OTIISServerTime().Year, OTIISSystemLib.Globals.OTIISServerTime().Month)
        txtStatus.Text = NotApproved
        StatusBar1.Panels(0).Text = String.Empty

        Me.Show()
    End Sub

    Friend Sub ShowAddDialog(ByVal Location As Location)
        CurrentMode = Mode.Add
        _Location = Location
        btnApprove.Visible = False
        txtPeriodCode.Text = String.Empty
        txtLocation.Text = _Location.LocationCode
        txtTimeMarkup.Text = CStr(1)
        txtMBMarkUp.Text = CStr(1)

        dtpFrom.Value = GetStartDate(OTIISSystemLib.Globals.OTIISServerTime().Year, OTIISSystemLib.Globals.OTIISServerTime().Month)
        txtStatus.Text = NotApproved
        StatusBar1.Panels(0).Text = String.Empty

        Me.ShowDialog()
    End Sub

    Friend Sub ShowEdit(ByVal BillingPeriod As BillingPeriod)
        CurrentMode = Mode.Edit
        _BillingPeriod = BillingPeriod
        txtPeriodCode.Text = _BillingPeriod.PeriodCode
        txtLocation.Text = _BillingPeriod.Location.LocationCode
        txtTimeMarkup.Text = CStr(_BillingPeriod.TimeMarkUp)
        txtMBMarkUp.Text = CStr(_BillingPeriod.MegMarkup)

        ' The handler stays detached for the rest of the form's life. Loading DateFrom therefore
        ' never recalculates the stored DateTo or the period code.
        RemoveHandler dtpFrom.ValueChanged, AddressOf dtpFrom_ValueChanged
        dtpFrom.Value = _BillingPeriod.DateFrom
        dtpTo.Value = _BillingPeriod.DateTo

        If _BillingPeriod.Approved Then
            txtStatus.Text = Approved
        Else
            txtStatus.Text = NotApproved
        End If

        StatusBar1.Panels(0).Text = ""

        Me.Show()
    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.ValueChanged
        If CurrentMode = Mode.Add Then
            ' The end date falls in the month after the start date. For example, From 21 Feb 2024
            ' gives 20 Mar 2024 and code "202403". From 11 Dec 2023 gives 20 Jan 2024 and code
            ' "202401".
            dtpTo.Value = GetEndDate(dtpFrom.Value.AddMonths(1).Year, dtpFrom.Value.AddMonths(1).Month)
            txtPeriodCode.Text = dtpTo.Value.Year & Format(dtpTo.Value.Month, "00")
        End If

    End Sub

    ''' <summary>
    ''' Gives the start of the period whose end falls in the given month. March 2024 gives 21 Feb
    ''' 2024, and January 2024 gives 11 Dec 2023.
    ''' </summary>
    Private Function GetStartDate(ByVal Year As Integer, ByVal Month As Integer) As Date
        Select Case Month
            Case January
                Return New Date(Year - 1, December, JanuaryStartDay)
            Case 2 To 12
                Return New Date(Year, Month - 1, StartDay)
        End Select
    End Function

    ''' <summary>
    ''' Gives the 20th of the given month, or the 10th when the month is December.
    ''' </summary>
    Private Function GetEndDate(ByVal Year As Integer, ByVal Month As Integer) As Date
        Select Case Month
            Case 1 To 11
                Return New Date(Year, Month, EndDay)
            Case December
                Return New Date(Year, Month, DecebmerEndDay)
        End Select
    End Function

    Private Sub txtMBMarkUp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMBMarkUp.GotFocus
        txtMBMarkUp.SelectAll()
    End Sub

    Private Sub txtTimeMarkUp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTimeMarkup.GotFocus
        txtTimeMarkup.SelectAll()
    End Sub

    Private Sub btnApprove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApprove.Click
        If CurrentMode = Mode.Edit Then
            ' The flag changes on the shared BillingPeriod object at once, so Cancel does not undo
            ' a toggle.
            _BillingPeriod.Approved = Not _BillingPeriod.Approved
            If _BillingPeriod.Approved Then
                txtStatus.Text = Approved
            Else
                txtStatus.Text = NotApproved
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.Add Then
                ' Val and CDec are safe here only because ValidateEntry has already confirmed both
                ' fields are numeric and not negative.
                _Location.AddBillingPeriod(txtPeriodCode.Text.Trim, CDec(Val(txtMBMarkUp.Text)), CDec(Val(txtTimeMarkup.Text)))
            ElseIf CurrentMode = Mode.Edit Then
                _BillingPeriod.MegMarkup = CDec(Val(txtMBMarkUp.Text))
                _BillingPeriod.TimeMarkUp = CDec(Val(txtTimeMarkup.Text))
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks MB markup before time markup and stops at the first failure. It focuses that field so
    ''' the user can correct it. Zero passes the checks.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If txtMBMarkUp.Text.Trim.Length = 0 Then
            StatusBar1.Panels(0).Text = "Please enter default charge rate"
            txtMBMarkUp.Focus()
            Return False

        ElseIf Not IsNumeric(txtMBMarkUp.Text.Trim) Or Val(txtMBMarkUp.Text.Trim) < 0 Then
            StatusBar1.Panels(0).Text = "value must be positive numeric"
            txtMBMarkUp.SelectAll()
            txtMBMarkUp.Focus()
            Return False
        ElseIf txtTimeMarkup.Text.Trim.Length = 0 Then
            StatusBar1.Panels(0).Text = "Please enter default charge rate"
            txtTimeMarkup.Focus()
            Return False
        ElseIf Not IsNumeric(txtTimeMarkup.Text.Trim) Or Val(txtTimeMarkup.Text.Trim) < 0 Then
            StatusBar1.Panels(0).Text = "value must be positive numeric"
            txtTimeMarkup.SelectAll()
            txtTimeMarkup.Focus()
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' ValidateDecimalKeyPress decides whether the key is rejected. A True e.Handled is treated as
    ''' a rejection and reported in the status bar.
    ''' </summary>
    Private Sub txtChargePerMin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTimeMarkup.KeyPress, txtMBMarkUp.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub

End Class
