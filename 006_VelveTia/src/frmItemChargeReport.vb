' Collects the parameters for a report in a modal dialog. One of four Show methods sets the mode,
' keeps the caller's parameter list and report template, fills the activity group, period and user
' combo boxes, then shows the form. Picking an activity group fills the item combo, and picking a
' period sets the date pickers. On OK, once ValidateEntry passes, SetUpAllParams appends a
' DGParameter for each parameter name the template declares that the current mode supplies. The
' caller sees these because _DocParamArr is the same ArrayList object it passed in.
Option Strict On
Option Explicit On 
Imports OTIISSystemLib
Imports DocGenLib
Partial Public Class frmItemChargeReport

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Member Variables"
    ''' <summary>
    ''' Each Show method sets this before loading the combos. The activity handler, GetActivityID
    ''' and GetItemID read it to decide whether index 0 of a combo is a real entry or an "Include
    ''' All" entry.
    ''' </summary>
    Private CurrentMode As Mode
    ''' <summary>
    ''' The account periods of CurrentSite, sorted. LoadPeriodList rebuilds it on each call.
    ''' </summary>
    Private _PeriodList As ArrayList
    ''' <summary>
    ''' Items of the selected activity group in the same order as cboItem. It is shifted by one
    ''' position whenever cboItem starts with "- Include All -".
    ''' </summary>
    Private _ItemList As New ArrayList
    ''' <summary>
    ''' Parallel to cboUser. Index 0 holds an empty string (all users), index 1 the current user's
    ''' name, then one name per extra combo entry.
    ''' </summary>
    Private _UserList As New ArrayList
    Private _ActivityGroup As ActivityGroup
    ''' <summary>
    ''' Scratch variable for the loop in the activity handler.
    ''' </summary>
    Private _Item As AvailableItem
    ''' <summary>
    ''' Set only by the client search dialog. Typed text alone never changes it.
    ''' </summary>
    Private _Client As Client
    Private _Report As DocTemplate
    ''' <summary>
    ''' The caller's list. Parameters are appended to it only when OK succeeds.
    ''' </summary>
    Private _DocParamArr As ArrayList
    Private Enum Mode
        DateRange
        Period
        ActivityOnly
        ItemOnly
        PeriodAndCountry
    End Enum

#End Region

#Region "Properties"
    ''' <summary>
    ''' Returns only the date part of the picker, so any time of day is dropped.
    ''' </summary>
    Private Property DateFrom() As System.DateTime
        Get
            Return dtpFrom.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpFrom.Value = Value
        End Set
    End Property

    Private Property DateTo() As System.DateTime
        Get
            Return dtpTo.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpTo.Value = Value
        End Set
    End Property

#End Region

