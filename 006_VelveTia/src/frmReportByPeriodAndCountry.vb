' Collects a reporting period and a country for a report, then appends matching parameter values
' to the caller's list before closing. Each Show entry point records the mode, the report and the
' caller's parameter list, fills the combo boxes and opens the form modally. In AllCountry mode an
' extra first row shifts every country's combo index up by one, and GetCountryCode undoes that
' shift. Parameters are added only when OK passes validation; Cancel leaves the caller's list
' unchanged.
Imports OTIISSystemLib

Public Class frmReportByPeriodAndCountry
    Inherits System.Windows.Forms.Form

    Private Enum Mode
        AllCountry = 0
        ByCountry = 1
    End Enum

    Private _PeriodList As ArrayList
    Private _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' Holds the caller's own list, so the parameters appended on OK are visible to the caller
    ''' after ShowDialog returns.
    ''' </summary>
    Private _DocParamArr As ArrayList
    Private _CountryList As ArrayList
    ''' <summary>
    ''' Decides whether the country combo has a leading All Countries row, which in turn sets the
    ''' index offset used when loading and reading the combo.
    ''' </summary>
    Private CurrentMode As Mode

    Friend Sub ShowReportByPeriodAndCountry(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        CurrentMode = Mode.ByCountry
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & (_Report.DocumentTitle) & " -"
        StatusBarPanel1.Text = ""
        LoadPeriodCode()
        LoadCountryList()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowReportByPeriodAndAllCountry(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        CurrentMode = Mode.AllCountry
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & (_Report.DocumentTitle) & " -"
        StatusBarPanel1.Text = String.Empty
        LoadPeriodCode()
        LoadCountryList()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' CurrentMode is set to ByCountry here, so no All Countries row is offered.
    ''' </summary>
    Friend Sub ShowReportByCountry(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        CurrentMode = Mode.ByCountry
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & (_Report.DocumentTitle) & " -"
        StatusBarPanel1.Text = String.Empty
        LoadCountryList()
        ' LoadPeriodCode is not called here, so the period combo stays empty and ValidateEntry
        ' skips the period check because the combo is disabled.
        cboPeriod.Enabled = False
        Me.ShowDialog()
    End Sub

    Private Sub LoadPeriodCode()
        LoadPeriodList()
        Dim i As Integer
        cboPeriod.Items.Clear()
        For i = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CStr(_PeriodList(i)))
        Next
        ' Preselects the second entry, the month before the open period's month, so at least two
        ' periods must be loaded.
        cboPeriod.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Builds 24 codes of year plus two-digit month, newest first; if the open period starts in
    ''' month 03 the codes run 03, 02, 01 and then 12 of the previous year.
    ''' </summary>
    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim i As Integer
        Dim PeriodDate As Date = CurrentSite.GetOpenPeriod.StartDate
        For i = 0 To 23
            _PeriodList.Add(PeriodDate.Year & Format(PeriodDate.Month, "00"))
            PeriodDate = PeriodDate.AddMonths(-1)
        Next

    End Sub

    Private Sub LoadCountryList()
        LoadAvailbleCountryList()
        Dim i As Integer
        Dim ctCountry As Country
        Dim CurrentTaxCodeIndex As Integer = -1
        cboCountry.Items.Clear()

        ' The All Countries row must come first because GetCountryCode treats index 0 as that row.
        If CurrentMode = Mode.AllCountry Then
            cboCountry.Items.Add("- All Countries - ")
        End If


        For i = 0 To _CountryList.Count - 1
            ctCountry = CType(_CountryList.Item(i), Country)
            cboCountry.Items.Add(ctCountry.Description)
            If CurrentSite.Country.CountryCode = ctCountry.CountryCode Then
                CurrentTaxCodeIndex = i
            End If
        Next
        If (CurrentTaxCodeIndex > -1) Then
            'Default selection on current country code
            If CurrentMode = Mode.AllCountry Then
                ' Example: if the site's country is at list index 2, its combo row is 3 because of
                ' the All Countries row.
                cboCountry.SelectedIndex = CurrentTaxCodeIndex + 1
            Else
                cboCountry.SelectedIndex = CurrentTaxCodeIndex
            End If
        Else
            ' If the site's country is not listed, the first row is chosen; in AllCountry mode
            ' that is the All Countries row, so the combo is disabled only in ByCountry mode with
            ' no countries.
            If cboCountry.Items.Count > 0 Then
                cboCountry.SelectedIndex = 0
            Else
                cboCountry.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps one entry per country code, taken only from the user's active allocated sites, then
    ''' sorts using Country's own comparison. The sort runs before the combo is filled, so combo
    ''' rows and list indices stay aligned.
    ''' </summary>
    Private Sub LoadAvailbleCountryList()
        _CountryList = New ArrayList
        Dim i As Integer
        Dim ctSite As Site
        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            ctSite = CurrentUser.GetAllocatedSite(i)
            If ctSite.ActiveSite AndAlso Not IsCountryInList(ctSite.Country.CountryCode) Then
                _CountryList.Add(ctSite.Country)
            End If
        Next
        _CountryList.Sort()
    End Sub

    ''' <summary>
    ''' Linear scan by country code, used to keep the country list free of duplicates.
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

    Private Sub SetPeriodCodeParam()
        Dim i As Integer
        Dim paramAddition As DocGenLib.DocParamInfo
        Dim pAddition As DocGenLib.DocGenWebReference.DGParameter

        ' Adds one parameter for each report parameter named @PeriodCode, compared without regard
        ' to case; if the report has none, nothing is added.
        For i = 0 To _Report.DocParamInfoCount - 1
            paramAddition = _Report.GetDocParamInfo(i)
            If paramAddition.ParamName.ToUpper = ("@PeriodCode").ToUpper Then

                pAddition = New DocGenLib.DocGenWebReference.DGParameter
                pAddition.Param = paramAddition.ParamName
                pAddition.ParamValue = CStr(cboPeriod.SelectedItem)
                _DocParamArr.Add(pAddition)
            End If
        Next
    End Sub

    Private Sub SetCountryCodeParam()
        Dim i As Integer
        Dim paramAddition As DocGenLib.DocParamInfo
        Dim pAddition As DocGenLib.DocGenWebReference.DGParameter

        ' Follows the same matching rule as SetPeriodCodeParam, but for @CountryCode.
        For i = 0 To _Report.DocParamInfoCount - 1
            paramAddition = _Report.GetDocParamInfo(i)
            If paramAddition.ParamName.ToUpper = ("@CountryCode").ToUpper Then

                pAddition = New DocGenLib.DocGenWebReference.DGParameter
                pAddition.Param = paramAddition.ParamName
                pAddition.ParamValue = GetCountryCode()
                _DocParamArr.Add(pAddition)

            End If

        Next
    End Sub

    ''' <summary>
    ''' Turns the combo selection into a country code, returning an empty string for the All
    ''' Countries row.
    ''' </summary>
    Private Function GetCountryCode() As String
        If CurrentMode = Mode.AllCountry Then
            If cboCountry.SelectedIndex = 0 Then
                'The first element of the combo is "All Countries"
                Return String.Empty
            Else
                Return CType(_CountryList.Item(cboCountry.SelectedIndex - 1), Country).CountryCode
            End If
        Else
            Return CType(_CountryList.Item(cboCountry.SelectedIndex), Country).CountryCode
        End If
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then
            ' The period parameter is appended before the country parameter, and both are appended
            ' only after validation succeeds.
            SetPeriodCodeParam()
            SetCountryCodeParam()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        If cboPeriod.Enabled Then
            If cboPeriod.SelectedIndex <= -1 Then
                Me.StatusBarPanel1.Text = "Please select valid period"
                cboPeriod.Focus()
                Return False
            End If
        End If
        ' This check also catches a disabled, empty country combo, whose index stays at -1.
        If cboCountry.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select site"
            cboCountry.Focus()
            Return False
        End If
        Return True
    End Function
End Class
