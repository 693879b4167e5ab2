' Lets the user view and edit a site's booking rules on two pages: a weekly page with open, after
' and close times plus an all-day-off flag for each weekday, and a holiday page listing holiday
' rules filtered by year and month. ShowBookingRule is the entry point; it fills the site fields,
' formats the grid, loads the holiday page and then the weekly page before showing the form.
' Weekly edits stay in the pickers until OK copies them onto CurrentSite's rule objects, while
' holiday rules are removed directly through theView or added and edited in a separate
' frmBookingRule window. theView is the state shared by loading, filtering, removal and selection.
Imports System.ComponentModel

Public Class frmSelectBookingRule
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holiday rule view set by LoadHolidayPage; UpdateView filters it and binds the grid to it,
    ''' and Remove and Select index into it by grid row, so LoadHolidayPage must run before any
    ''' combo selection calls UpdateView.
    ''' </summary>
    Private theView As OTIISSystemLib.BookingHolidayRuleView

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' The order matters: LoadHolidayPage assigns theView before its combo selections fire
    ''' UpdateView, and LoadWeeklyPage sets defaults before the stored rules overwrite them.
    ''' </summary>
    Friend Sub ShowBookingRule()
        txtSite.Text = CurrentSite.SiteID
        txtSiteName.Text = CurrentSite.SiteName
        FormatDataGrid()
        LoadHolidayPage()
        LoadWeeklyPage()
        StatusBarPanel1.Text = ""
        Me.Show()
    End Sub
    Private Sub FormatDataGrid()
        ' Applies the site's culture to every text column in every table style, so grid values are
        ' formatted for the site; other column types keep their own formatting.
        For Each tblStyle As DataGridTableStyle In dgBookingHolidayRule.TableStyles
            For Each colStyle As Object In tblStyle.GridColumnStyles
                If TypeOf colStyle Is DataGridTextBoxColumn Then
                    CType(colStyle, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub
    Private Sub dgBookingHolidayRule_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBookingHolidayRule.CurrentCellChanged
        ' Highlights the whole row of the current cell so the visible selection matches
        ' CurrentRowIndex, the index used by Remove and Select; -1 means no current row.
        If dgBookingHolidayRule.CurrentRowIndex > -1 Then
            dgBookingHolidayRule.Select(dgBookingHolidayRule.CurrentRowIndex)
        End If
    End Sub

#Region " Weekly Page "

    Private Sub LoadWeeklyPage()
        LoadDefaultTime()
        LoadCurrentRules()
    End Sub

    ''' <summary>
    ''' One handler serves all seven checkboxes and recomputes all 21 pickers, so it does not need
    ''' to know which day changed. It also runs when code changes Checked in LoadDefaultTime or
    ''' SetRuleOnDay, keeping the enabled state in line with loaded values.
    ''' </summary>
    Private Sub chkAllDayOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSunAllDayOff.CheckedChanged, chkMonAllDayOff.CheckedChanged, chkTueAllDayOff.CheckedChanged, chkWedAllDayOff.CheckedChanged, chkThuAllDayOff.CheckedChanged, chkFriAllDayOff.CheckedChanged, chkSatAllDayOff.CheckedChanged
        dtpSunOpen.Enabled = Not chkSunAllDayOff.Checked
        dtpMonOpen.Enabled = Not chkMonAllDayOff.Checked
        dtpTueOpen.Enabled = Not chkTueAllDayOff.Checked
        dtpWedOpen.Enabled = Not chkWedAllDayOff.Checked
        dtpThuOpen.Enabled = Not chkThuAllDayOff.Checked
        dtpFriOpen.Enabled = Not chkFriAllDayOff.Checked
        dtpSatOpen.Enabled = Not chkSatAllDayOff.Checked

        dtpSunAfter.Enabled = Not chkSunAllDayOff.Checked
        dtpMonAfter.Enabled = Not chkMonAllDayOff.Checked
        dtpTueAfter.Enabled = Not chkTueAllDayOff.Checked
        dtpWedAfter.Enabled = Not chkWedAllDayOff.Checked
        dtpThuAfter.Enabled = Not chkThuAllDayOff.Checked
        dtpFriAfter.Enabled = Not chkFriAllDayOff.Checked
        dtpSatAfter.Enabled = Not chkSatAllDayOff.Checked

        dtpSunClose.Enabled = Not chkSunAllDayOff.Checked
        dtpMonClose.Enabled = Not chkMonAllDayOff.Checked
        dtpTueClose.Enabled = Not chkTueAllDayOff.Checked
        dtpWedClose.Enabled = Not chkWedAllDayOff.Checked
        dtpThuClose.Enabled = Not chkThuAllDayOff.Checked
        dtpFriClose.Enabled = Not chkFriAllDayOff.Checked
        dtpSatClose.Enabled = Not chkSatAllDayOff.Checked
    End Sub

    Private Sub LoadDefaultTime()
        ' Only controls directly in the form's Controls collection are visited, and a picker gets
        ' a default only if its Tag is OPEN, AFTER or CLOSE.
        For Each ctl As Control In Controls
            If TypeOf ctl Is DateTimePicker Then
                If ctl.Tag = "OPEN" Then
                    ' Defaults use today's date with 9:00 open, 17:30 after and 19:30 close; only
                    ' the time of day carries meaning here.
                    CType(ctl, DateTimePicker).Value = New Date(Today.Year, Today.Month, Today.Day, 9, 0, 0, 0)
                ElseIf ctl.Tag = "AFTER" Then
                    CType(ctl, DateTimePicker).Value = New Date(Today.Year, Today.Month, Today.Day, 17, 30, 0, 0)
                ElseIf ctl.Tag = "CLOSE" Then
                    CType(ctl, DateTimePicker).Value = New Date(Today.Year, Today.Month, Today.Day, 19, 30, 0, 0)
                End If
            End If
        Next

        ' Sunday and Saturday start as days off; LoadCurrentRules then overwrites every day's flag
        ' and times with the stored rule.
        chkSunAllDayOff.Checked = True
        chkSatAllDayOff.Checked = True
    End Sub

    ''' <summary>
    ''' Fetches each day's rule and passes its fields on; SetRuleOnDay routes by the rule's own
    ''' DayOfWeek value, not by the day requested.
    ''' </summary>
    Private Sub LoadCurrentRules()
        Dim weeklyRule As OTIISSystemLib.BookingWeeklyRule
        weeklyRule = CurrentSite.GetBookingRule(DayOfWeek.Sunday)
        SetRuleOnDay(weeklyRule.DayOfWeek, weeklyRule.OpenTime, weeklyRule.AfterTime, weeklyRule.CloseTime, weeklyRule.CloseAllDay)

        weeklyRule = CurrentSite.GetBookingRule(DayOfWeek.Monday)
        SetRuleOnDay(weeklyRule.DayOfWeek, weeklyRule.OpenTime, weeklyRule.AfterTime, weeklyRule.CloseTime, weeklyRule.CloseAllDay)

        weeklyRule = CurrentSite.GetBookingRule(DayOfWeek.Tuesday)
        SetRuleOnDay(weeklyRule.DayOfWeek, weeklyRule.OpenTime, weeklyRule.AfterTime, weeklyRule.CloseTime, weeklyRule.CloseAllDay)

        weeklyRule = CurrentSite.GetBookingRule(DayOfWeek.Wednesday)
        SetRuleOnDay(weeklyRule.DayOfWeek, weeklyRule.OpenTime, weeklyRule.AfterTime, weeklyRule.CloseTime, weeklyRule.CloseAllDay)

        weeklyRule = CurrentSite.GetBookingRule(DayOfWeek.Thursday)
        SetRuleOnDay(weeklyRule.DayOfWeek, weeklyRule.OpenTime, weeklyRule.AfterTime, weeklyRule.CloseTime, weeklyRule.CloseAllDay)

        weeklyRule = CurrentSite.GetBookingRule(DayOfWeek.Friday)
        SetRuleOnDay(weeklyRule.DayOfWeek, weeklyRule.OpenTime, weeklyRule.AfterTime, weeklyRule.CloseTime, weeklyRule.CloseAllDay)

        weeklyRule = CurrentSite.GetBookingRule(DayOfWeek.Saturday)
        SetRuleOnDay(weeklyRule.DayOfWeek, weeklyRule.OpenTime, weeklyRule.AfterTime, weeklyRule.CloseTime, weeklyRule.CloseAllDay)
    End Sub

    ''' <summary>
    ''' The parameter named DayOfWeek hides the type name, so the cases must spell out
    ''' Global.System.DayOfWeek. The checkbox is set first, which fires the enabling handler.
    ''' Setting a picker's Value outside its MinDate to MaxDate range throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub SetRuleOnDay(ByVal DayOfWeek As DayOfWeek, ByVal OpenTime As DateTime, ByVal AfterTime As DateTime, ByVal CloseTime As DateTime, ByVal AllDayOff As Boolean)
        Select Case DayOfWeek
            Case Global.System.DayOfWeek.Sunday
                chkSunAllDayOff.Checked = AllDayOff
                dtpSunOpen.Value = OpenTime
                dtpSunAfter.Value = AfterTime
                dtpSunClose.Value = CloseTime
            Case Global.System.DayOfWeek.Monday
                chkMonAllDayOff.Checked = AllDayOff
                dtpMonOpen.Value = OpenTime
                dtpMonAfter.Value = AfterTime
                dtpMonClose.Value = CloseTime
            Case Global.System.DayOfWeek.Tuesday
                chkTueAllDayOff.Checked = AllDayOff
                dtpTueOpen.Value = OpenTime
                dtpTueAfter.Value = AfterTime
                dtpTueClose.Value = CloseTime
            Case Global.System.DayOfWeek.Wednesday
                chkWedAllDayOff.Checked = AllDayOff
                dtpWedOpen.Value = OpenTime
                dtpWedAfter.Value = AfterTime
                dtpWedClose.Value = CloseTime
            Case Global.System.DayOfWeek.Thursday
                chkThuAllDayOff.Checked = AllDayOff
                dtpThuOpen.Value = OpenTime
                dtpThuAfter.Value = AfterTime
                dtpThuClose.Value = CloseTime
            Case Global.System.DayOfWeek.Friday
                chkFriAllDayOff.Checked = AllDayOff
                dtpFriOpen.Value = OpenTime
                dtpFriAfter.Value = AfterTime
                dtpFriClose.Value = CloseTime
            Case Global.System.DayOfWeek.Saturday
                chkSatAllDayOff.Checked = AllDayOff
                dtpSatOpen.Value = OpenTime
                dtpSatAfter.Value = AfterTime
                dtpSatClose.Value = CloseTime
        End Select
    End Sub

    ''' <summary>
    ''' Writes every picker and checkbox onto the object GetBookingRule returns for each day; the
    ''' times of all-day-off days are written too, even though their pickers are disabled.
    ''' </summary>
    Private Sub UpdateWeeklyRule()
        CurrentSite.GetBookingRule(DayOfWeek.Sunday).OpenTime = dtpSunOpen.Value
        CurrentSite.GetBookingRule(DayOfWeek.Monday).OpenTime = dtpMonOpen.Value
        CurrentSite.GetBookingRule(DayOfWeek.Tuesday).OpenTime = dtpTueOpen.Value
        CurrentSite.GetBookingRule(DayOfWeek.Wednesday).OpenTime = dtpWedOpen.Value
        CurrentSite.GetBookingRule(DayOfWeek.Thursday).OpenTime = dtpThuOpen.Value
        CurrentSite.GetBookingRule(DayOfWeek.Friday).OpenTime = dtpFriOpen.Value
        CurrentSite.GetBookingRule(DayOfWeek.Saturday).OpenTime = dtpSatOpen.Value

        CurrentSite.GetBookingRule(DayOfWeek.Sunday).AfterTime = dtpSunAfter.Value
        CurrentSite.GetBookingRule(DayOfWeek.Monday).AfterTime = dtpMonAfter.Value
        CurrentSite.GetBookingRule(DayOfWeek.Tuesday).AfterTime = dtpTueAfter.Value
        CurrentSite.GetBookingRule(DayOfWeek.Wednesday).AfterTime = dtpWedAfter.Value
        CurrentSite.GetBookingRule(DayOfWeek.Thursday).AfterTime = dtpThuAfter.Value
        CurrentSite.GetBookingRule(DayOfWeek.Friday).AfterTime = dtpFriAfter.Value
        CurrentSite.GetBookingRule(DayOfWeek.Saturday).AfterTime = dtpSatAfter.Value

        CurrentSite.GetBookingRule(DayOfWeek.Sunday).CloseTime = dtpSunClose.Value
        CurrentSite.GetBookingRule(DayOfWeek.Monday).CloseTime = dtpMonClose.Value
        CurrentSite.GetBookingRule(DayOfWeek.Tuesday).CloseTime = dtpTueClose.Value
        CurrentSite.GetBookingRule(DayOfWeek.Wednesday).CloseTime = dtpWedClose.Value
        CurrentSite.GetBookingRule(DayOfWeek.Thursday).CloseTime = dtpThuClose.Value
        CurrentSite.GetBookingRule(DayOfWeek.Friday).CloseTime = dtpFriClose.Value
        CurrentSite.GetBookingRule(DayOfWeek.Saturday).CloseTime = dtpSatClose.Value

        CurrentSite.GetBookingRule(DayOfWeek.Sunday).CloseAllDay = chkSunAllDayOff.Checked
        CurrentSite.GetBookingRule(DayOfWeek.Monday).CloseAllDay = chkMonAllDayOff.Checked
        CurrentSite.GetBookingRule(DayOfWeek.Tuesday).CloseAllDay = chkTueAllDayOff.Checked
        CurrentSite.GetBookingRule(DayOfWeek.Wednesday).CloseAllDay = chkWedAllDayOff.Checked
        CurrentSite.GetBookingRule(DayOfWeek.Thursday).CloseAllDay = chkThuAllDayOff.Checked
        CurrentSite.GetBookingRule(DayOfWeek.Friday).CloseAllDay = chkFriAllDayOff.Checked
        CurrentSite.GetBookingRule(DayOfWeek.Saturday).CloseAllDay = chkSatAllDayOff.Checked
    End Sub

