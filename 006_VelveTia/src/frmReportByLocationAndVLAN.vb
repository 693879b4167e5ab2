' A modal dialog gathers report inputs (location, billing-period dates and a VLAN code) and
' appends them as DGParameter entries to a list the caller passes in. Each Show method stores that
' list and the DocTemplate, sets the mode and opens the dialog. Picking a location reloads its
' billing periods, and picking a period fills the date pickers. On OK, the entries are checked for
' the current mode. Parameters are then added only for names the template declares, and the caller
' reads DialogResult to know whether the list was filled.
Imports OTIISSystemLib
Imports DocGenLib

Public Class frmReportByLocationAndVLAN

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The getter drops the time of day from the picker, so both date parameters carry only year,
    ''' month and day.
    ''' </summary>
    Private Property DateFrom() As Date
        Get
            Return dtpFrom.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpFrom.Value = Value
        End Set
    End Property
    Private Property DateTo() As Date
        Get
            Return dtpTo.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpTo.Value = Value
        End Set
    End Property

    ''' <summary>
    ''' _LocationList holds one Location per cboLocation item at the same index, and _PeriodList
    ''' holds the sorted periods of _Location.
    ''' </summary>
    Private _VLANList, _PeriodList, _LocationList As ArrayList
    Private _Location As OTIISSystemLib.Location
    Private _Report As DocTemplate
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' The mode decides which controls are enabled, which checks ValidateEntry runs and which
    ''' parameters SetUpAllParams adds.
    ''' </summary>
    Private Enum Mode
        UsageByVLAN
        DailyUsage
        DailyUsageAllLoc
    End Enum
    Private CurrentMode As Mode

    Friend Sub ShowReportByVLAN(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        ' CurrentMode must be set before LoadLocation, because the period load it triggers reads
        ' the mode to enable cboPeriod.
        CurrentMode = Mode.UsageByVLAN
        txtVLAN.Text = ""
        StatusBarPanel1.Text = ""
        ' Selecting the first location here fires cboLocation_SelectedIndexChanged, which loads
        ' that location's periods and then the first period's dates.
        LoadLocation()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowReportByDateRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        CurrentMode = Mode.DailyUsage
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        txtVLAN.Text = ""
        txtVLAN.Enabled = False
        cboPeriod.Enabled = False
        StatusBarPanel1.Text = ""
        ' cboPeriod is disabled above, but LoadBillingPeriodCode still selects the first period,
        ' so the dates default to it.
        LoadLocation()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowReportForAllLocation(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        CurrentMode = Mode.DailyUsageAllLoc
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        txtVLAN.Text = ""
        txtVLAN.Enabled = False
        cboPeriod.Enabled = False
        StatusBarPanel1.Text = ""
        ' LoadLocation is not called here, so the combo stays as it was and no location parameter
        ' is sent.
        cboLocation.Enabled = False
        Me.ShowDialog()
    End Sub

    Private Sub LoadLocation()
        Dim intCount As Integer
        _LocationList = New ArrayList
        cboLocation.Items.Clear()
        For intCount = 0 To CurrentUser.AllocatedSiteCount - 1
            ' Duplicate location codes among the allocated sites are skipped, so the first site
            ' with each code supplies the Location object.
            If cboLocation.Items.Contains(CurrentUser.GetAllocatedSite(intCount).Location.LocationCode) = False Then
                _LocationList.Add(CurrentUser.GetAllocatedSite(intCount).Location)
                cboLocation.Items.Add(CurrentUser.GetAllocatedSite(intCount).Location.LocationCode)
            End If
        Next
        ' After Clear the index is -1, so setting it to 0 always raises SelectedIndexChanged. An
        ' empty list leaves _Location unchanged.
        If cboLocation.Items.Count > 0 Then
            cboLocation.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        If cboLocation.SelectedIndex > -1 Then
            ' The combo index is used directly as an index into _LocationList, which works only
            ' while both are filled together in LoadLocation.
            _Location = CType(_LocationList(cboLocation.SelectedIndex), OTIISSystemLib.Location)
            LoadBillingPeriodCode()
        End If
    End Sub

    Private Sub LoadPeriodList()
        Dim intCount As Integer
        _PeriodList = New ArrayList
        For intCount = 0 To _Location.BillingPeriodCount - 1
            _PeriodList.Add(_Location.GetBillingPeriod(intCount))
        Next intCount
        ' ArrayList.Sort uses the default comparer, so the order is whatever BillingPeriod's own
        ' comparison gives.
        _PeriodList.Sort()
    End Sub

    Private Sub LoadBillingPeriodCode()
        Dim intCount As Integer
        LoadPeriodList()

        cboPeriod.Items.Clear()
        For intCount = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CType(_PeriodList(intCount), BillingPeriod).PeriodCode)
            ' The loop exits after index 5 is added, so at most six periods are listed. With ten
            ' periods, only the first six in sorted order appear.
            If intCount = 5 Then Exit For
        Next
        If cboPeriod.Items.Count > 0 Then
            ' The period can be chosen only in VLAN mode. In the other modes the selection below
            ' still fills the dates from the first period.
            cboPeriod.Enabled = (CurrentMode = Mode.UsageByVLAN)
            cboPeriod.SelectedIndex = 0
        Else
            cboPeriod.Enabled = False
        End If
    End Sub

    Private Sub cboPeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriod.SelectedIndexChanged
        If cboPeriod.SelectedIndex > -1 Then
            LoadDateFromBillingPeriod()
        End If
    End Sub

    Private Sub LoadDateFromBillingPeriod()
        Dim objPeriod As BillingPeriod
        Dim PeriodCode As String

        PeriodCode = CType(cboPeriod.SelectedItem, String)
        objPeriod = _Location.GetBillingPeriod(PeriodCode)
        ' If no period matches the code, the pickers keep their current dates.
        If objPeriod IsNot Nothing Then
            DateFrom = objPeriod.DateFrom
            DateTo = objPeriod.DateTo
        End If
    End Sub

    Private Sub SetLocationCodeParam()
        Dim intCount As Integer
        Dim objDocParamInfo As DocParamInfo
        Dim objDocGenParam As DocGenLib.DocGenWebReference.DGParameter


        ' Each template parameter whose name matches, ignoring case, gets one entry that uses the
        ' template's own spelling. If the template declares none, nothing is added. The same
        ' pattern is used in the three methods below.
        For intCount = 0 To _Report.DocParamInfoCount - 1
            objDocParamInfo = _Report.GetDocParamInfo(intCount)
            If objDocParamInfo.ParamName.ToUpper = "@Bu".ToUpper Then
                objDocGenParam = New DocGenLib.DocGenWebReference.DGParameter
                objDocGenParam.Param = objDocParamInfo.ParamName
                objDocGenParam.ParamValue = _Location.LocationCode
                ' Entries are appended to the caller's list, and anything already in it stays.
                _DocParamArr.Add(objDocGenParam)
            End If
        Next
    End Sub

    Private Sub SetUpVLANParam()
        Dim intCount As Integer
        Dim objDocParamInfo As DocParamInfo
        Dim objDocGenParam As DocGenLib.DocGenWebReference.DGParameter

        For intCount = 0 To _Report.DocParamInfoCount - 1
            objDocParamInfo = _Report.GetDocParamInfo(intCount)
            If objDocParamInfo.ParamName.ToUpper = "@VLAN".ToUpper Then
                objDocGenParam = New DocGenLib.DocGenWebReference.DGParameter
                objDocGenParam.Param = objDocParamInfo.ParamName
                ' ValidateEntry has already required exactly three trimmed characters, so taking
                ' the left three just passes the trimmed text on.
                objDocGenParam.ParamValue = Strings.Left(txtVLAN.Text.Trim, 3)
                _DocParamArr.Add(objDocGenParam)
            End If
        Next
    End Sub

    Private Sub SetFromDateParam()
        Dim intCount As Integer
        Dim objDocParamInfo As DocParamInfo
        Dim objDocGenParam As DocGenLib.DocGenWebReference.DGParameter

        For intCount = 0 To _Report.DocParamInfoCount - 1
            objDocParamInfo = _Report.GetDocParamInfo(intCount)
            If objDocParamInfo.ParamName.ToUpper = "@fromDate".ToUpper Then
                objDocGenParam = New DocGenLib.DocGenWebReference.DGParameter
                objDocGenParam.Param = objDocParamInfo.ParamName
                ' Each part is zero-padded into year/month/day order. For example, month 3 and day
                ' 5 become "03" and "05" after a four-digit year.
                objDocGenParam.ParamValue = Format(DateFrom.Year, "0000") & "/" & Format(DateFrom.Month, "00") & "/" & Format(DateFrom.Day, "00")
                _DocParamArr.Add(objDocGenParam)
            End If
        Next
    End Sub

    Private Sub SetToDateParam()
        Dim intCount As Integer
        Dim objDocParamInfo As DocParamInfo
        Dim objDocGenParam As DocGenLib.DocGenWebReference.DGParameter

        For intCount = 0 To _Report.DocParamInfoCount - 1
            objDocParamInfo = _Report.GetDocParamInfo(intCount)
            If objDocParamInfo.ParamName.ToUpper = "@toDate".ToUpper Then
                objDocGenParam = New DocGenLib.DocGenWebReference.DGParameter
                objDocGenParam.Param = objDocParamInfo.ParamName
                objDocGenParam.ParamValue = Format(DateTo.Year, "0000") & "/" & Format(DateTo.Month, "00") & "/" & Format(DateTo.Day, "00")
                _DocParamArr.Add(objDocGenParam)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Cancel adds no parameters, so the caller's list is left as it was passed in.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When validation fails, the dialog stays open and the status bar shows the reason.
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub SetUpAllParams()
        ' The all-locations mode adds no location or VLAN entry, only the two dates that every
        ' mode sends.
        If CurrentMode = Mode.UsageByVLAN Then
            SetUpVLANParam()
            SetLocationCodeParam()
        ElseIf CurrentMode = Mode.DailyUsage Then
            SetLocationCodeParam()
        ElseIf CurrentMode = Mode.DailyUsageAllLoc Then
        End If
        SetFromDateParam()
        SetToDateParam()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The checks run in mode order: the all-locations mode needs nothing, daily usage needs
        ' only a location, and VLAN mode also needs a three-character numeric code.
        If CurrentMode = Mode.DailyUsageAllLoc Then
            Return True
        End If

        'validate location
        If cboLocation.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select location"
            Return False
        End If

        If CurrentMode = Mode.DailyUsage Then
            Return True
        End If
        'validate VLAN
        If txtVLAN.Text.Trim.Length <> 3 Then
            StatusBarPanel1.Text = "Invalid VLAN value, VLAN must be 3 digits."
            txtVLAN.SelectAll()
            txtVLAN.Focus()
            Return False
        End If
        If Not IsNumeric(txtVLAN.Text) Then
            StatusBarPanel1.Text = "Invalid VLAN value"
            txtVLAN.SelectAll()
            txtVLAN.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub txtVLAN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVLAN.KeyPress
        ' The shared key-press routine decides whether the key is handled. When it is, the hint
        ' below is shown in the status bar.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then
            StatusBarPanel1.Text = "Please enter numeric value"
        End If
    End Sub
End Class
