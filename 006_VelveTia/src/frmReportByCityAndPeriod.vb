''' <summary>
''' Shows a modal dialog that collects a reporting period and a city, then adds them as named
''' parameters to a list the caller supplies for a document template. ShowReportByPeriodAndCity
''' stores that list and the template, fills the country combo and the period combo, then blocks in
''' ShowDialog. Selecting a country fills the city combo. Countries and cities come from the current
''' user's active allocated sites, are de-duplicated by code and sorted, and the current site's
''' country and city are preselected when present. Only a validated OK adds to the caller's list.
''' </summary>
Public Class frmReportByCityAndPeriod
    Private _PeriodList As ArrayList
    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Private _CityList As ArrayList
    Private _CountryList As ArrayList

    ''' <summary>
    ''' The caller's ArrayList is changed in place, so the caller reads the added parameters from it
    ''' after this call returns and DialogResult is OK.
    ''' </summary>
    Friend Sub ShowReportByPeriodAndCity(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""

        ' Countries load first because selecting one raises cboCountry.SelectedIndexChanged, which
        ' loads the matching cities before the dialog opens.
        LoadCountryList()
        LoadPeriodCode()
        Me.ShowDialog()
    End Sub

#Region " Periode Code "

    Private Sub LoadPeriodCode()
        LoadPeriodList()
        cboPeriod.Items.Clear()

        Dim index As Integer
        For index = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CStr(_PeriodList(index)))
        Next

        ' Index 1 preselects the month before the open period, which is safe because
        ' LoadPeriodList always produces 24 entries.
        cboPeriod.SelectedIndex = 1
    End Sub

    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList

        Dim index As Integer
        ' Builds 24 codes of the form year followed by a two-digit month, walking back from the
        ' open period's start month. A start in month 2 gives that year with 02, then 01, then the
        ' previous year with 12, and so on.
        Dim period As Date = Globals.CurrentSite.GetOpenPeriod.StartDate
        For index = 0 To 23
            _PeriodList.Add(period.Year & Format(period.Month, "00"))
            period = period.AddMonths(-1)
        Next
    End Sub
#End Region

#Region " Country List "

    Private Sub LoadCountryList()
        LoadAvailbleCountryList()
        cboCountry.Items.Clear()

        Dim index As Integer
        Dim SelectedIndex As Integer = -1
        Dim country As OTIISSystemLib.Country
        For index = 0 To _CountryList.Count - 1
            country = CType(_CountryList.Item(index), OTIISSystemLib.Country)
            cboCountry.Items.Add(country.Description)

            ' If the current site's country is not among the active allocated countries, the loop
            ' leaves SelectedIndex at -1 and the fallback below applies.
            If Globals.CurrentSite.Country.CountryCode = country.CountryCode Then
                SelectedIndex = index
            End If
        Next
        If SelectedIndex > -1 Then
            cboCountry.SelectedIndex = SelectedIndex
        ElseIf cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        Else
            ' With no active allocated sites, nothing is selected, so no city list is ever loaded.
            cboCountry.Enabled = False
        End If
    End Sub

    Private Sub LoadAvailbleCountryList()
        _CountryList = New ArrayList

        Dim index As Integer
        Dim site As OTIISSystemLib.Site
        For index = 0 To Globals.CurrentUser.AllocatedSiteCount - 1
            site = Globals.CurrentUser.GetAllocatedSite(index)
            ' AndAlso skips the duplicate scan for inactive sites. The first active site seen for
            ' a country code supplies the Country object that is kept.
            If site.ActiveSite = True AndAlso _
              Not IsCountryInList(site.Country.CountryCode) Then
                _CountryList.Add(site.Country)
            End If
        Next
        ' ArrayList.Sort uses the default comparer, so the Country objects must be comparable.
        ' Combo items are added in this sorted order, which keeps combo indexes aligned with list
        ' indexes.
        _CountryList.Sort()
    End Sub

    Private Function IsCountryInList(ByVal CountryCode As String) As Boolean
        Dim index As Integer
        For index = 0 To _CountryList.Count - 1
            If CType(_CountryList(index), OTIISSystemLib.Country).CountryCode = CountryCode Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        ' This guard keeps LoadAvailbleCityList from indexing _CountryList with -1 while no
        ' country is selected.
        If cboCountry.SelectedIndex > -1 Then
            LoadCityList()
        End If
    End Sub
