''' <summary>
''' Collects a country, a credit card type and a date range from the user in a modal dialog, then
''' turns those choices into report parameters. The caller passes in a report template and an
''' ArrayList; the form fills its combo boxes and date pickers before showing itself. On OK, the
''' form checks the entry and then appends one DGParameter to that same ArrayList for each matching
''' parameter declared by the template. Because the list is shared by reference, the caller reads
''' the additions after ShowDialog returns. On Cancel, nothing is added.
''' </summary>
Public Class frmReportByCountryCardTypeAndDateRange
#Region "variables"
    Private _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' Owned by the caller; this form only appends to it, so any parameters already in it stay.
    ''' </summary>
    Private _DocParamArr As ArrayList
    Private _CountryList As ArrayList
    Private _CreditCard As ArrayList
#End Region
#Region "Properities"
    ''' <summary>
    ''' Returns the picker's date with the time of day stripped, so the parameter formatting below
    ''' never carries a time part.
    ''' </summary>
    Private Property DateFrom() As Date
        Get
            Return dtpFrom.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpFrom.Value = value
        End Set
    End Property
    Private Property DateTo() As Date
        Get
            Return dtpTo.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpTo.Value = value
        End Set
    End Property
#End Region
#Region "Functions"
    ''' <summary>
    ''' Stores the inputs, fills every control and then blocks in ShowDialog until OK or Cancel
    ''' closes the form. The inputs must be set first because the load steps and the OK handler read
    ''' them.
    ''' </summary>
    Friend Sub ShowReportByCountryCreditCardDateRange(ByVal Arr As ArrayList, ByVal Report As DocGenLib.DocTemplate)

        _Report = Report
        _DocParamArr = Arr
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"

        LoadCountryList()
        LoadCreditCard()
        LoadDateRange()
        StatusBarPanel1.Text = String.Empty
        Me.ShowDialog()
    End Sub
    Private Sub LoadCountryList()
        Dim i As Integer
        Dim SelectedIndex As Integer = -1

        cboCountry.Items.Clear()
        'fills the site available
        For Each TheCountry As OTIISSystemLib.Country In Globals.theSystem.Countries
            cboCountry.Items.Add(TheCountry.Description)
            ' Preselects the current site's country. The counter i tracks the combo index, which
            ' matches the index in the Countries collection because items are added in the same
            ' order.
            If TheCountry.CountryCode = CurrentSite.Country.CountryCode Then
                SelectedIndex = i
            End If
            i += 1
        Next
        ' If the site's country is not in the list, the first entry is chosen instead.
        If SelectedIndex > -1 Then
            cboCountry.SelectedIndex = SelectedIndex
        Else
            cboCountry.SelectedIndex = 0
        End If
    End Sub
    Private Sub LoadCreditCard()
        cboCreditCard.Items.Clear()
        ' Index 0 is a sentinel meaning every card type, so real card types sit one position
        ' higher than in the system's list.
        cboCreditCard.Items.Add("- Select All -")
        For Index As Integer = 0 To Globals.theSystem.CreditCardTypeCount - 1
            cboCreditCard.Items.Add(Globals.theSystem.GetCreditCard(Index).Description)
        Next
        cboCreditCard.SelectedIndex = 0
    End Sub
    Private Sub LoadDateRange()
        Dim ThePeriod As OTIISSystemLib.AccountPeriod = CurrentSite.GetOpenPeriod

        ' With no open period, the range covers the whole current month. Adding one month to the
        ' 1st and taking away one day gives the month's last day, for example the 30th in a 30-day
        ' month.
        If ThePeriod Is Nothing Then
            dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
            dtpTo.Value = DateFrom.AddMonths(1).AddDays(-1)
        Else
            ' With an open period, the range runs from the period's transaction start date up to
            ' today.
            dtpFrom.Value = ThePeriod.TransStartDate
            dtpTo.Value = Today.Date
        End If
    End Sub
    Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
        Get
            If cboCountry.SelectedIndex <= -1 Then Return Nothing
            ' Maps the combo index straight back into Countries, relying on the matching order set
            ' up in LoadCountryList.
            Return CType(Globals.theSystem.Countries.Item(cboCountry.SelectedIndex), OTIISSystemLib.Country)
        End Get
    End Property
    Private Sub SetUpCountryCodeParam()
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim AdvParam As DocGenLib.DocGenWebReference.DGParameter
        Dim I As Integer

        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            ' Matching is case-insensitive, and the parameter is sent under the template's own
            ' spelling of the name. A template without @CountryCode gets no country parameter at
            ' all.
            If DocParamInfo.ParamName.ToUpper = ("@CountryCode").ToUpper Then
                AdvParam = New DocGenLib.DocGenWebReference.DGParameter
                AdvParam.Param = DocParamInfo.ParamName
                AdvParam.ParamValue = SelectedCountry.CountryCode
                _DocParamArr.Add(AdvParam)
            End If
        Next
    End Sub
    Private ReadOnly Property SelectedCreditCardTypeID() As Integer
        Get
            ' The select-all entry yields 0, and returning Nothing from an Integer property also
            ' yields 0.
            If cboCreditCard.SelectedIndex <= 0 Then Return 0
            If SelectedCreditCard Is Nothing Then Return Nothing
            Return SelectedCreditCard.CardTypeID
        End Get
    End Property
    Private ReadOnly Property SelectedCreditCard() As OTIISSystemLib.CreditCardType
        Get
            If cboCreditCard.SelectedIndex <= 0 Then Return Nothing
            ' Subtracts one to skip the select-all entry; for example, combo index 3 maps to card
            ' type 2.
            Return Globals.theSystem.GetCreditCard(cboCreditCard.SelectedIndex - 1)
        End Get
    End Property
    Private Sub SetCreditCardParam()
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim AdvParam As DocGenLib.DocGenWebReference.DGParameter
        Dim I As Integer

        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = ("@CardTypeID").ToUpper Then
                AdvParam = New DocGenLib.DocGenWebReference.DGParameter
                AdvParam.Param = DocParamInfo.ParamName
                AdvParam.ParamValue = SelectedCreditCardTypeID
                _DocParamArr.Add(AdvParam)
            End If
        Next
    End Sub
    Private Sub SetFromDateParam()
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim AdvParam As DocGenLib.DocGenWebReference.DGParameter
        Dim I As Integer

        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = ("@fromDate").ToUpper Or _
            DocParamInfo.ParamName.ToUpper = ("@fromDate").ToUpper Then
                AdvParam = New DocGenLib.DocGenWebReference.DGParameter
                AdvParam.Param = DocParamInfo.ParamName
                ' Zero-pads each part into a year/month/day text, for example month 3 and day 5
                ' become 03 and 05.
                AdvParam.ParamValue = Format(DateFrom.Year, "0000") & "/" & Format(DateFrom.Month, "00") & "/" & Format(DateFrom.Day, "00")
                _DocParamArr.Add(AdvParam)
            End If
        Next
    End Sub
    Private Sub SetToDateParam()
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim AdvParam As DocGenLib.DocGenWebReference.DGParameter
        Dim I As Integer

        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = ("@toDate").ToUpper Or _
            DocParamInfo.ParamName.ToUpper = ("@toDate").ToUpper Then
                AdvParam = New DocGenLib.DocGenWebReference.DGParameter
                AdvParam.Param = DocParamInfo.ParamName
                AdvParam.ParamValue = Format(DateTo.Year, "0000") & "/" & Format(DateTo.Month, "00") & "/" & Format(DateTo.Day, "00")
                _DocParamArr.Add(AdvParam)
            End If
        Next
    End Sub
#End Region
#Region "Button Action"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Parameters are added only after validation passes, so a failed check leaves the caller's
        ' list unchanged and the dialog open.
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub
    Private Sub SetUpAllParams()
        SetUpCountryCodeParam()
        SetCreditCardParam()
        SetFromDateParam()
        SetToDateParam()
    End Sub
    Private Function ValidateEntry() As Boolean
        ' Starts as True so the function returns True whenever no check fails; only a missing
        ' country stops it and shows a message in the status bar.
        ValidateEntry = True
        If SelectedCountry Is Nothing Then
            StatusBarPanel1.Text = "Please select Country"
            Return False
        End If

    End Function
#End Region

End Class
