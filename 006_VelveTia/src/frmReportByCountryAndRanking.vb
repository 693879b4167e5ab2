''' <summary>
''' Modal dialog that collects country, top-N ranking, currency and a from/to period range for a
''' report template, then appends matching parameters to the caller's list.
''' ShowReportByCountryRanking fills the combo boxes from Globals.theSystem and the current site and
''' blocks in ShowDialog. OK validates the choices, then adds one DGParameter for each template
''' parameter whose name matches a known one. The currency combo follows the country combo, so
''' currencies must be loaded before countries. The caller reads the results from the list it passed
''' in, which this form fills through _DocParamArr.
''' </summary>
Public Class frmReportByCountryAndRanking
    Inherits System.Windows.Forms.Form

    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Private _CurrencyList As ArrayList
    Private _CountryList As ArrayList
    Private _PeriodList As ArrayList

#Region " Windows Form Designer generated code "

   Public Sub New()
      MyBase.New()

	  '
	  ' Required for Windows Form Designer support
	  '
	  InitializeComponent()

   End Sub

#End Region


    ''' <summary>
    ''' Currencies are loaded before countries on purpose. Setting the country selection fires
    ''' cboCountry_SelectedIndexChanged, and that handler looks up the default currency in the
    ''' already-filled currency list and combo.
    ''' </summary>
    Friend Sub ShowReportByCountryRanking(ByVal Arr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _Report = Report
        _DocParamArr = Arr

        LoadPeriod()
        LoadCurrencyList()
        LoadRankingList()
        LoadCountryList()

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = String.Empty
        ' ShowDialog blocks until OK or Cancel closes the form. Only OK adds entries to Arr, so
        ' after Cancel the caller's list is unchanged.
        Me.ShowDialog()
    End Sub

    Private Sub LoadCountryList()
        Dim CountryCount As Integer
        Dim objCountry As OTIISSystemLib.Country
        Dim DefaultCountryIndex As Integer = -1
        cboCountry.Items.Clear()
        ' The placeholder takes index 0, so combo index k stands for _CountryList(k - 1).
        ' SelectedCountry relies on this offset.
        cboCountry.Items.Add("- Include All -")
        _CountryList = New ArrayList()

        For CountryCount = 0 To Globals.theSystem.CountryCount - 1
            objCountry = Globals.theSystem.GetCountry(CountryCount)
            _CountryList.Add(objCountry)
            'include all countries

            cboCountry.Items.Add(objCountry.Description)
            ' The +1 makes up for the placeholder. For example, the site's country at list
            ' position 4 becomes combo index 5.
            If objCountry.CountryCode = Globals.CurrentSite.Country.CountryCode Then _
                DefaultCountryIndex = CountryCount + 1

        Next

        ' If the site's country is missing, "- Include All -" is selected. Either assignment
        ' raises SelectedIndexChanged, which resets the currency.
        If DefaultCountryIndex > -1 Then
            cboCountry.SelectedIndex = DefaultCountryIndex
        Else
            cboCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadRankingList()
        cboRanking.Items.Add("- Please Select - ")
        ' Adds the values 10, 20, ... 100 at combo indexes 1 to 10. ValidateEntry rejects index 0,
        ' the placeholder.
        For index As Integer = 10 To 100 Step 10
            cboRanking.Items.Add(index)
        Next
        cboRanking.SelectedIndex = 0


    End Sub

    Private Sub LoadCurrencyList()
        Dim ThisCurrency As Integer
        Dim objCurrency As OTIISSystemLib.Currency
        cboCurrency.Items.Clear()
        _CurrencyList = New ArrayList()
        For ThisCurrency = 0 To Globals.theSystem.CurrencyCount - 1
            objCurrency = Globals.theSystem.GetCurrency(ThisCurrency)
            _CurrencyList.Add(objCurrency)
            ' Items are added in the same order as _CurrencyList, so a position in the list equals
            ' the combo index. SetUpDefaultCurrency depends on this.
            cboCurrency.Items.Add(objCurrency.CurrencyCode)
        Next

        ' This runs before the countries are loaded, while cboCountry has no selection.
        ' SetUpDefaultCurrency then leaves the currency unselected (index -1).
        SetUpDefaultCurrency()
    End Sub

    Private Sub LoadPeriodList()
        Dim i As Integer
        Dim datePointer As DateTime
        _PeriodList = New ArrayList()
        ' Builds 24 period strings, newest first, starting from the open period's month. Each
        ' string is the year followed by a two-digit month, for example a year followed by "03"
        ' for March.
        datePointer = Globals.CurrentSite.GetOpenPeriod.StartDate
        For i = 0 To 23
            _PeriodList.Add(datePointer.Year & Format(datePointer.Month, "00"))
            datePointer = datePointer.AddMonths(-1)
        Next
    End Sub

    Private Sub LoadPeriod()
        Dim i As Integer
        LoadPeriodList() 'Special to this report, the current and 23 before.
        ' Both combos get the same list, so a lower index means a later period. Index 0 is the
        ' open period and index 23 is 23 months earlier.
        For i = 0 To _PeriodList.Count - 1
            cboPeriodFrom.Items.Add(CStr(_PeriodList(i)))
            cboPeriodTo.Items.Add(CStr(_PeriodList(i)))
        Next
        cboPeriodFrom.SelectedIndex = 0
        cboPeriodTo.SelectedIndex = 0
    End Sub

    Private Sub SetUpRankingParam()
        Dim i As Integer
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim ThisParam As DocGenLib.DocGenWebReference.DGParameter

        ' Adds a parameter for every template parameter named @TopN, compared without regard to
        ' case. It adds none if the template has no such parameter.
        For i = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(i)
            If DocParamInfo.ParamName.ToUpper = "@TopN".ToUpper Then
                ThisParam = New DocGenLib.DocGenWebReference.DGParameter()
                ThisParam.Param = DocParamInfo.ParamName
                ' The selected item is an Integer such as 30, and it becomes the string "30".
                ThisParam.ParamValue = CStr(CInt(CStr(cboRanking.SelectedItem)))
                _DocParamArr.Add(ThisParam)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Uses the same name-matching pattern as the ranking parameter. The value is the currency code
    ''' shown in the combo.
    ''' </summary>
    Private Sub SetUpCurrnecyCodeParam()
        Dim i As Integer
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim ThisParam As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(i)
            If DocParamInfo.ParamName.ToUpper = "@CurrencyCode".ToUpper Then
                ThisParam = New DocGenLib.DocGenWebReference.DGParameter()
                ThisParam.Param = DocParamInfo.ParamName
                ThisParam.ParamValue = CStr(cboCurrency.SelectedItem)
                _DocParamArr.Add(ThisParam)
            End If
        Next
    End Sub
    Private ReadOnly Property SelectedCountryCode() As String
        Get

            ' An empty string stands for "all countries" when the @CountryCode parameter is built.
            If SelectedCountry Is Nothing Then
                Return String.Empty
            Else
                Return SelectedCountry.CountryCode
            End If

        End Get
    End Property

    Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
        Get

            'If the index 0 [Include All] is selected, return null
            If cboCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(_CountryList.Item(cboCountry.SelectedIndex - 1), OTIISSystemLib.Country)
            End If

        End Get
    End Property

    ''' <summary>
    ''' For each matching template parameter, sends the selected country's code, or an empty string
    ''' when Include All is chosen.
    ''' </summary>
    Private Sub SetUpCountryCodeParam()
        Dim i As Integer
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim ThisParam As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(i)
            If DocParamInfo.ParamName.ToUpper = "@CountryCode".ToUpper Then
                ThisParam = New DocGenLib.DocGenWebReference.DGParameter()
                ThisParam.Param = DocParamInfo.ParamName
                ThisParam.ParamValue = SelectedCountryCode()
                _DocParamArr.Add(ThisParam)
            End If
        Next
    End Sub

    Private Sub SetPeriodFromParam()
        Dim i As Integer
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim ThisParam As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(i)
            If DocParamInfo.ParamName.ToUpper = "@fromPeriod".ToUpper Then
                ThisParam = New DocGenLib.DocGenWebReference.DGParameter()
                ThisParam.Param = DocParamInfo.ParamName
                ThisParam.ParamValue = CStr(cboPeriodFrom.SelectedItem)
                _DocParamArr.Add(ThisParam)
            End If
        Next
    End Sub

    Private Sub SetPeriodToParam()
        Dim i As Integer
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim ThisParam As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(i)
            If DocParamInfo.ParamName.ToUpper = "@toPeriod".ToUpper Then
                ThisParam = New DocGenLib.DocGenWebReference.DGParameter()
                ThisParam.Param = DocParamInfo.ParamName
                ThisParam.ParamValue = CStr(cboPeriodTo.SelectedItem)
                _DocParamArr.Add(ThisParam)
            End If
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Parameters are added only after validation succeeds, so an invalid attempt leaves the
        ' caller's list untouched.
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each call appends entries without removing earlier ones.
    ''' </summary>
    Private Sub SetUpAllParams()

        SetUpCountryCodeParam()
        SetUpRankingParam()
        SetUpCurrnecyCodeParam()
        SetPeriodToParam()
        SetPeriodFromParam()

    End Sub

    Private Function ValidateEntry() As Boolean
        If cboCountry.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select options"
            cboCountry.Focus()
            Return False
        ElseIf cboRanking.SelectedIndex <= 0 Then
            StatusBarPanel1.Text = "Please select valid options"
            cboRanking.Focus()
            Return False
        ElseIf cboPeriodTo.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select valid options"
            cboPeriodTo.Focus()
            Return False
        ElseIf cboPeriodFrom.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select valid options"
            cboPeriodFrom.Focus()
            Return False
        ElseIf cboPeriodFrom.SelectedIndex < cboPeriodTo.SelectedIndex Then
            StatusBarPanel1.Text = "From Period must not be later than To Period"
            cboPeriodFrom.Focus()
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        Call SetUpDefaultCurrency()
    End Sub

    Private Sub SetUpDefaultCurrency()
        Dim i As Integer
        Dim DefaultCurrencyIndex As Integer = -1

        ' With Include All chosen, the currency defaults to "AUD". If that code is not in the
        ' combo, the index stays -1 and the selection is cleared.
        If SelectedCountry Is Nothing AndAlso cboCountry.SelectedIndex = 0 Then
            For i = 0 To cboCurrency.Items.Count - 1
                Dim CurrencyCode As String = CStr(cboCurrency.Items(i))
                If "AUD" = CurrencyCode Then
                    DefaultCurrencyIndex = i
                    Exit For
                End If
            Next

            cboCurrency.SelectedIndex = DefaultCurrencyIndex

        Else

            ' Walks _CurrencyList, where i counts positions from 0. The first currency whose code
            ' matches the selected country's currency sets the combo index. If nothing matches, or
            ' no country is selected, the index is set to -1.
            For Each Currency As OTIISSystemLib.Currency In _CurrencyList
                If SelectedCountry IsNot Nothing AndAlso SelectedCountry.Currency.CurrencyCode = Currency.CurrencyCode Then
                    DefaultCurrencyIndex = i
                    Exit For
                End If
                i += 1
            Next

            cboCurrency.SelectedIndex = DefaultCurrencyIndex
        End If
    End Sub

End Class
