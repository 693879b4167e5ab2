' A modal dialog collects four report filters (period, client type, country and activity group)
' and turns them into DGParameter entries appended to a list the caller supplies.
' ShowReportByCountry stores the DocTemplate and that list, fills each combo box from theSystem
' and CurrentSite, then blocks in ShowDialog. On OK, ValidateEntry checks that every combo has a
' selection, and SetUpAllParams adds a parameter only for names the template declares. Cancel adds
' nothing. Combo item order must stay in step with the cached lists, because selected indexes are
' mapped back into them.
Imports DocGenLib
Imports DocGenLib.DocGenWebReference
Imports OTIISSystemLib

Public Class frmReportByCountryAndClientType
    Private _Report As DocTemplate
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' The client type and activity lists sit one position behind their combo items because of the
    ''' leading "- Select All -" entry; _CountryList matches its combo index for index.
    ''' </summary>
    Private _ClientTypeList As ArrayList
    Private _PeriodList As ArrayList
    Private _CountryList As ArrayList
    Private _ActivityList As ArrayList

    ''' <summary>
    ''' The caller's ArrayList is appended to in place. Nothing is added to it unless OK passes
    ''' validation, so the caller reads the results after ShowDialog returns.
    ''' </summary>
    Friend Sub ShowReportByCountry(ByVal Arr As ArrayList, ByVal Report As DocTemplate)
        _Report = Report
        _DocParamArr = Arr

        LoadActivityGroup()
        LoadClientType()
        LoadCountry()
        LoadPeriodList()

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        Me.StatusBarPanel1.Text = String.Empty

        Me.ShowDialog()
    End Sub

    Private Sub LoadClientType()
        Me.cboClientType.Items.Clear()

        Me.cboClientType.Items.Add("- Select All -")

        _ClientTypeList = New ArrayList
        Dim i As Integer
        Dim ct As ClientType
        ' Combo item i + 1 holds the description of _ClientTypeList item i; SelectedClientTypeID
        ' relies on that offset.
        For i = 0 To theSystem.ClientTypeCount - 1
            ct = theSystem.GetClientType(i)
            _ClientTypeList.Add(ct)
            Me.cboClientType.Items.Add(ct.Description)
        Next
        Me.cboClientType.SelectedIndex = 0
    End Sub

    Private Sub LoadCountry()
        Dim i As Integer
        Dim CurrCountryIndex As Integer = -1
        Me.cboCountry.Items.Clear()
        _CountryList = New ArrayList

        Dim Ctry As Country
        For i = 0 To theSystem.CountryCount - 1
            Ctry = theSystem.GetCountry(i)
            _CountryList.Add(Ctry)
            cboCountry.Items.Add(Ctry.Description)

            ' If several countries share the current site's code, the last match is selected; with
            ' no match the first country is selected.
            If Ctry.CountryCode = CurrentSite.Country.CountryCode Then
                CurrCountryIndex = i
            End If
        Next

        If CurrCountryIndex > -1 Then
            cboCountry.SelectedIndex = CurrCountryIndex
        Else
            cboCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim i As Integer
        Dim CurrStartDate As Date
        CurrStartDate = CurrentSite.GetOpenPeriod.StartDate

        ' Builds 24 period codes as four-digit year plus two-digit month, newest first, stepping
        ' back one month at a time from the open period's start. For example, a start in month 3
        ' gives "...03", then "...02", "...01", then month 12 of the previous year.
        For i = 0 To 23
            _PeriodList.Add(CStr(CurrStartDate.Year) & Format(CurrStartDate.Month, "00"))
            CurrStartDate = CurrStartDate.AddMonths(-1)
        Next

        For i = 0 To _PeriodList.Count - 1
            Me.cboPeriod.Items.Add(CStr(_PeriodList(i)))
        Next
        If Me.cboPeriod.Items.Count > 0 Then
            ' Defaults to index 1, the month before the open period rather than the open period
            ' itself. The list always holds 24 codes, so this index exists.
            Me.cboPeriod.SelectedIndex = 1
        End If
    End Sub

    Private Sub LoadActivityGroup()
        cboActivity.Items.Clear()
        _ActivityList = New ArrayList
        cboActivity.Items.Add("- Select All -")
        Dim i As Integer
        Dim ag As ActivityGroup
        For i = 0 To theSystem.ActivityGroupCount - 1
            ag = theSystem.GetActivityGroup(i)
            _ActivityList.Add(ag)
            cboActivity.Items.Add(ag.Description)
        Next

        If cboActivity.Items.Count > 0 Then
            cboActivity.SelectedIndex = 0
        End If
    End Sub

    Private Sub SetUpPeriodParam()
        Dim i As Integer
        Dim CurrDocParamInfo As DocParamInfo
        For i = 0 To _Report.DocParamInfoCount - 1
            CurrDocParamInfo = _Report.GetDocParamInfo(i)
            ' Matching ignores case, and the parameter keeps the template's own spelling of the
            ' name. A template that lists the name twice gets two parameters.
            If CurrDocParamInfo.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                Dim dgParam As New DGParameter
                dgParam.Param = CurrDocParamInfo.ParamName

                ' The selected text is already the yyyyMM code, so it is passed through unchanged.
                dgParam.ParamValue = CStr(Me.cboPeriod.SelectedItem)
                _DocParamArr.Add(dgParam)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The combo index is used directly, because _CountryList has no "Select All" entry. The result
    ''' is empty only when nothing is selected.
    ''' </summary>
    Private ReadOnly Property SelectedCountryCode() As String
        Get
            If cboCountry.SelectedIndex > -1 Then
                Dim Ctry As Country
                Ctry = CType(_CountryList(cboCountry.SelectedIndex), Country)
                Return Ctry.CountryCode
            End If
            Return String.Empty
        End Get
    End Property

    Private Sub SetUpCountryCodeParam()
        Dim i As Integer
        Dim CurrDocParamInfo As DocParamInfo
        For i = 0 To _Report.DocParamInfoCount - 1
            CurrDocParamInfo = _Report.GetDocParamInfo(i)
            If CurrDocParamInfo.ParamName.ToUpper = "@CountryCode".ToUpper Then
                Dim dgParam As New DGParameter
                dgParam.Param = CurrDocParamInfo.ParamName
                dgParam.ParamValue = SelectedCountryCode

                _DocParamArr.Add(dgParam)
            End If
        Next
    End Sub

    Private ReadOnly Property SelectedClientTypeID() As String
        Get
            ' Index 0 is "- Select All -" and yields an empty string, which is what the report
            ' receives for an unfiltered client type.
            If cboClientType.SelectedIndex > 0 Then
                Dim ct As ClientType
                ct = CType(_ClientTypeList(cboClientType.SelectedIndex - 1), ClientType)
                Return CStr(ct.ID)
            End If
            Return String.Empty
        End Get
    End Property

    Private Sub SetUpClientTypeParam()
        Dim i As Integer
        Dim CurrDocParamInfo As DocParamInfo
        For i = 0 To _Report.DocParamInfoCount - 1
            CurrDocParamInfo = _Report.GetDocParamInfo(i)
            If CurrDocParamInfo.ParamName.ToUpper = "@ClientType".ToUpper Then
                Dim dgParam As New DGParameter
                dgParam.Param = CurrDocParamInfo.ParamName
                dgParam.ParamValue = SelectedClientTypeID
                _DocParamArr.Add(dgParam)
            End If
        Next
    End Sub

    Private ReadOnly Property SelectedActivityID() As String
        Get
            ' Same offset rule as client type: index 0 means all activity groups and yields an
            ' empty string.
            If cboActivity.SelectedIndex > 0 Then
                Dim ag As ActivityGroup
                ag = CType(_ActivityList(cboActivity.SelectedIndex - 1), ActivityGroup)
                Return ag.ActivityID
            End If
            Return String.Empty
        End Get
    End Property

    Private Sub SetUpActivityIDParam()
        Dim i As Integer
        Dim CurrDocParamInfo As DocParamInfo
        For i = 0 To _Report.DocParamInfoCount - 1
            CurrDocParamInfo = _Report.GetDocParamInfo(i)
            If CurrDocParamInfo.ParamName.ToUpper = "@ActivityID".ToUpper Then
                Dim dgParam As New DGParameter
                dgParam.Param = CurrDocParamInfo.ParamName
                dgParam.ParamValue = SelectedActivityID

                _DocParamArr.Add(dgParam)
            End If
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without touching the parameter list.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Parameters are appended in this order: period, client type, country, activity. Each is added
    ''' only if the template declares it.
    ''' </summary>
    Private Sub SetUpAllParams()
        SetUpPeriodParam()
        SetUpClientTypeParam()
        SetUpCountryCodeParam()
        SetUpActivityIDParam()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The checks run in a fixed order. The first combo found without a selection gets a
        ' status-bar message and focus, and the dialog stays open. Client type and activity start
        ' at index 0, so their checks fail only if the selection is cleared.
        If Me.cboClientType.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select client type"
            Me.cboClientType.Focus()
            Return False
        ElseIf cboCountry.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select country"
            Me.cboCountry.Focus()
            Return False
        ElseIf Me.cboPeriod.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select Period Code"
            Me.cboPeriod.Focus()
            Return False
        ElseIf Me.cboActivity.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select acitivity group"
            Me.cboActivity.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub frmReportByCountryAndClientType_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
