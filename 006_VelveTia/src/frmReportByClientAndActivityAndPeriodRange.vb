' Shows a modal form where the user picks the values for a report: site, activity group, item,
' client, a range of monthly periods and a user. On OK, the picks are added as
' DocGenWebReference.DGParameter entries to the parameter list the caller passed in.
' ShowReportByClientAndActivityAndPeriodRange stores that list and the DocTemplate, fills every
' combo box and blocks in ShowDialog. btnOK_Click validates the entry, then SetUpAllParams runs
' each Set method. Each Set method adds a parameter only if the template declares that name.
' _SiteList, _ItemList and _UserList line up with the combo boxes' entries, and every combo box
' except cboSite starts with "all" entries that the index arithmetic has to skip.
Imports OTIISSystemLib.Com.Components
Imports OTIISSystemLib
Imports ElmeZo.CExceptionHandler
Imports VelveTia.Globals
Imports DocGenLib

Public Class frmReportByClientAndActivityAndPeriodRange
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds 24 period strings in yyyyMM form, newest first, so a larger combo index means an
    ''' earlier month.
    ''' </summary>
    Private _PeriodList As ArrayList
    ''' <summary>
    ''' Holds the selected activity group's items in the same order as cboItem shows them after its
    ''' leading "- Include All -" entry, so cboItem entry k maps to _ItemList(k - 1).
    ''' </summary>
    Private _ItemList As ArrayList = New ArrayList
    ''' <summary>
    ''' Lines up with cboUser entry for entry: index 0 is an empty string for all users, index 1 is
    ''' the current user's name, and later indexes hold the other users added by LoadUsers.
    ''' </summary>
    Private _UserList As ArrayList = New ArrayList
    ''' <summary>
    ''' Lines up directly with cboSite's entries, with no leading entry, so GetSite can index it by
    ''' SelectedIndex as is.
    ''' </summary>
    Private _SiteList As ArrayList = New ArrayList
    Private _ActivityGroup As ActivityGroup
    Private _Item As AvailableItem
    Private _Client As Client
    Private _Report As DocTemplate
    Private _DocParamArr As ArrayList

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' DocParamArr is an ArrayList reference, so the parameters btnOK_Click adds land in the
    ''' caller's own list. LoadPeriodList must run before LoadFromPeriod and LoadToPeriod, because
    ''' both copy _PeriodList. Setting SelectedIndex in LoadActivityGroup also raises
    ''' cboActivity_SelectedIndexChanged, which leaves cboItem disabled at first.
    ''' </summary>
    Friend Overloads Sub ShowReportByClientAndActivityAndPeriodRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " + _Report.DocumentTitle + " -"
        Me.StatusBarPanel1.Text = String.Empty
        Me.txtReport.Text = _Report.DocumentTitle
        Me.txtClient.BackColor = Color.White
        Me.txtClient.Text = ""
        Me.LoadSiteList()
        Me.LoadActivityGroup()
        Me.LoadPeriodList()
        Me.LoadFromPeriod()
        Me.LoadToPeriod()
        Me.LoadUsers()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Combo entry k, for k of 1 or more, is theSystem.GetActivityGroup(k - 1). Entry 0 stands for
    ''' all groups.
    ''' </summary>
    Private Sub LoadActivityGroup()
        Dim i As Integer
        Me.cboActivity.Items.Clear()
        Me.cboActivity.Items.Add("- Include All Groups -")
        With theSystem
            For i = 0 To .ActivityGroupCount - 1
                Me.cboActivity.Items.Add(.GetActivityGroup(i).ActivityCode)
            Next
        End With
        If Me.cboActivity.Items.Count > 0 Then
            Me.cboActivity.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivity.SelectedIndexChanged
        Dim i As Integer
        With Me.cboActivity
            ' An index of 0 or -1 means all groups. The item box is emptied and disabled, so
            ' GetItemID later finds an empty _ItemList and sends an empty string.
            If .SelectedIndex <= 0 Then
                _ActivityGroup = Nothing
                Me.cboItem.Enabled = False
                Me.cboItem.Items.Clear()
                _ItemList.Clear()
                Return
            End If
            _ActivityGroup = theSystem.GetActivityGroup(.SelectedIndex - 1)
        End With
        Me.cboItem.Enabled = True
        _ItemList.Clear()
        Me.cboItem.Items.Clear()
        Me.cboItem.Items.Add("- Include All -")
        ' Items are taken from CurrentSite, not from the site picked in cboSite, and only those
        ' whose ActivityID matches the chosen group are kept.
        With CurrentSite
            For i = 0 To .AvailableItemCount - 1
                _Item = .GetAvailableItem(i)
                If _Item.ActivityID = _ActivityGroup.ActivityID Then
                    _ItemList.Add(_Item)
                    Me.cboItem.Items.Add(_Item.ItemCode)
                End If
            Next
        End With
        If Me.cboItem.Items.Count > 0 Then
            Me.cboItem.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadPeriodList()
        Dim ADate As Date
        Dim j As Integer
        _PeriodList = New ArrayList
        ' If the open period starts in March of year Y, the list reads Y03, Y02, Y01, then (Y-1)12
        ' and so on back 24 months. Format pads the month to two digits.
        ADate = CurrentSite.GetOpenPeriod.StartDate
        For j = 0 To 23
            _PeriodList.Add(CStr(ADate.Year) + Format(ADate.Month, "00"))
            ADate = ADate.AddMonths(-1)
        Next
    End Sub

    Private Sub LoadFromPeriod()
        Dim i As Integer
        With Me.cboPeriodFrom
            For i = 0 To _PeriodList.Count - 1
                .Items.Add(CType(_PeriodList(i), String))
            Next
            ' The From period defaults to index 1, the month before the open period, when there
            ' are at least two entries.
            If .Items.Count > 1 Then
                .SelectedIndex = 1
            ElseIf .Items.Count > 0 Then
                .SelectedIndex = 0
            Else
                .Enabled = False
            End If
        End With
    End Sub

    Private Sub LoadToPeriod()
        Dim i As Integer
        With Me.cboPeriodTo
            For i = 0 To _PeriodList.Count - 1
                .Items.Add(CType(_PeriodList(i), String))
            Next
            ' The To period defaults to index 0, the open period's month. Together with From at
            ' index 1, the defaults pass the check in ValidateEntry.
            If .Items.Count > 0 Then
                .SelectedIndex = 0
            Else
                .Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Preselects CurrentSite if it is among the active allocated sites, otherwise the first site.
    ''' If no site is listed, the box is disabled and ValidateEntry will reject OK.
    ''' </summary>
    Private Sub LoadSiteList()
        Dim i As Integer
        Dim SelectedIndex As Integer = -1
        Dim aSite As Site
        LoadAvailbleSiteList()
        Me.cboSite.Items.Clear()
        For i = 0 To _SiteList.Count - 1
            aSite = CType(_SiteList(i), Site)
            Me.cboSite.Items.Add(aSite.SiteName)
            If CurrentSite.SiteID = aSite.SiteID Then
                SelectedIndex = i
            End If
        Next
        If SelectedIndex > -1 Then
            Me.cboSite.SelectedIndex = SelectedIndex
        ElseIf Me.cboSite.Items.Count > 0 Then
            Me.cboSite.SelectedIndex = 0
        Else
            Me.cboSite.Enabled = False
        End If
    End Sub

    Private Sub LoadAvailbleSiteList()
        Dim i As Integer
        Dim aSite As Site
        _SiteList = New ArrayList
        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            aSite = CurrentUser.GetAllocatedSite(i)
            If aSite.ActiveSite Then
                _SiteList.Add(aSite)
            End If
        Next
        ' ArrayList.Sort orders the sites by Site's own comparison, and cboSite shows them in that
        ' sorted order.
        _SiteList.Sort()
    End Sub

    ''' <summary>
    ''' Other users are listed only if they can use the task timer and are not in the Inquiry
    ''' security group. The current user is skipped in the loop because "- Only myself -" already
    ''' covers that user.
    ''' </summary>
    Private Sub LoadUsers()
        Dim aUser As User
        Me.cboUser.Items.Clear()
        Me.cboUser.Items.Add("- All Users - ")
        Me.cboUser.Items.Add("- Only myself -")
        _UserList.Add(String.Empty)
        _UserList.Add(CurrentUser.Username)
        For Each aUser In CurrentSite.GetAllAllocatedUsers
            If aUser.Username <> CurrentUser.Username Then
                If aUser.CanUseTaskTimer AndAlso aUser.SecuiryGroup.GroupID <> SecurityGroupId.Inquiry Then
                    _UserList.Add(aUser.Username)
                    Me.cboUser.Items.Add(aUser.Username)
                End If
            End If
        Next
        Me.cboUser.SelectedIndex = 0
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim oSearchClient As frmSearchClient
        oSearchClient = New frmSearchClient
        ' The text in the client box is passed in as the starting search. If the search is
        ' cancelled, the box and _Client stay as they were.
        oSearchClient.ShowClientDialog(Me.txtClient.Text.Trim)
        If oSearchClient.DialogResult = DialogResult.OK Then
            Me.txtClient.Text = oSearchClient.Client.ClientCode
            _Client = oSearchClient.Client
        End If
        oSearchClient.Dispose()
        Me.txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt And (e.KeyCode = Keys.Z) Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Each Set method follows the same pattern. It scans the template's parameter list, compares
    ''' names without regard to case, and adds one DGParameter for each match, using the template's
    ''' own spelling of the name. If the template lacks the name, nothing is added.
    ''' </summary>
    Private Sub SetUpClientParams()
        Dim aDocParam As DocParamInfo
        Dim aDGParam As DocGenWebReference.DGParameter
        Dim i As Integer
        With _Report
            For i = 0 To .DocParamInfoCount - 1
                aDocParam = .GetDocParamInfo(i)
                If aDocParam.ParamName.ToUpper = "@clientID".ToUpper Then
                    aDGParam = New DocGenWebReference.DGParameter
                    aDGParam.Param = aDocParam.ParamName
                    aDGParam.ParamValue = GetSelectedClientID()
                    _DocParamArr.Add(aDGParam)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' No client picked, or a box that no longer shows the picked client's code, means an empty
    ''' string, which is sent as the client parameter.
    ''' </summary>
    Private Function GetSelectedClientID() As String
        ' The comparison uses the trimmed text and is case-sensitive, so retyping the code with
        ' different case drops the client.
        If _Client Is Nothing OrElse Me.txtClient.Text.Trim <> _Client.ClientCode Then
            Return String.Empty
        End If
        Return _Client.ClientID
    End Function

    Private Sub SetSiteIDParam()
        Dim aDocParam As DocParamInfo
        Dim aDGParam As DocGenWebReference.DGParameter
        Dim i As Integer
        With _Report
            For i = 0 To .DocParamInfoCount - 1
                aDocParam = .GetDocParamInfo(i)
                If aDocParam.ParamName.ToUpper = "@SiteID".ToUpper Then
                    aDGParam = New DocGenWebReference.DGParameter
                    aDGParam.Param = aDocParam.ParamName
                    ' GetSite needs cboSite.SelectedIndex to be 0 or more, which ValidateEntry has
                    ' already checked.
                    aDGParam.ParamValue = GetSite.SiteID
                    _DocParamArr.Add(aDGParam)
                End If
            Next
        End With
    End Sub

    Private Function GetSite() As Site
        Return CType(_SiteList(Me.cboSite.SelectedIndex), Site)
    End Function

    Private Sub SetCountryCodeParam()
        Dim aDocParam As DocParamInfo
        Dim aDGParam As DocGenWebReference.DGParameter
        Dim i As Integer
        With _Report
            For i = 0 To .DocParamInfoCount - 1
                aDocParam = .GetDocParamInfo(i)
                If aDocParam.ParamName.ToUpper = "@CountryCode".ToUpper Then
                    aDGParam = New DocGenWebReference.DGParameter
                    aDGParam.Param = aDocParam.ParamName
                    ' The country code comes from CurrentSite, not from the site picked in
                    ' cboSite.
                    aDGParam.ParamValue = CurrentSite.Country.CountryCode
                    _DocParamArr.Add(aDGParam)
                End If
            Next
        End With
    End Sub

    Private Sub SetActivityGroupParam()
        Dim aDocParam As DocParamInfo
        Dim aDGParam As DocGenWebReference.DGParameter
        Dim i As Integer
        With _Report
            For i = 0 To .DocParamInfoCount - 1
                aDocParam = .GetDocParamInfo(i)
                If aDocParam.ParamName.ToUpper = "@ActivityID".ToUpper Then
                    aDGParam = New DocGenWebReference.DGParameter
                    aDGParam.Param = aDocParam.ParamName
                    aDGParam.ParamValue = GetActivityID()
                    _DocParamArr.Add(aDGParam)
                End If
            Next
        End With
    End Sub

    Private Function GetActivityID() As String
        With Me.cboActivity
            If .SelectedIndex <= 0 Then
                Return String.Empty
            End If
            ' Reads the group again from the combo index, which also refreshes _ActivityGroup.
            _ActivityGroup = theSystem.GetActivityGroup(.SelectedIndex - 1)
            Return _ActivityGroup.ActivityID
        End With
    End Function

    Private Sub SetItemParam()
        Dim aDocParam As DocParamInfo
        Dim aDGParam As DocGenWebReference.DGParameter
        Dim i As Integer
        With _Report
            For i = 0 To .DocParamInfoCount - 1
                aDocParam = .GetDocParamInfo(i)
                If aDocParam.ParamName.ToUpper = "@ItemID".ToUpper Then
                    aDGParam = New DocGenWebReference.DGParameter
                    aDGParam.Param = aDocParam.ParamName
                    aDGParam.ParamValue = GetItemID()
                    _DocParamArr.Add(aDGParam)
                End If
            Next
        End With
    End Sub

    Private Function GetItemID() As String
        With Me.cboActivity
            ' With no selection, an empty string is sent.
            If .SelectedIndex <= -1 Then
                Return String.Empty
            ElseIf (theSystem.ActivityGroupCount <> .Items.Count) And (.SelectedIndex = 0) Then
                Return String.Empty
            ElseIf _ItemList.Count <= 0 Then
                Return String.Empty
            ElseIf _ItemList.Count = Me.cboItem.Items.Count Then
                Return CType(_ItemList(Me.cboItem.SelectedIndex), AvailableItem).ItemID
            ElseIf Me.cboItem.SelectedIndex = 0 Then
                Return String.Empty
            End If
            ' For example, if the group has 3 items, cboItem shows 4 entries, and choosing entry 2
            ' returns _ItemList(1), the second item.
            Return CType(_ItemList(Me.cboItem.SelectedIndex - 1), AvailableItem).ItemID
        End With
    End Function

    Private Sub SetPeriodToParam()
        Dim aDocParam As DocParamInfo
        Dim aDGParam As DocGenWebReference.DGParameter
        Dim i As Integer
        With _Report
            For i = 0 To .DocParamInfoCount - 1
                aDocParam = .GetDocParamInfo(i)
                If aDocParam.ParamName.ToUpper = "@toPeriod".ToUpper Then
                    aDGParam = New DocGenWebReference.DGParameter
                    aDGParam.Param = aDocParam.ParamName
                    ' Sends the chosen yyyyMM string as it appears in the list.
                    aDGParam.ParamValue = CType(Me.cboPeriodTo.SelectedItem, String)
                    _DocParamArr.Add(aDGParam)
                End If
            Next
        End With
    End Sub

    Private Sub SetPeriodFromParam()
        Dim aDocParam As DocParamInfo
        Dim aDGParam As DocGenWebReference.DGParameter
        Dim i As Integer
        With _Report
            For i = 0 To .DocParamInfoCount - 1
                aDocParam = .GetDocParamInfo(i)
                If aDocParam.ParamName.ToUpper = "@fromPeriod".ToUpper Then
                    aDGParam = New DocGenWebReference.DGParameter
                    aDGParam.Param = aDocParam.ParamName
                    aDGParam.ParamValue = CType(Me.cboPeriodFrom.SelectedItem, String)
                    _DocParamArr.Add(aDGParam)
                End If
            Next
        End With
    End Sub

    Private Sub SetUpUserParam()
        Dim aDocParam As DocParamInfo
        Dim aDGParam As DocGenWebReference.DGParameter
        Dim i As Integer
        With _Report
            For i = 0 To .DocParamInfoCount - 1
                aDocParam = .GetDocParamInfo(i)
                If aDocParam.ParamName.ToUpper = "@userName".ToUpper Then
                    aDGParam = New DocGenWebReference.DGParameter
                    aDGParam.Param = aDocParam.ParamName
                    ' Index 0 sends an empty string for all users, and index 1 sends the current
                    ' user's name.
                    aDGParam.ParamValue = CType(_UserList(Me.cboUser.SelectedIndex), String)
                    _DocParamArr.Add(aDGParam)
                End If
            Next
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Parameters are added only after validation passes. On failure the form stays open and
        ' the status bar shows the reason.
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The call order sets the order of the entries in _DocParamArr: site, country, item, client,
    ''' activity, from period, to period, then user.
    ''' </summary>
    Private Sub SetUpAllParams()
        SetSiteIDParam()
        SetCountryCodeParam()
        SetItemParam()
        SetUpClientParams()
        SetActivityGroupParam()
        SetPeriodFromParam()
        SetPeriodToParam()
        SetUpUserParam()
    End Sub

    ''' <summary>
    ''' Only the site is required, and the From period must not be later than the To period. Client,
    ''' activity, item, periods and user may all be left at their defaults.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.cboSite.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select site"
            Return False
        End If
        ' A smaller index is a later month. For example, From at index 0 (the open month) with To
        ' at index 1 (the month before) gives 0 < 1 and is rejected.
        If Me.cboPeriodFrom.SelectedIndex < Me.cboPeriodTo.SelectedIndex Then
            Me.StatusBarPanel1.Text = "From Period must not be later than To Period"
            Me.cboPeriodFrom.Focus()
            Return False
        End If
        Return True
    End Function


#End Region


End Class
