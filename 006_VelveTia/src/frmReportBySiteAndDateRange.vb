' Shows a modal dialog that collects a site or a country, plus a date range, and appends matching
' report parameters to a list the caller supplies. The caller enters through one of the two Show
' methods. Each sets the mode, fills the shared combo box from the current user's active allocated
' sites, seeds the dates and then blocks in ShowDialog. On OK, the selection is validated and each
' Set...Param method walks the template's declared parameters, adding a DGParameter only where a
' name matches case-insensitively. The caller sees the additions in its own ArrayList once the
' dialog returns OK.
Option Explicit On 

Imports System.Data.SqlClient
Imports OTIISSystemLib.Generic
Imports OTIISSystemLib.Admin
Imports OTIISSystemLib
Imports ValbeRel
Imports DocGenLib

Partial Public Class frmReportBySiteAndDateRange
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Template whose DocParamInfo entries decide which parameters are added.
    ''' </summary>
    Private _Report As DocTemplate
    ''' <summary>
    ''' Caller's list, held by reference; this form appends to it and never clears it, so existing
    ''' entries remain.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Both lists are built in the same order as the cboSite items, so cboSite.SelectedIndex
    ''' indexes directly into whichever list the current mode filled.
    ''' </summary>
    Private _SiteList As ArrayList
    Private _CountryList As ArrayList