#End Region

#Region " Holiday Page "

    Private Sub LoadHolidayPage()
        ' The initial fetch uses the local clock's year and month, while the rows shown afterwards
        ' are set by the year and month filter in UpdateView.
        theView = CurrentSite.GetAllBookingHolidayRule(Now.Year, Now.Month)
        LoadYearAndMonth()
    End Sub

    Private Sub LoadYearAndMonth()
        Dim i As Integer
        Dim currMonth As Integer
        ' The year list covers the server's current year and the next one; with server year N the
        ' items are N and N+1.
        Dim currYear As Integer = OTIISSystemLib.Globals.OTIISServerTime.Year
        cboYear.Items.Clear()
        For i = 0 To 1
            cboYear.Items.Add(currYear + i)
        Next
        ' This fires UpdateView while the month combo is cleared, so its SelectedIndex is -1 and
        ' the filter briefly gets month 0; the month selection below fires it again with the real
        ' month.
        cboYear.SelectedIndex = 0

        cboMonth.Items.Clear()
        ' MonthName gives culture-specific names for months 1 to 12; the server month maps to
        ' index month minus one, so month 3 selects index 2.
        For i = 0 To 11
            cboMonth.Items.Add(MonthName(i + 1))
            If i + 1 = OTIISSystemLib.Globals.OTIISServerTime.Month Then
                currMonth = i
            End If
        Next
        ' The month combo was cleared to -1, so any index from 0 to 11 is a change and UpdateView
        ' runs with the full year and month filter.
        cboMonth.SelectedIndex = currMonth
    End Sub

    Private Sub cboYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYear.SelectedIndexChanged
        UpdateView()
    End Sub

    Private Sub cboMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMonth.SelectedIndexChanged
        UpdateView()
    End Sub

    Private Sub UpdateView()
        ' The year comes from the selected item and the month is the index plus one, so the third
        ' entry filters month 3. The table style's MappingName must equal the table name for the
        ' style to apply, so it is set before binding.
        theView.SetRowItemFilter(CInt(cboYear.SelectedItem), cboMonth.SelectedIndex + 1)
        dgBookingHolidayRule.TableStyles.Item(0).MappingName = theView.Table.TableName
        dgBookingHolidayRule.DataSource = theView
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The add form opens as a sibling in the same MDI parent and is not modal, so this grid is
        ' not refreshed from here.
        Dim frmAdd As frmBookingRule = New frmBookingRule
        frmAdd.MdiParent = Me.MdiParent
        frmAdd.ShowAdd()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' Relies on the grid's row index being the same as the row position in theView.
        If dgBookingHolidayRule.CurrentRowIndex > -1 AndAlso Not (theView Is Nothing) Then
            theView.Remove(dgBookingHolidayRule.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgBookingHolidayRule.CurrentRowIndex > -1 Then
            Dim frmSelect As frmBookingRule = New frmBookingRule
            frmSelect.MdiParent = Me.MdiParent
            ' Passes the rule at the current grid row to a separate edit window in the same MDI
            ' parent.
            frmSelect.ShowEdit(theView.GetBookingHolidayRule(dgBookingHolidayRule.CurrentRowIndex))
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Closes without UpdateWeeklyRule, so picker changes are dropped; holiday removals already
    ''' made through theView are kept.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Weekly values must be copied onto the site's rules before Close and Dispose tear down
        ' the pickers.
        UpdateWeeklyRule()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub dtpSunOpen_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpSunOpen.Validating, dtpMonOpen.Validating, dtpTueOpen.Validating, dtpWedOpen.Validating, dtpThuOpen.Validating, dtpFriOpen.Validating, dtpSatOpen.Validating, dtpSunClose.Validating, dtpMonClose.Validating, dtpTueClose.Validating, dtpWedClose.Validating, dtpThuClose.Validating, dtpFriClose.Validating, dtpSatClose.Validating, dtpSunAfter.Validating, dtpMonAfter.Validating, dtpTueAfter.Validating, dtpWedAfter.Validating, dtpThuAfter.Validating, dtpFriAfter.Validating, dtpSatAfter.Validating
        ' Blocks leaving a picker whose minute is not a multiple of five: 9:07 gives 7 Mod 5 = 2
        ' and focus stays, while 9:05 passes. Setting e.Cancel keeps focus on the picker until it
        ' is corrected.
        If TypeOf sender Is DateTimePicker Then
            If CType(sender, DateTimePicker).Value.Minute Mod 5 <> 0 Then
                StatusBarPanel1.Text = "Invalid value. Minute value should be divisible by 5"
                e.Cancel = True
            End If
        End If
    End Sub

End Class