#End Region

#Region " City List "
    Private Sub LoadCityList()
        LoadAvailbleCityList()
        cboCity.Items.Clear()

        Dim index As Integer
        Dim SelectedIndex As Integer = -1
        Dim City As OTIISSystemLib.City
        For index = 0 To _CityList.Count - 1
            City = CType(_CityList.Item(index), OTIISSystemLib.City)
            cboCity.Items.Add(City.Description)

            If Globals.CurrentSite.Location.City.CityCode = City.CityCode Then
                SelectedIndex = index
            End If
        Next
        If SelectedIndex > -1 Then
            cboCity.SelectedIndex = SelectedIndex
        ElseIf cboCity.Items.Count > 0 Then
            cboCity.SelectedIndex = 0
        Else
            cboCity.Enabled = False
        End If
    End Sub

    Private Sub LoadAvailbleCityList()
        _CityList = New ArrayList

        Dim index As Integer
        Dim site As OTIISSystemLib.Site
        ' This relies on cboCountry holding its items in the same order as _CountryList.
        Dim country As OTIISSystemLib.Country = CType(_CountryList(cboCountry.SelectedIndex), OTIISSystemLib.Country)
        Dim city As OTIISSystemLib.City
        For index = 0 To Globals.CurrentUser.AllocatedSiteCount - 1
            site = Globals.CurrentUser.GetAllocatedSite(index)
            ' Cities are limited to sites in the chosen country. Among those, only active sites
            ' count, and each city code is kept once.
            If site.Country.CountryCode = country.CountryCode Then
                city = site.Location.City
                If site.ActiveSite = True AndAlso _
                  Not IsCityInList(city) Then
                    _CityList.Add(city)
                End If
            End If
        Next
        _CityList.Sort()
    End Sub

    Private Function IsCityInList(ByVal City As OTIISSystemLib.City) As Boolean
        Dim index As Integer
        For index = 0 To _CityList.Count - 1
            If CType(_CityList(index), OTIISSystemLib.City).CityCode = City.CityCode Then
                Return True
            End If
        Next
        Return False
    End Function
#End Region

    Private Sub SetPeriodCodeParam()
        Dim index As Integer
        Dim docParamInfo As DocGenLib.DocParamInfo
        Dim docParam As DocGenLib.DocGenWebReference.DGParameter

        For index = 0 To _Report.DocParamInfoCount - 1
            docParamInfo = _Report.GetDocParamInfo(index)
            ' Parameter names match case-insensitively and keep the template's own spelling. No
            ' parameter is added if the template has no such name, and one is added for each
            ' matching entry.
            If docParamInfo.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                docParam = New DocGenLib.DocGenWebReference.DGParameter
                docParam.Param = docParamInfo.ParamName
                docParam.ParamValue = CType(cboPeriod.SelectedItem, String)
                _DocParamArr.Add(docParam)
            End If
        Next
    End Sub

    Private Sub SetCityCodeParam()
        Dim index As Integer
        Dim docParamInfo As DocGenLib.DocParamInfo
        Dim docParam As DocGenLib.DocGenWebReference.DGParameter

        For index = 0 To _Report.DocParamInfoCount - 1
            docParamInfo = _Report.GetDocParamInfo(index)
            If docParamInfo.ParamName.ToUpper = "@CityCode".ToUpper Then
                docParam = New DocGenLib.DocGenWebReference.DGParameter
                docParam.Param = docParamInfo.ParamName
                docParam.ParamValue = GetCity.CityCode
                _DocParamArr.Add(docParam)
            End If
        Next
    End Sub

    Private Function GetCity() As OTIISSystemLib.City
        ' Valid only when cboCity's index lines up with _CityList, and only after ValidateEntry
        ' has confirmed the index is not -1.
        Return CType(_CityList(cboCity.SelectedIndex), OTIISSystemLib.City)
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Validation runs before any parameter is added, so a rejected click leaves the caller's
        ' list unchanged and the dialog open.
        If ValidateEntry() = True Then
            SetPeriodCodeParam()
            SetCityCodeParam()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Period is checked before city, so the status bar reports only the first missing choice.
        If cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select valid period"
            cboPeriod.Focus()
            Return False
        ElseIf cboCity.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select region"
            cboCity.Focus()
            Return False
        Else
            Return True
        End If
    End Function
End Class
