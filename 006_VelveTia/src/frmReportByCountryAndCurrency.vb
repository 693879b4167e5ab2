' Collects a period, currency and country for a report template and appends them as DGParameter
' entries to the caller's parameter list. ShowReportByCurrency stores the template and list, fills
' the three combo boxes from theSystem and the current site, then shows the form modally. On OK,
' the entry is validated first, then each selection is added once for every template parameter
' whose name matches the expected name, ignoring case. Cancel closes without adding anything, so
' the caller reads the list only after ShowDialog returns.
Imports OTIISSystemLib
Imports DocGenLib
Imports DocGenLib.DocGenWebReference

Public Class frmReportByCountryAndCurrency
    Private _Report As DocTemplate
    ''' <summary>
    ''' The caller's own ArrayList instance, so parameters added here are visible to the caller
    ''' after the dialog closes.
    ''' </summary>
    Private _DocParamArr As ArrayList
    Private _CurrencyList As ArrayList
    Private _PeriodList As ArrayList
    Private _CountryList As ArrayList
    ''' <summary>
    ''' The three loaders must run before ShowDialog so the combos and their backing lists are
    ''' filled and aligned when the user presses OK.
    ''' </summary>
    Friend Sub ShowReportByCurrency(ByVal Arr As ArrayList, _
                                    ByVal Report As DocTemplate)
        _Report = Report
        _DocParamArr = Arr

        LoadCurrency()
        LoadCountry()
        LoadPeriodList()

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""
        Me.ShowDialog()
    End Sub
    Private Sub LoadCurrency()
        Dim c As Currency
        Dim i As Integer
        Dim CurrnIdx As Integer = -1
        cboCurrency.Items.Clear()
        _CurrencyList = New ArrayList
        For i = 0 To theSystem.CurrencyCount - 1
            c = theSystem.GetCurrency(i)
            _CurrencyList.Add(c)
            cboCurrency.Items.Add(c.Description)
            ' Preselects the current site's country currency; if none matches, the first currency
            ' is chosen instead.
            If c.CurrencyCode = CurrentSite.Country.Currency.CurrencyCode Then
                CurrnIdx = i
            End If
        Next i
        If CurrnIdx > -1 Then
            cboCurrency.SelectedIndex = CurrnIdx
        ElseIf cboCurrency.Items.Count > 0 Then
            cboCurrency.SelectedIndex = 0
        End If
    End Sub
    Private Sub LoadCountry()
        Dim c As Country
        Dim i As Integer
        Dim idx As Integer = -1
        cboCountry.Items.Clear()
        ' This extra first entry shifts combo indices one above _CountryList indices, which is why
        ' idx + 1 is used below and SelectedIndex - 1 in SelectedCountryCode.
        cboCountry.Items.Add("- View All -")
        _CountryList = New ArrayList
        For i = 0 To theSystem.CountryCount - 1
            c = theSystem.GetCountry(i)
            _CountryList.Add(c)
            cboCountry.Items.Add(c.Description)
            If c.CountryCode = CurrentSite.Country.CountryCode Then
                idx = i
            End If
        Next i
        If idx > -1 Then
            cboCountry.SelectedIndex = idx + 1
        Else
            cboCountry.SelectedIndex = 0
        End If
    End Sub
    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim i As Integer
        Dim d As Date = CurrentSite.GetOpenPeriod.StartDate
        ' Builds 24 period codes, newest first, starting at the open period's month and stepping
        ' back one month each time; month 3 formats as "03", so each code is the year followed by
        ' a two-digit month.
        For i = 0 To 23
            _PeriodList.Add(d.Year & Format(d.Month, "00"))
            d = d.AddMonths(-1)
        Next i
        For i = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CType(_PeriodList.Item(i), String))
        Next i
        If cboPeriod.Items.Count > 0 Then
            ' Index 1 selects the month before the open period, not the open period itself.
            cboPeriod.SelectedIndex = 1
        End If
    End Sub
    Private Sub SetUpPeriodParam()
        With _Report
            Dim i As Integer
            Dim DPI As DocParamInfo
            Dim Param As DGParameter
            For i = 0 To .DocParamInfoCount - 1
                DPI = .GetDocParamInfo(i)
                ' Every template parameter with this name, in any case, gets its own entry; a
                ' template without one adds nothing.
                If DPI.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                    Param = New DGParameter
                    Param.Param = DPI.ParamName
                    Param.ParamValue = CType(cboPeriod.SelectedItem, String)
                    _DocParamArr.Add(Param)
                End If
            Next i
        End With
    End Sub
    Private ReadOnly Property SelectedCountryCode() As String
        Get
            ' Both "- View All -" (index 0) and no selection give an empty country code.
            If cboCountry.SelectedIndex <= 0 Then
                Return String.Empty
            End If
            Return CType(_CountryList.Item(cboCountry.SelectedIndex - 1), Country).CountryCode
        End Get
    End Property
    Private Sub SetUpCountryCodeParam()
        With _Report
            Dim i As Integer
            Dim DPI As DocParamInfo
            Dim Param As DGParameter


            For i = 0 To .DocParamInfoCount - 1
                DPI = .GetDocParamInfo(i)
                If DPI.ParamName.ToUpper = "@CountryCode".ToUpper Then
                    Param = New DGParameter
                    Param.Param = DPI.ParamName
                    Param.ParamValue = Me.SelectedCountryCode
                    _DocParamArr.Add(Param)
                End If
            Next i
        End With
    End Sub
    Private Sub SetUpCurrencyCodeParam()
        With _Report
            Dim i As Integer
            Dim DPI As DocParamInfo
            Dim Param As DGParameter

            For i = 0 To .DocParamInfoCount - 1
                DPI = .GetDocParamInfo(i)
                If DPI.ParamName.ToUpper = "@CurrencyCode".ToUpper Then
                    Param = New DGParameter
                    Param.Param = DPI.ParamName
                    ' The currency combo has no extra entry, so its index maps directly onto
                    ' _CurrencyList; ValidateEntry has already ensured an index of at least 0.
                    Param.ParamValue = CType(_CurrencyList.Item(cboCurrency.SelectedIndex), Currency).CurrencyCode
                    _DocParamArr.Add(Param)
                End If
            Next i
        End With
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            ' Parameters are added only after validation passes, and the form closes straight
            ' away, so they are added once per OK.
            SetUpAllParams()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
    Private Sub SetUpAllParams()
        SetUpPeriodParam()
        SetUpCurrencyCodeParam()
        SetUpCountryCodeParam()
    End Sub
    Private Function ValidateEntry() As Boolean
        ' Country is not checked here because LoadCountry always leaves an item selected.
        If cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Period Code"
            cboPeriod.Focus()
            Return False
        End If

        If cboCurrency.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Currency"
            cboCurrency.Focus()
            Return False
        End If

        Return True
    End Function

End Class
