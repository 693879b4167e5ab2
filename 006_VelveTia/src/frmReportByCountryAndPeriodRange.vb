' Shows a modal dialog where the user picks a country and a range of monthly periods, then adds
' matching report parameters to a list the caller supplies. ShowReportByCountryAndPeriodRange
' keeps the report and the list, fills the three combo boxes and opens the dialog. OK runs
' ValidateEntry and, only if it passes, appends one DGParameter for each report parameter named
' @fromPeriod, @toPeriod or @CountryCode, ignoring case. Cancel closes without adding anything.
' The period combos hold year-month strings, newest first.
Imports DocGenLib
Imports DocGenLib.DocGenWebReference

Public Class frmReportByCountryAndPeriodRange

    Private _Report As DocTemplate
    ''' <summary>
    ''' Owned by the caller. This form only appends to it, so entries added here join whatever the
    ''' caller put there before.
    ''' </summary>
    Private _DocParamArr As ArrayList
    Private _CurrencyList As ArrayList
    Private _PeriodList As ArrayList
    ''' <summary>
    ''' Holds the Country objects in the same order as the cboCountry items, so a combo index maps
    ''' straight back to its Country.
    ''' </summary>
    Private _CountryList As ArrayList

    Friend Sub ShowReportByCountryAndPeriodRange(ByVal Arr As ArrayList, ByVal Report As DocTemplate)
        _Report = Report
        _DocParamArr = Arr

        LoadCountry()
        LoadPeriodList()
        LoadFromPeriod()
        LoadToPeriod()

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""
        Me.ShowDialog()

    End Sub

    Private Sub LoadCountry()
        Dim lngCtr As Integer
        Dim lngCurrentCountryIndex As Integer = -1
        Dim objCountry As OTIISSystemLib.Country

        cboCountry.Items.Clear()
        _CountryList = New ArrayList

        For lngCtr = 0 To theSystem.CountryCount - 1
            objCountry = theSystem.GetCountry(lngCtr)
            _CountryList.Add(objCountry)
            With cboCountry.Items
                .Add(objCountry.Description)
            End With
            ' Preselects the current site's country. If it is not in the list, the first country
            ' is selected instead.
            If objCountry.CountryCode = CurrentSite.Country.CountryCode Then
                lngCurrentCountryIndex = lngCtr
            End If
        Next

        If lngCurrentCountryIndex > -1 Then
            cboCountry.SelectedIndex = lngCurrentCountryIndex
        Else
            cboCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadPeriodList()
        ' Builds the list of the last 48 periods
        Dim lngCtr As Integer
        Dim lngCurrPeriod As Date

        _PeriodList = New ArrayList

        ' Counts back from the open period's start month. If that month is 3 of year Y, the
        ' entries are "Y03", "Y02", "Y01", then "(Y-1)12", and so on.
        lngCurrPeriod = CurrentSite.GetOpenPeriod.StartDate

        For lngCtr = 0 To 47
            ' The month is padded to two digits, so every entry is a six-character yyyyMM string.
            _PeriodList.Add(lngCurrPeriod.Year & _
                                Format(lngCurrPeriod.Month, "00"))
            lngCurrPeriod = lngCurrPeriod.AddMonths(-1)
        Next
    End Sub

    Private Sub LoadFromPeriod()
        Dim lngCtr As Integer

        For lngCtr = 0 To _PeriodList.Count - 1
            cboPeriodFrom.Items.Add(CStr(_PeriodList(lngCtr)))
        Next

        ' Index 1 is the month before the open period. With the To combo on index 0, the default
        ' range is that month through the open period.
        If cboPeriodFrom.Items.Count > 1 Then
            cboPeriodFrom.SelectedIndex = 1
        ElseIf cboPeriodFrom.Items.Count > 0 Then
            cboPeriodFrom.SelectedIndex = 0
        Else
            cboPeriodFrom.Enabled = False
        End If
    End Sub

    Private Sub LoadToPeriod()
        Dim lngCtr As Integer

        For lngCtr = 0 To _PeriodList.Count - 1
            cboPeriodTo.Items.Add(CStr(_PeriodList(lngCtr)))
        Next

        If cboPeriodTo.Items.Count > 0 Then
            cboPeriodTo.SelectedIndex = 0
        Else
            cboPeriodTo.Enabled = False
        End If
    End Sub

    Private Sub SetUpPeriodParam()
        Dim ctr As Integer
        Dim objDocParam As DocParamInfo
        Dim designation As DGParameter

        ' Each matching report parameter gets its own entry, and all @fromPeriod entries are added
        ' before any @toPeriod entry. If the report declares neither name, nothing is added.
        For ctr = 0 To _Report.DocParamInfoCount - 1
            objDocParam = _Report.GetDocParamInfo(ctr)
            If objDocParam.ParamName.ToUpper = "@fromPeriod".ToUpper Then
                designation = New DGParameter
                ' Copies the report's own spelling of the name, since the match above ignores
                ' case.
                designation.Param = objDocParam.ParamName
                designation.ParamValue = CStr(cboPeriodFrom.SelectedItem)
                _DocParamArr.Add(designation)
            End If
        Next
        For ctr = 0 To _Report.DocParamInfoCount - 1
            objDocParam = _Report.GetDocParamInfo(ctr)
            If objDocParam.ParamName.ToUpper = "@toPeriod".ToUpper Then
                designation = New DGParameter
                designation.Param = objDocParam.ParamName
                designation.ParamValue = CStr(cboPeriodTo.SelectedItem)
                _DocParamArr.Add(designation)
            End If
        Next

    End Sub

    Private ReadOnly Property SelectedCountryCode() As String
        Get
            'Get the selected CountryCode from cboCountry
            If cboCountry.SelectedIndex > -1 Then
                With CType(_CountryList(cboCountry.SelectedIndex), OTIISSystemLib.Country)
                    SelectedCountryCode = .CountryCode
                End With
            Else
                ' An empty code is passed on as the @CountryCode value when nothing is selected.
                SelectedCountryCode = String.Empty
            End If
        End Get
    End Property

    Private Sub SetUpCountryCodeParam()
        Dim ctr As Integer
        Dim objDocParam As DocParamInfo
        Dim designation As DGParameter

        For ctr = 0 To _Report.DocParamInfoCount - 1
            objDocParam = _Report.GetDocParamInfo(ctr)
            If objDocParam.ParamName.ToUpper = "@CountryCode".ToUpper Then
                designation = New DGParameter
                designation.Param = objDocParam.ParamName
                designation.ParamValue = SelectedCountryCode
                _DocParamArr.Add(designation)
            End If
        Next

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub SetUpAllParams()
        ' Runs only after ValidateEntry succeeds, so both period combos have a selection here.
        SetUpPeriodParam()
        SetUpCountryCodeParam()
    End Sub

    Private Function ValidateEntry() As Boolean
        If cboPeriodFrom.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Period Code"
            cboPeriodFrom.Focus()
            Return False
        ElseIf cboPeriodTo.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Period Code"
            cboPeriodTo.Focus()
            Return False
        ElseIf cboPeriodFrom.SelectedIndex < cboPeriodTo.SelectedIndex Then
            StatusBarPanel1.Text = "From Period must not be later than To Period"
            cboPeriodFrom.Focus()
            Return False
        Else
            Return True
        End If
    End Function


End Class