#Region " Public Method "

    ''' <summary>
    ''' Uses .Date to drop the time of day, so the formatted parameters carry only the calendar day.
    ''' </summary>
    Private ReadOnly Property DateFrom() As Date
        Get
            Return dtpFrom.Value.Date
        End Get
    End Property

    Private ReadOnly Property DateTo() As Date
        Get
            Return dtpTo.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' Chooses which key parameters btnOK_Click adds before the two date parameters; UserAndSite
    ''' adds both username and site ID.
    ''' </summary>
    Private Enum Mode
        Site = 0
        Country = 1
        UserAndSite = 2
    End Enum

    Private CurrentMode As Mode

    ''' <summary>
    ''' Site mode lists site names and preselects the current site. The call blocks until the dialog
    ''' closes, and the outcome is read from DialogResult.
    ''' </summary>
    Friend Sub ShowReportBySiteAndDateRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)

        CurrentMode = Mode.Site

        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"

        StatusBarPanel1.Text = ""

        LoadSiteList()

        LoadDateRange()

        Me.ShowDialog()

    End Sub

    ''' <summary>
    ''' Country mode reuses the site combo box and only relabels it, so later code still reads
    ''' cboSite.
    ''' </summary>
    Friend Sub ShowReportByCountryAndDateRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)

        CurrentMode = Mode.Country

        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        lblSiteName.Text = "Country"
        StatusBarPanel1.Text = ""

        LoadCountryList()

        LoadDateRange()

        Me.ShowDialog()

    End Sub

#End Region

    ''' <summary>
    ''' Selection falls back to the first item. If the user has no active sites, the combo is
    ''' disabled and SelectedIndex stays -1, so ValidateEntry rejects OK.
    ''' </summary>
    Private Sub LoadSiteList()

        LoadAvailbleSiteList()

        cboSite.Items.Clear()

        Dim i As Integer
        Dim ActiveSite As Site
        Dim CurrentSiteIndex As Integer = -1

        For i = 0 To _SiteList.Count - 1
            ActiveSite = CType(_SiteList(i), Site)
            cboSite.Items.Add(ActiveSite.SiteName)
            If CurrentSite.SiteID = ActiveSite.SiteID Then
                CurrentSiteIndex = i
            End If
        Next

        If CurrentSiteIndex > -1 Then
            cboSite.SelectedIndex = CurrentSiteIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            cboSite.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps only active allocated sites, and the Sort ordering comes from Site's own comparison.
    ''' The combo order then follows this sorted list, not allocation order.
    ''' </summary>
    Private Sub LoadAvailbleSiteList()
        _SiteList = New ArrayList
        Dim i As Integer
        Dim TempSite As Site
        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            TempSite = CurrentUser.GetAllocatedSite(i)
            If TempSite.ActiveSite Then
                _SiteList.Add(TempSite)
            End If
        Next
        _SiteList.Sort()
    End Sub

    ''' <summary>
    ''' Mirrors LoadSiteList, but preselects the country of the current site.
    ''' </summary>
    Private Sub LoadCountryList()

        LoadAvailbleCountryList()

        cboSite.Items.Clear()

        Dim i As Integer
        Dim ActiveCountry As Country
        Dim CurrentCountryIndex As Integer = -1

        For i = 0 To _CountryList.Count - 1
            ActiveCountry = CType(_CountryList(i), Country)
            cboSite.Items.Add(ActiveCountry.Description)
            If CurrentSite.Country.CountryCode = ActiveCountry.CountryCode Then
                CurrentCountryIndex = i
            End If
        Next

        If CurrentCountryIndex > -1 Then
            cboSite.SelectedIndex = CurrentCountryIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            cboSite.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Builds one entry per distinct country code among active sites, using the linear
    ''' IsCountryInList check. For example, three active sites spread over two countries give two
    ''' entries.
    ''' </summary>
    Private Sub LoadAvailbleCountryList()
        _CountryList = New ArrayList
        Dim i As Integer
        Dim ActiveSite As Site
        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            ActiveSite = CurrentUser.GetAllocatedSite(i)
            If ActiveSite.ActiveSite Then
                If Not IsCountryInList(ActiveSite.Country.CountryCode) Then
                    _CountryList.Add(ActiveSite.Country)
                End If
            End If
        Next
        _CountryList.Sort()
    End Sub

    ''' <summary>
    ''' Compares codes with =, which is case-sensitive under the default Option Compare Binary.
    ''' </summary>
    Private Function IsCountryInList(ByVal CountryCode As String) As Boolean
        Dim i As Integer
        For i = 0 To _CountryList.Count - 1
            If CType(_CountryList(i), Country).CountryCode = CountryCode Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' With no open period, the range is the current calendar month: day 1, then
    ''' AddMonths(1).AddDays(-1) gives that month's last day, such as 1 to 30 in a 30-day month.
    ''' Otherwise the range runs from the period's TransStartDate to today.
    ''' </summary>
    Private Sub LoadDateRange()
        Dim OpenPeriod As AccountPeriod = CurrentSite.GetOpenPeriod
        If OpenPeriod Is Nothing Then
            dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
            ' Reads DateFrom, which reads dtpFrom, so this line must stay after dtpFrom is set.
            dtpTo.Value = DateFrom.AddMonths(1).AddDays(-1)
        Else
            dtpFrom.Value = OpenPeriod.TransStartDate
            dtpTo.Value = Today.Date
        End If
    End Sub

    Private Sub SetSiteIDParam()

        Dim i As Integer
        Dim ActiveParamInfo As DocParamInfo
        Dim ActiveParam As DocGenLib.DocGenWebReference.DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            ActiveParamInfo = _Report.GetDocParamInfo(i)
            If ActiveParamInfo.ParamName.ToUpper = "@SiteID".ToUpper Then
                ActiveParam = New DocGenLib.DocGenWebReference.DGParameter
                ActiveParam.Param = ActiveParamInfo.ParamName
                ActiveParam.ParamValue = GetSiteID()
                _DocParamArr.Add(ActiveParam)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Depends on cboSite holding site names, in _SiteList order, with a selection made.
    ''' </summary>
    Private Function GetSiteID() As String
        Return CType(_SiteList(cboSite.SelectedIndex), Site).SiteID
    End Function

    Private Sub SetFromDateParam()

        Dim i As Integer
        Dim ActiveParamInfo As DocParamInfo
        Dim ActiveParam As DocGenLib.DocGenWebReference.DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            ActiveParamInfo = _Report.GetDocParamInfo(i)
            If ActiveParamInfo.ParamName.ToUpper = "@fromDate".ToUpper Or _
            ActiveParamInfo.ParamName.ToUpper = "@fromDate".ToUpper Then
                ActiveParam = New DocGenLib.DocGenWebReference.DGParameter
                ActiveParam.Param = ActiveParamInfo.ParamName
                ' Produces zero-padded year/month/day text; for example, year 2024, month 3, day 9
                ' gives "2024/03/09".
                ActiveParam.ParamValue = Format(DateFrom.Year, "0000") & "/" & _
                                            Format(DateFrom.Month, "00") & "/" & _
                                            Format(DateFrom.Day, "00")
                _DocParamArr.Add(ActiveParam)
            End If
        Next

    End Sub

    Private Sub SetToDateParam()

        Dim i As Integer
        Dim ActiveParamInfo As DocParamInfo
        Dim ActiveParam As DocGenLib.DocGenWebReference.DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            ActiveParamInfo = _Report.GetDocParamInfo(i)
            If ActiveParamInfo.ParamName.ToUpper = "@toDate".ToUpper Or _
            ActiveParamInfo.ParamName.ToUpper = "@toDate".ToUpper Then
                ActiveParam = New DocGenLib.DocGenWebReference.DGParameter
                ActiveParam.Param = ActiveParamInfo.ParamName
                ' Same format as the from-date, built from the to-date picker.
                ActiveParam.ParamValue = Format(DateTo.Year, "0000") & "/" & _
                                            Format(DateTo.Month, "00") & "/" & _
                                            Format(DateTo.Day, "00")
                _DocParamArr.Add(ActiveParam)
            End If
        Next

    End Sub

    Private Sub SetCountryCodeParam()

        Dim i As Integer
        Dim ActiveParamInfo As DocParamInfo
        Dim ActiveParam As DocGenLib.DocGenWebReference.DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            ActiveParamInfo = _Report.GetDocParamInfo(i)
            If ActiveParamInfo.ParamName.ToUpper = "@CountryCode".ToUpper Then
                ActiveParam = New DocGenLib.DocGenWebReference.DGParameter
                ActiveParam.Param = ActiveParamInfo.ParamName
                ActiveParam.ParamValue = GetCountryCode()
                _DocParamArr.Add(ActiveParam)
            End If
        Next

    End Sub

    Private Function GetCountryCode() As String
        Return CType(_CountryList(cboSite.SelectedIndex), Country).CountryCode
    End Function

    ''' <summary>
    ''' Username comes from CurrentUser, not from anything chosen on this form.
    ''' </summary>
    Private Sub SetUsernameParam()

        Dim i As Integer
        Dim ActiveParamInfo As DocParamInfo
        Dim ActiveParam As DocGenLib.DocGenWebReference.DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            ActiveParamInfo = _Report.GetDocParamInfo(i)
            If ActiveParamInfo.ParamName.ToUpper = "@Username".ToUpper Then
                ActiveParam = New DocGenLib.DocGenWebReference.DGParameter
                ActiveParam.Param = ActiveParamInfo.ParamName
                ActiveParam.ParamValue = CurrentUser.Username
                _DocParamArr.Add(ActiveParam)
            End If
        Next

    End Sub


    ''' <summary>
    ''' Key parameters are appended first, then to-date, then from-date, and the list keeps that
    ''' order. Setting DialogResult before Close makes ShowDialog report OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then

            If CurrentMode = Mode.Site Then
                SetSiteIDParam()
            ElseIf CurrentMode = Mode.Country Then
                SetCountryCodeParam()
            ElseIf CurrentMode = Mode.UserAndSite Then
                SetUsernameParam()
                SetSiteIDParam()
            End If

            SetToDateParam()
            SetFromDateParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Cancel adds nothing, leaving the caller's list as it was passed in.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks only that a combo item is selected; the from and to dates are not compared. A status
    ''' message is set only in Site and Country modes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If cboSite.SelectedIndex <= -1 Then
            If CurrentMode = Mode.Site Then
                StatusBarPanel1.Text = "Please select Site"
            ElseIf CurrentMode = Mode.Country Then
                StatusBarPanel1.Text = "Please select country"
            End If
            Return False
        End If
        Return True
    End Function

End Class
