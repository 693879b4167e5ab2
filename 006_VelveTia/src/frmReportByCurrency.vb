''' <summary>
''' Modal dialog that lets the user choose a currency and a reporting period for a document
''' template, then appends matching parameters to the caller's parameter list. ShowReportByCurrency
''' stores the template and list, fills both combo boxes and blocks in ShowDialog. On OK,
''' ValidateEntry must pass before SetUpAllParams runs, because the parameter methods read the combo
''' selections by index. Currency parameters are resolved through _CurrencyList, which is filled in
''' the same order as cboCurrency, so a combo index and a list index refer to the same currency.
''' Cancel closes without touching the list.
''' </summary>
Public Class frmReportByCurrency

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Class Member Declarations"
    Private _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' Caller-owned list; this form only appends DGParameter objects to it, and only when OK is
    ''' accepted.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Holds Currency objects in the same order as the cboCurrency items, so a combo index maps
    ''' straight to a currency.
    ''' </summary>
    Private _CurrencyList As ArrayList
    Private _PeriodList As ArrayList
#End Region

#Region "Members"

    ''' <summary>
    ''' The caller sees any added parameters through its own Arr reference after ShowDialog returns;
    ''' the form's DialogResult tells OK from Cancel.
    ''' </summary>
    Friend Sub ShowReportByCurrency(ByVal Arr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _Report = Report
        _DocParamArr = Arr

        LoadCurrency()
        LoadPeriodList()

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        Me.StatusBarPanel1.Text = ""
        Me.ShowDialog()
    End Sub

    Private Sub LoadCurrency()
        Dim i As Integer
        Dim theCurrency As OTIISSystemLib.Currency
        Dim theCurrentSiteCurrencyIndex As Integer = -1

        Me.cboCurrency.Items.Clear()
        _CurrencyList = New ArrayList

        For i = 0 To theSystem.CurrencyCount - 1
            theCurrency = theSystem.GetCurrency(i)

            _CurrencyList.Add(theCurrency)
            With Me.cboCurrency
                .Items.Add(theCurrency.Description)
            End With

            ' If several currencies share the site's code, the last one wins because the index is
            ' overwritten on each match.
            If theCurrency.CurrencyCode = CurrentSite.Country.Currency.CurrencyCode Then
                theCurrentSiteCurrencyIndex = i
            End If
        Next

        ' Falls back to the first currency when the site's currency is not in the system list;
        ' with no currencies nothing is selected and ValidateEntry blocks OK.
        If theCurrentSiteCurrencyIndex > -1 Then
            Me.cboCurrency.SelectedIndex = theCurrentSiteCurrencyIndex
        Else
            If Me.cboCurrency.Items.Count > 0 Then
                Me.cboCurrency.SelectedIndex = 0
            End If
        End If
    End Sub
    Private Sub LoadPeriodList()
        Dim i As Int32
        Dim theDate As Date

        _PeriodList = New ArrayList
        theDate = CurrentSite.GetOpenPeriod.StartDate
        ' Builds 24 period codes, newest first, starting at the open period and stepping back one
        ' month each time; the text is the year followed by a two-digit month, so month 3 gives
        ' the year then "03", and a step back from month 1 yields month 12 of the prior year.
        For i = 0 To (12 * 2) - 1
            _PeriodList.Add(theDate.Year & Format(theDate.Month, "00"))
            theDate = theDate.AddMonths(-1)
        Next

        For i = 0 To _PeriodList.Count - 1
            Me.cboPeriod.Items.Add(CStr(_PeriodList.Item(i)))
        Next
        If Me.cboPeriod.Items.Count > 0 Then
            ' Index 1 preselects the month before the open period rather than the open period
            ' itself.
            Me.cboPeriod.SelectedIndex = 1
        End If
    End Sub
    Private Sub SetUpPeriodParam()
        Dim i As Int32
        Dim theDocParamInfo As DocGenLib.DocParamInfo
        Dim tmpParam As DocGenLib.DocGenWebReference.DGParameter

        With _Report
            For i = 0 To .DocParamInfoCount - 1
                theDocParamInfo = .GetDocParamInfo(i)
                ' The comparison ignores case, but the template's own spelling of the name is
                ' sent; if the template has no such parameter nothing is added.
                If theDocParamInfo.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                    '=== add parameter to array ============================
                    tmpParam = New DocGenLib.DocGenWebReference.DGParameter
                    tmpParam.Param = theDocParamInfo.ParamName
                    tmpParam.ParamValue = CStr(Me.cboPeriod.SelectedItem)
                    _DocParamArr.Add(tmpParam)
                End If
            Next
        End With
    End Sub
    Private Sub SetUpCurrencyCodeParam()
        Dim i As Int32
        Dim theDocParamInfo As DocGenLib.DocParamInfo
        Dim tmpParam As DocGenLib.DocGenWebReference.DGParameter

        With _Report
            For i = 0 To .DocParamInfoCount - 1
                theDocParamInfo = .GetDocParamInfo(i)
                If theDocParamInfo.ParamName.ToUpper = "@CurrencyCode".ToUpper Then
                    '=== add parameter to array ============================
                    tmpParam = New DocGenLib.DocGenWebReference.DGParameter
                    tmpParam.Param = theDocParamInfo.ParamName
                    ' Relies on ValidateEntry having ensured a selection, and on _CurrencyList
                    ' matching the combo order.
                    tmpParam.ParamValue = CType(Me._CurrencyList(Me.cboCurrency.SelectedIndex), OTIISSystemLib.Currency).CurrencyCode
                    _DocParamArr.Add(tmpParam)
                End If
            Next
        End With
    End Sub
#End Region

#Region "UI Events"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Validation runs first so the parameter methods never index with -1.
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub
#End Region

#Region "Support Methods"
    Private Sub SetUpAllParams()
        SetUpPeriodParam()
        SetUpCurrencyCodeParam()
    End Sub
    Private Function ValidateEntry() As Boolean
        ' Period is checked before currency, so only the first missing choice is reported in the
        ' status bar and focused.
        If Me.cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Period Code"
            cboPeriod.Focus()
            Return False
        End If
        If Me.cboCurrency.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Currency"
            cboCurrency.Focus()
            Return False
        End If
        Return True
    End Function
#End Region
End Class
