''' <summary>
''' Collects a country, a reporting month, an activity group and an item for a document template,
''' and turns them into named parameters. The caller passes an ArrayList and the template to
''' ShowReportByCountryActivityItemAndPeriod, which fills the three lists and shows the form
''' modally. The item list is rebuilt whenever the activity group changes, which keeps _ItemList in
''' step with cboItem. On OK, once a country is chosen, one parameter is appended to the caller's
''' ArrayList for each matching parameter the template declares. Cancel leaves that list untouched.
''' </summary>
Public Class frmReportByCountryActivityItemAndPeriod

    Private _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' The caller's own list: parameters are appended to it in place, so the caller sees them after
    ''' the dialog closes.
    ''' </summary>
    Private _DocParamArr As ArrayList
    Private _CountryList As ArrayList
    Private _PeriodList As ArrayList
    Private _ActivityGroup As OTIISSystemLib.ActivityGroup
    ''' <summary>
    ''' Holds the items of the chosen group in the order shown in cboItem, offset by one because
    ''' cboItem starts with an Include All entry.
    ''' </summary>
    Private _ItemList As ArrayList = New ArrayList
    Private _Item As OTIISSystemLib.AvailableItem

    Friend Sub ShowReportByCountryActivityItemAndPeriod(ByVal Arr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _Report = Report
        _DocParamArr = Arr
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"

        LoadCountryList()
        LoadPeriodCode()
        LoadActivityGroup()

        StatusBarPanel1.Text = String.Empty

        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills cboCountry in theSystem.Countries order, so SelectedCountry can index that collection
    ''' directly. It preselects the current site's country and otherwise falls back to the first
    ''' entry.
    ''' </summary>
    Private Sub LoadCountryList()
        Dim i, aSelection As Integer
        aSelection = -1

        cboCountry.Items.Clear()

        For Each ctry As OTIISSystemLib.Country In theSystem.Countries
            cboCountry.Items.Add(ctry.Description)
            If ctry.CountryCode = CurrentSite.Country.CountryCode Then aSelection = i

            i += 1
        Next

        If aSelection > -1 Then
            cboCountry.SelectedIndex = aSelection
        Else
            cboCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadPeriodCode()

        LoadPeriodList()

        cboPeriod.Items.Clear()
        For i As Integer = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CStr(_PeriodList.Item(i)))
        Next

        ' Index 1 preselects the month before the open period.
        cboPeriod.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Builds 24 period codes, each a year followed by a two-digit month. It starts at the open
    ''' period and goes back one month per step, so a start in March of year Y gives Y03, Y02, Y01,
    ''' then (Y-1)12.
    ''' </summary>
    Private Sub LoadPeriodList()
        Dim startDate As Date
        _PeriodList = New ArrayList

        startDate = CurrentSite.GetOpenPeriod.StartDate
        For i As Integer = 0 To 23
            _PeriodList.Add(CStr(startDate.Year) & Format(startDate.Month, "00"))
            startDate = startDate.AddMonths(-1)
        Next
    End Sub

    Private Sub LoadActivityGroup()
        cboActivityGroup.Items.Clear()
        ' Entry 0 means all groups, so combo index k maps to GetActivityGroup(k - 1).
        cboActivityGroup.Items.Add("- Include All Groups -")

        For i As Integer = 0 To theSystem.ActivityGroupCount - 1
            cboActivityGroup.Items.Add(theSystem.GetActivityGroup(i).ActivityCode)
        Next

        If cboActivityGroup.Items.Count > 0 Then cboActivityGroup.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Choosing all groups disables and empties the item list. Choosing a group lists only the
    ''' site's available items whose ActivityID matches it, placed after an Include All entry at
    ''' index 0.
    ''' </summary>
    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged
        If cboActivityGroup.SelectedIndex <= 0 Then
            _ActivityGroup = Nothing
            cboItem.Enabled = False
            cboItem.Items.Clear()
            _ItemList.Clear()
        Else
            _ActivityGroup = theSystem.GetActivityGroup(cboActivityGroup.SelectedIndex - 1)
            cboItem.Enabled = True
            _ItemList.Clear()
            cboItem.Items.Clear()
            cboItem.Items.Add("- Include All -")
            For i As Integer = 0 To CurrentSite.AvailableItemCount - 1
                _Item = CurrentSite.GetAvailableItem(i)
                If _Item.ActivityID = _ActivityGroup.ActivityID Then
                    _ItemList.Add(_Item)
                    cboItem.Items.Add(_Item.ItemCode)
                End If
            Next

            If cboItem.Items.Count > 0 Then
                cboItem.SelectedIndex = 0
            End If
        End If
    End Sub

    Private ReadOnly Property SelectedCountry() As OTIISSystemLib.Country
        Get
            If cboCountry.SelectedIndex <= -1 Then
                Return Nothing
            End If

            Return theSystem.Countries(cboCountry.SelectedIndex)
        End Get
    End Property

    Private Sub SetUpCountryCodeParam()
        Dim mParam As DocGenLib.DocGenWebReference.DGParameter
        Dim aParam As DocGenLib.DocParamInfo

        ' Adds the parameter only if the template declares it, matching names without regard to
        ' case; every Set...Param method follows this pattern.
        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            aParam = _Report.GetDocParamInfo(i)
            If aParam.ParamName.ToUpper = "@CountryCode".ToUpper Then
                mParam = New DocGenLib.DocGenWebReference.DGParameter
                mParam.Param = aParam.ParamName
                mParam.ParamValue = SelectedCountry.CountryCode
                _DocParamArr.Add(mParam)
            End If
        Next
    End Sub

    Private Sub SetPeriodCodeParam()
        Dim mParam As DocGenLib.DocGenWebReference.DGParameter
        Dim aParam As DocGenLib.DocParamInfo

        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            aParam = _Report.GetDocParamInfo(i)
            If aParam.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                mParam = New DocGenLib.DocGenWebReference.DGParameter
                mParam.Param = aParam.ParamName
                mParam.ParamValue = CStr(cboPeriod.SelectedItem)
                _DocParamArr.Add(mParam)
            End If
        Next
    End Sub

    Private Sub SetActivityGroupParam()
        Dim mParam As DocGenLib.DocGenWebReference.DGParameter
        Dim aParam As DocGenLib.DocParamInfo

        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            aParam = _Report.GetDocParamInfo(i)
            If aParam.ParamName.ToUpper = "@ActivityID".ToUpper Then
                mParam = New DocGenLib.DocGenWebReference.DGParameter
                mParam.Param = aParam.ParamName
                mParam.ParamValue = GetActivityID()
                _DocParamArr.Add(mParam)
            End If
        Next
    End Sub

    ''' <summary>
    ''' An empty string stands for every group; otherwise the group is looked up with the same
    ''' one-entry offset used when the list was filled.
    ''' </summary>
    Private Function GetActivityID() As String
        If cboActivityGroup.SelectedIndex <= 0 Then
            Return String.Empty 'All Activity
        Else
            _ActivityGroup = theSystem.GetActivityGroup(cboActivityGroup.SelectedIndex - 1)
            Return _ActivityGroup.ActivityID
        End If
    End Function

    Private Sub SetItemParam()
        Dim mParam As DocGenLib.DocGenWebReference.DGParameter
        Dim aParam As DocGenLib.DocParamInfo

        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            aParam = _Report.GetDocParamInfo(i)
            If aParam.ParamName.ToUpper = "@ItemID".ToUpper Then
                mParam = New DocGenLib.DocGenWebReference.DGParameter
                mParam.Param = aParam.ParamName
                mParam.ParamValue = GetItemID()
                _DocParamArr.Add(mParam)
            End If
        Next
    End Sub

    ''' <summary>
    ''' An empty string means all items. When the Include All entry is present, cboItem index k maps
    ''' to _ItemList(k - 1), so index 2 gives the second listed item.
    ''' </summary>
    Private Function GetItemID() As String
        If cboActivityGroup.SelectedIndex <= -1 Then
            Return String.Empty
        ElseIf theSystem.ActivityGroupCount = cboActivityGroup.Items.Count = False And cboActivityGroup.SelectedIndex = 0 Then
            Return String.Empty
        ElseIf _ItemList.Count <= 0 Then
            Return String.Empty
        ElseIf _ItemList.Count = cboItem.Items.Count Then
            Return DirectCast(_ItemList(cboItem.SelectedIndex), OTIISSystemLib.AvailableItem).ItemID
        ElseIf cboItem.SelectedIndex = 0 Then
            'the user selects the "Include All" item.
            Return String.Empty
        Else
            Return DirectCast(_ItemList(cboItem.SelectedIndex - 1), OTIISSystemLib.AvailableItem).ItemID
        End If
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open with the status bar message, and nothing is added to the
        ' parameter list.
        If ValidateEntry() = True Then
            SetUpAllParams()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Parameters reach the caller's list in this order: country, item, activity group, period.
    ''' </summary>
    Private Sub SetUpAllParams()
        SetUpCountryCodeParam()
        SetItemParam()
        SetActivityGroupParam()
        SetPeriodCodeParam()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Only the country is checked here; the message goes to the status bar and the dialog
        ' stays open.
        If SelectedCountry Is Nothing Then
            StatusBarPanel1.Text = "Please select Country"
            Return False
        End If

        Return True
    End Function

    Private Sub cboPeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriod.SelectedIndexChanged

    End Sub
End Class