#Region "Load Method"
    ''' <summary>
    ''' Item mode has no "Include All" entries, and client search is off. The user combo is disabled
    ''' after LoadUsers selects index 0, so the user parameter stays the empty "all users" value.
    ''' </summary>
    Friend Sub ShowReportByItem(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        ' The mode must be set before LoadActivityGroup: selecting index 0 there raises
        ' cboActivity_SelectedIndexChanged, which branches on CurrentMode.
        CurrentMode = Mode.ItemOnly
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""
        txtClient.Enabled = False
        btnSearchClient.Enabled = False
        txtReport.Text = _Report.DocumentTitle
        txtClient.Text = ""
        LoadActivityGroup()
        LoadPeriodCode()
        LoadUsers()
        cboUser.Enabled = False
        ShowDialog()
    End Sub
    ''' <summary>
    ''' Works like item mode, but the activity handler then empties and disables the item combo, so
    ''' only a group is chosen.
    ''' </summary>
    Friend Sub ShowReportByActivity(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        CurrentMode = Mode.ActivityOnly
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""
        txtClient.Enabled = False
        btnSearchClient.Enabled = False
        txtReport.Text = _Report.DocumentTitle
        txtClient.Text = ""
        LoadActivityGroup()
        LoadPeriodCode()
        LoadUsers()
        cboUser.Enabled = False
        ShowDialog()
    End Sub

    ''' <summary>
    ''' LoadPeriodCode selects index 0 before the period combo is disabled. That selection has
    ''' already run cboPeriod_SelectedIndexChanged, so the date pickers start at the first listed
    ''' period's range and stay editable.
    ''' </summary>
    Friend Sub ShowReportByDateRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        CurrentMode = Mode.DateRange
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""
        txtReport.Text = _Report.DocumentTitle
        txtClient.BackColor = Color.White
        txtClient.Text = ""
        LoadActivityGroup()
        LoadPeriodCode()
        cboPeriod.Enabled = False

        LoadUsers()
        ShowDialog()
    End Sub
    ''' <summary>
    ''' The date pickers are disabled, so the dates only follow the chosen period. SetUpAllParams
    ''' sends the period code here instead of dates.
    ''' </summary>
    Friend Sub ShowReportByPeriod(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        CurrentMode = Mode.Period
        _DocParamArr = DocParamArr
        dtpFrom.Enabled = False
        dtpTo.Enabled = False
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = ""
        txtReport.Text = _Report.DocumentTitle
        txtClient.BackColor = Color.White
        txtClient.Text = ""
        LoadActivityGroup()
        LoadPeriodCode()
        dtpFrom.Enabled = False
        dtpTo.Enabled = False
        LoadUsers()
        ShowDialog()
    End Sub


    ''' <summary>
    ''' In item and activity modes, combo index i maps directly to theSystem.GetActivityGroup(i). In
    ''' the other modes the "Include All" entry at 0 shifts the mapping to i - 1. Selecting index 0
    ''' at the end raises the selection handler, which fills the item combo.
    ''' </summary>
    Private Sub LoadActivityGroup()
        cboActivity.Items.Clear()
        If Not (CurrentMode = Mode.ActivityOnly Or CurrentMode = Mode.ItemOnly) Then
            cboActivity.Items.Add("- Include All Groups -")
        End If
        Dim i As Integer

        For i = 0 To theSystem.ActivityGroupCount - 1
            cboActivity.Items.Add(theSystem.GetActivityGroup(i).ActivityCode)
        Next
        If cboActivity.Items.Count > 0 Then
            cboActivity.SelectedIndex = 0
        End If
    End Sub

#End Region

#Region "Activity Group & Item Handler"
    ''' <summary>
    ''' With three groups in date range mode, the combo has four entries, and picking index 2 loads
    ''' group 1. Index 0 ("Include All") clears the group and leaves the item combo empty and
    ''' disabled.
    ''' </summary>
    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivity.SelectedIndexChanged
        If CurrentMode = Mode.ActivityOnly Or CurrentMode = Mode.ItemOnly Then
            If cboActivity.SelectedIndex > -1 Then
                _ActivityGroup = theSystem.GetActivityGroup(cboActivity.SelectedIndex)
            Else
                Exit Sub
            End If
        Else
            If cboActivity.SelectedIndex > 0 Then
                _ActivityGroup = theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)
            Else
                _ActivityGroup = Nothing
                cboItem.Enabled = False
                cboItem.Items.Clear()
                _ItemList.Clear()
                Exit Sub
            End If
        End If

        cboItem.Enabled = True
        _ItemList.Clear()
        cboItem.Items.Clear()
        ' Without this entry in item mode, cboItem indexes line up one-to-one with _ItemList.
        If CurrentMode <> Mode.ItemOnly Then
            cboItem.Items.Add("- Include All -")
        End If

        Dim i As Integer
        ' Keeps only the site's available items whose ActivityID matches the chosen group.
        For i = 0 To CurrentSite.AvailableItemCount - 1
            _Item = CurrentSite.GetAvailableItem(i)
            If _Item.ActivityID = _ActivityGroup.ActivityID Then
                _ItemList.Add(_Item)
                cboItem.Items.Add(_Item.ItemCode)
            End If
        Next
        If cboItem.Items.Count > 0 Then
            cboItem.SelectedIndex = 0
        End If
        ' Activity mode loads the items and then throws them away, leaving the item combo empty
        ' and disabled. GetActivityID later reads the group again from the combo, so clearing
        ' _ActivityGroup here is harmless.
        If CurrentMode = Mode.ActivityOnly Then
            _ActivityGroup = Nothing
            cboItem.Enabled = False
            cboItem.Items.Clear()
            _ItemList.Clear()
        Else
            cboItem.Enabled = True
        End If
    End Sub
#End Region

#Region "Period Code"
    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim i As Integer

        For i = 0 To CurrentSite.AccountPeriodCount - 1
            _PeriodList.Add(CurrentSite.GetAccountPeriod(i))
        Next
        ' ArrayList.Sort orders the periods by AccountPeriod's own comparison.
        _PeriodList.Sort()
    End Sub

    ''' <summary>
    ''' Lists at most six periods: the loop exits right after adding index 5. With ten periods, only
    ''' sorted positions 0 to 5 appear. With none, the combo is disabled.
    ''' </summary>
    Private Sub LoadPeriodCode()
        LoadPeriodList()
        cboPeriod.Items.Clear()

        Dim i As Integer
        For i = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(DirectCast(_PeriodList(i), AccountPeriod).PeriodCode)

            If i = 5 Then Exit For
        Next
        If cboPeriod.Items.Count > 0 Then
            cboPeriod.SelectedIndex = 0
        Else
            cboPeriod.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Also runs when LoadPeriodCode sets SelectedIndex, so the dates follow the first period
    ''' straight away.
    ''' </summary>
    Private Sub cboPeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriod.SelectedIndexChanged
        If cboPeriod.SelectedIndex > -1 Then
            LoadDateFromAccountPeriod()
        End If
    End Sub

    ''' <summary>
    ''' Looks the period up by the code shown in the combo; if none is found, the dates are left
    ''' unchanged. An updatable period ends at the server's current date, any other at its close
    ''' date.
    ''' </summary>
    Private Sub LoadDateFromAccountPeriod()
        Dim Period As AccountPeriod = CurrentSite.GetAccountPeriod(CStr(cboPeriod.SelectedItem))
        If Period Is Nothing Then Exit Sub

        DateFrom = Period.TransStartDate
        If Period.PeriodStatus = OTIISPeriodStatus.Updatable Then
            DateTo = OTIISServerTime.Date
        Else
            DateTo = Period.TransCloseDate
        End If
    End Sub
#End Region

#Region "Load User"
    ''' <summary>
    ''' After the two fixed entries, the combo lists allocated users other than the current one who
    ''' can use the task timer and are not in the Inquiry security group. Each accepted name is
    ''' added to both lists in step, so SetUpUserParam can read _UserList by cboUser.SelectedIndex.
    ''' </summary>
    Private Sub LoadUsers()
        cboUser.Items.Clear()
        cboUser.Items.Add("- All Users - ")
        cboUser.Items.Add("- Only myself -")
        _UserList.Add(String.Empty)
        _UserList.Add(CurrentUser.Username)

        Dim Allusers As ArrayList = CurrentSite.GetAllAllocatedUsers()
        For Each User As User In Allusers
            If CurrentUser.Username <> User.Username Then
                If User.CanUseTaskTimer Then
                    If User.SecuiryGroup.GroupID <> SecurityGroupId.Inquiry Then
                        _UserList.Add(User.Username)
                        cboUser.Items.Add(User.Username)
                    End If
                End If
            End If
        Next
        cboUser.SelectedIndex = 0
    End Sub


#End Region

#Region "Client Search"
    ''' <summary>
    ''' Opens the search seeded with the trimmed text box contents. Only an OK result replaces the
    ''' shown code and _Client. The dialog is disposed either way.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim ClientDialog As New frmSearchClient()
        ClientDialog.ShowClientDialog(txtClient.Text.Trim())

        If ClientDialog.DialogResult = DialogResult.OK Then
            txtClient.Text = ClientDialog.Client.ClientCode
            _Client = ClientDialog.Client
        End If
        ClientDialog.Dispose()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 in the client box opens the same search as the button.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

#End Region

#Region "Set Up Button"
    ''' <summary>
    ''' Every Set* method follows the same pattern. It scans the template's declared parameters,
    ''' compares names with both sides upper-cased, and appends a DGParameter only on a match, so a
    ''' name the template doesn't declare is never sent.
    ''' </summary>
    Private Sub SetUpClientParams()
        Dim i As Integer
        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@clientID".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = GetSelectedClientID()
                _DocParamArr.Add(Param)
            End If
        Next
    End Sub

    Private Function GetSelectedClientID() As String
        ' With no client picked through the search dialog, or when txtClient no longer shows the
        ' picked client's code, the parameter is sent as an empty string; text typed into
        ' txtClient alone never sets _Client.
        If _Client Is Nothing OrElse txtClient.Text.Trim() <> _Client.ClientCode Then
            Return String.Empty
        End If
        Return _Client.ClientID
    End Function

    Private Sub SetSiteIDParam()
        Dim i As Integer
        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@SiteID".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = CurrentSite.SiteID
                _DocParamArr.Add(Param)
            End If
        Next
    End Sub

    Private Sub SetCountryCodeParam()
        Dim i As Integer
        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@CountryCode".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = CurrentSite.Country.CountryCode
                _DocParamArr.Add(Param)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sends the date as yyyy/MM/dd with zero padding, so month 3 and day 5 become 03 and 05.
    ''' </summary>
    Private Sub SetFromDateParam()
        Dim i As Integer

        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@fromDate".ToUpper Or _
                    Info.ParamName.ToUpper = "@fromDate".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = Format(DateFrom.Year, "0000") & "/" & Format(DateFrom.Month, "00") & "/" & Format(DateFrom.Day, "00")
                _DocParamArr.Add(Param)
            End If
        Next

    End Sub

    Private Sub SetToDateParam()
        Dim i As Integer
        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@toDate".ToUpper Or _
                    Info.ParamName.ToUpper = "@toDate".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = Format(DateTo.Year, "0000") & "/" & Format(DateTo.Month, "00") & "/" & Format(DateTo.Day, "00")
                _DocParamArr.Add(Param)
            End If
        Next
    End Sub

    Private Sub SetActivityGroupParam()
        Dim i As Integer

        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@ActivityID".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = GetActivityID()
                _DocParamArr.Add(Param)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Repeats the combo-to-group mapping of the activity handler. It returns an empty string when
    ''' nothing is selected, or when "Include All" (index 0) is selected in date range and period
    ''' modes.
    ''' </summary>
    Private Function GetActivityID() As String
        If CurrentMode = Mode.ActivityOnly Or CurrentMode = Mode.ItemOnly Then
            If Me.cboActivity.SelectedIndex > -1 Then
                _ActivityGroup = theSystem.GetActivityGroup(Me.cboActivity.SelectedIndex)
            Else
                Return String.Empty
            End If
        Else
            If Me.cboActivity.SelectedIndex > 0 Then
                _ActivityGroup = theSystem.GetActivityGroup(Me.cboActivity.SelectedIndex - 1)
            Else
                Return String.Empty
            End If
        End If
        Return _ActivityGroup.ActivityID

    End Function

    Private Sub SetItemParam()
        Dim i As Integer
        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@ItemID".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = GetItemID()
                _DocParamArr.Add(Param)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Whether cboItem has an "Include All" entry is inferred from counts. Equal counts mean no
    ''' extra entry, so the item is at the same index. Otherwise the index shifts by one. For
    ''' example, a group with three items in date range mode gives four combo entries, and picking
    ''' entry 2 returns _ItemList(1). An activity combo with an extra entry at index 0, or an empty
    ''' item list, gives an empty string.
    ''' </summary>
    Private Function GetItemID() As String
        If cboActivity.SelectedIndex <= -1 Then
            Return String.Empty
        ElseIf theSystem.ActivityGroupCount <> cboActivity.Items.Count And cboActivity.SelectedIndex = 0 Then
            Return String.Empty
        ElseIf _ItemList.Count <= 0 Then
            Return String.Empty
        ElseIf _ItemList.Count = cboItem.Items.Count Then
            Return DirectCast(_ItemList(Me.cboItem.SelectedIndex), AvailableItem).ItemID
        Else
            If cboItem.SelectedIndex = 0 Then Return String.Empty
            Return DirectCast(_ItemList(Me.cboItem.SelectedIndex - 1), AvailableItem).ItemID
        End If

    End Function

    ''' <summary>
    ''' Sends the period code text shown in the combo.
    ''' </summary>
    Private Sub SetUpPeriodCodeParam()
        Dim i As Integer
        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = CStr(Me.cboPeriod.SelectedItem)
                _DocParamArr.Add(Param)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sends an empty string for "- All Users -", or otherwise a user name taken from the parallel
    ''' list.
    ''' </summary>
    Private Sub SetUpUserParam()
        Dim i As Integer
        For i = 0 To _Report.DocParamInfoCount - 1
            Dim Info As DocParamInfo = _Report.GetDocParamInfo(i)
            If Info.ParamName.ToUpper = "@userName".ToUpper Then
                Dim Param As New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = Info.ParamName
                Param.ParamValue = CStr(Me._UserList(cboUser.SelectedIndex))
                _DocParamArr.Add(Param)
            End If
        Next
    End Sub
#End Region

#Region "Button OK and Cancel"
    ''' <summary>
    ''' Leaves the caller's list unchanged.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    ''' <summary>
    ''' Parameters are appended only after validation passes, and the form closes straight away, so
    ''' one OK adds one set.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            SetUpAllParams()
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        End If
    End Sub

    ''' <summary>
    ''' The site ID (or country code) goes first, then the parameters for the mode. Period mode
    ''' sends the period code where date range mode sends both dates. Activity and item modes send
    ''' only their own selection plus the dates and the user.
    ''' </summary>
    Private Sub SetUpAllParams()
        If CurrentMode = Mode.PeriodAndCountry Then
            SetCountryCodeParam()
        Else
            SetSiteIDParam()
        End If


        If CurrentMode = Mode.DateRange Then
            SetItemParam()
            SetActivityGroupParam()
            SetUpClientParams()
            SetFromDateParam()
            SetToDateParam()
            SetUpUserParam()
            Exit Sub
        ElseIf CurrentMode = Mode.Period Then
            SetItemParam()
            SetActivityGroupParam()
            SetUpClientParams()
            SetUpPeriodCodeParam()
            SetUpUserParam()
            Exit Sub
        ElseIf CurrentMode = Mode.ActivityOnly Then
            SetActivityGroupParam()
            SetFromDateParam()
            SetToDateParam()
            SetUpUserParam()
            Exit Sub
        ElseIf CurrentMode = Mode.ItemOnly Then
            SetItemParam()
            SetFromDateParam()
            SetToDateParam()
            SetUpUserParam()
            Exit Sub
        End If

    End Sub
#End Region

#Region "ValidateEntry"
    ''' <summary>
    ''' Only the single-selection modes need a check, because in the other modes index 0 of a combo
    ''' is a valid "all" choice.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If CurrentMode = Mode.ActivityOnly Then
            If cboActivity.SelectedIndex <= -1 Then
                StatusBarPanel1.Text = "Please select Activity Group"
                cboActivity.Focus()
                Return False
            End If
        End If
        If CurrentMode = Mode.ItemOnly Then
            If cboItem.SelectedIndex <= -1 Then
                StatusBarPanel1.Text = "Please select Item"
                cboItem.Focus()
                Return False
            End If
        End If

        Return True
    End Function

#End Region


End Class
