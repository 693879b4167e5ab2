' Shows a modal dialog that asks for a report period and a site, then adds them as parameters to a
' list the caller passed in. Both entry methods store the parameter list and report and fill the
' site combo. Each then builds a newest-first list of year-month period codes, loads that list
' into the period combo and shows the form. On OK the entries are checked. Parameters named
' "@PeriodCode" and "@SiteID" in the report's parameter info are then appended to the caller's
' list. That list is passed in by reference, so the caller sees the additions after the dialog
' returns.
Option Strict Off
Option Explicit On 
Imports System.Collections.Generic
Imports DocGenLib
Imports OTIISSystemLib

Partial Public Class frmReportBySiteAndPeriod
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Members "

    Private _PeriodList As ArrayList

    'Report
    Private _Report As DocTemplate

    'Parameter List for this report
    Private _DocParamArr As ArrayList
    Private _SiteList As ArrayList
#End Region

#Region " Methods "

    ''' <summary>
    ''' Past-period entry point; the period combo keeps the default set in LoadPeriodCode, which is
    ''' the second code (one month before the open period).
    ''' </summary>
    Friend Sub ShowReportByPeriodAndSite(ByVal DocParamArr As ArrayList, _
                                         ByVal Report As DocTemplate)

        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " + _Report.DocumentTitle + " -"
        Me.StatusBarPanel1.Text = String.Empty

        LoadSiteList()

        LoadPeriodList()

        LoadPeriodCode()

        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Future-period entry point; selecting index 0 after LoadPeriodCode overrides its default, so
    ''' the month after the open period starts selected.
    ''' </summary>
    Friend Sub ShowReportByFuturePeriodAndSite(ByVal DocParamArr As ArrayList, _
                                         ByVal Report As DocTemplate)

        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " + _Report.DocumentTitle + " -"
        Me.StatusBarPanel1.Text = String.Empty

        LoadSiteList()

        LoadFuturePeriodList()

        LoadPeriodCode()

        Me.cboPeriod.SelectedIndex = 0

        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Rebuilds the combo from _PeriodList, so that list must be built first and must hold at least
    ''' two codes for the default index 1 to be valid.
    ''' </summary>
    Private Sub LoadPeriodCode()
        Me.cboPeriod.Items.Clear()

        For i As Integer = 0 To _PeriodList.Count - 1
            Me.cboPeriod.Items.Add(CStr(_PeriodList(i)))
        Next

        ' Set default value
        Me.cboPeriod.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' Builds 24 codes, from the open period's month back 23 months, as four-digit year plus
    ''' two-digit month; month 3 formats as "03", and stepping back from month 1 gives month 12 of
    ''' the prior year.
    ''' </summary>
    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim startDateTime As DateTime = CurrentSite.GetOpenPeriod.StartDate
        Dim MonthInc As Integer = 0
        Do

            _PeriodList.Add(CStr(startDateTime.Year) + Format(startDateTime.Month, "00"))

            startDateTime = startDateTime.AddMonths(-1)
            MonthInc += 1
        Loop While MonthInc <= 23

        LoadPeriodCode()

    End Sub
    Private Sub LoadFuturePeriodList()
        _PeriodList = New ArrayList
        ' Starts one month after the open period; MonthInc runs 0 to 24, giving 25 codes that end
        ' 23 months before the open period.
        Dim startDateTime As DateTime = CurrentSite.GetOpenPeriod.StartDate.AddMonths(1)
        Dim MonthInc As Integer = 0
        Do

            _PeriodList.Add(CStr(startDateTime.Year) + Format(startDateTime.Month, "00"))

            startDateTime = startDateTime.AddMonths(-1)
            MonthInc += 1
        Loop While MonthInc <= 24

        LoadPeriodCode()

    End Sub
    ''' <summary>
    ''' The combo index matches the _SiteList index, which GetSite relies on. The current site is
    ''' preselected, otherwise the first site. With no sites the combo is disabled, its index stays
    ''' -1, and ValidateEntry then blocks OK.
    ''' </summary>
    Private Sub LoadSiteList()
        LoadAvailbleSiteList()
        Me.cboSite.Items.Clear()
        Dim siteItem As Site
        Dim selectedIdx As Integer = -1
        For i As Integer = 0 To Me._SiteList.Count - 1

            siteItem = DirectCast(Me._SiteList.Item(i), Site)

            Me.cboSite.Items.Add(siteItem.SiteName)

            If CurrentSite.SiteID = siteItem.SiteID Then
                selectedIdx = i
            End If
        Next

        If selectedIdx > -1 Then
            Me.cboSite.SelectedIndex = selectedIdx
        ElseIf Me.cboSite.Items.Count > 0 Then
            Me.cboSite.SelectedIndex = 0
        Else
            Me.cboSite.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Keeps only active sites from the user's allocation; Sort uses Site's own comparison, so
    ''' combo order follows it.
    ''' </summary>
    Private Sub LoadAvailbleSiteList()
        _SiteList = New ArrayList
        Dim siteItem As Site
        For i As Integer = 0 To CurrentUser.AllocatedSiteCount - 1

            siteItem = CurrentUser.GetAllocatedSite(i)

            If siteItem.ActiveSite Then
                Me._SiteList.Add(siteItem)
            End If
        Next
        Me._SiteList.Sort()

    End Sub
    ''' <summary>
    ''' Matches parameter names without regard to case and adds one entry per match, with the
    ''' selected period code text as the value.
    ''' </summary>
    Private Sub SetPeriodCodeParam()

        Dim paramInfo As DocParamInfo
        Dim dgParam As DocGenWebReference.DGParameter

        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            paramInfo = _Report.GetDocParamInfo(i)

            If paramInfo.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                dgParam = New DocGenWebReference.DGParameter
                dgParam.Param = paramInfo.ParamName
                dgParam.ParamValue = CStr(Me.cboPeriod.SelectedItem)
                Me._DocParamArr.Add(dgParam)
            End If

        Next
    End Sub

    Private Sub SetSiteIDParam()

        Dim paramInfo As DocParamInfo
        Dim dgParam As DocGenWebReference.DGParameter

        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            paramInfo = _Report.GetDocParamInfo(i)

            If paramInfo.ParamName.ToUpper = "@SiteID".ToUpper Then
                dgParam = New DocGenWebReference.DGParameter
                dgParam.Param = paramInfo.ParamName
                dgParam.ParamValue = Me.GetSite.SiteID
                Me._DocParamArr.Add(dgParam)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Valid only while cboSite has a selection; btnOK reaches this only after ValidateEntry has
    ''' rejected index -1.
    ''' </summary>
    Private Function GetSite() As Site
        Return DirectCast(Me._SiteList.Item(Me.cboSite.SelectedIndex), Site)
    End Function

#End Region
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Parameters are appended only after validation passes, so Cancel or a failed check leaves the
    ''' caller's list unchanged.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.ValidateEntry Then
            SetPeriodCodeParam()
            SetSiteIDParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The period is checked before the site, so only the first missing choice is reported and
    ''' focused.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.cboPeriod.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select valid period"
            Me.cboPeriod.Focus()
            Return False
        ElseIf Me.cboSite.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select site"
            Me.cboSite.Focus()
            Return False
        Else
            Return True
        End If

    End Function
End Class
