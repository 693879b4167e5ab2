' A modal dialog collects report filters (country, activity group, item, user and a period range)
' and turns them into named parameters for a document template. The caller passes a parameter list
' and the template to ShowReportByPeriodAndCountry. That method fills every combo box and then
' blocks in ShowDialog. On OK, ValidateEntry checks the choices, then SetUpAllParams appends one
' DGParameter per matching template parameter, so the caller's list changes only when the dialog
' closes with OK. Several combo boxes pair index-for-index with private lists, so their orders
' must stay in step.
Imports OTIISSystemLib
Imports DocGenLib
Imports DocGenLib.DocGenWebReference

Public Class frmItemChargeReportByCountry

#Region " Attributes "

    ''' <summary>
    ''' Period codes in year-then-two-digit-month form, newest first, rebuilt by LoadPeriodList.
    ''' </summary>
    Private _PeriodList As ArrayList
    ''' <summary>
    ''' Items of the chosen activity group; entry i here matches cboItem entry i+1, because cboItem
    ''' starts with an include-all entry.
    ''' </summary>
    Private _ItemList As New ArrayList
    ''' <summary>
    ''' Parallel to cboUser: entry 0 pairs with the all-users choice, entry 1 with the current user,
    ''' then the other users in combo order.
    ''' </summary>
    Private _UserList As New ArrayList
    ''' <summary>
    ''' Group for the current cboActivity choice; set to Nothing when all groups are chosen.
    ''' </summary>
    Private _ActivityGroup As ActivityGroup
    Private _Item As AvailableItem
    Private _Report As DocTemplate
    ''' <summary>
    ''' Caller-owned list that this form only appends to.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Distinct countries of the user's active allocated sites, sorted; its indexes match
    ''' cboCountry.
    ''' </summary>
    Private _CountryList As ArrayList

#End Region

#Region " Properties "

#End Region

#Region " Methods "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Combo loading happens before ShowDialog. Setting cboActivity to index 0 inside
    ''' LoadActivityGroup raises its change handler, which leaves cboItem disabled and empty.
    ''' </summary>
    Friend Sub ShowReportByPeriodAndCountry(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)

        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        StatusBarPanel1.Text = String.Empty
        txtReport.Text = _Report.DocumentTitle

        LoadActivityGroup()
        LoadPeriodCode()
        LoadUsers()
        LoadCountryList()

        Me.ShowDialog()

    End Sub

    ''' <summary>
    ''' Preselects the current site's country, else the first entry; with no countries the box is
    ''' disabled and stays at index -1, so ValidateEntry refuses OK.
    ''' </summary>
    Private Sub LoadCountryList()
        LoadAvailbleCountryList()
        cboCountry.Items.Clear()
        Dim i As Integer
        Dim objCountry As Country
        Dim indexSelected As Integer = -1
        For i = 0 To _CountryList.Count - 1
            objCountry = CType(_CountryList(i), Country)
            cboCountry.Items.Add(objCountry.Description)
            If CurrentSite.Country.CountryCode = objCountry.CountryCode Then indexSelected = i
        Next

        If indexSelected > -1 Then
            cboCountry.SelectedIndex = indexSelected
        ElseIf cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        Else
            cboCountry.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deduplicates by country code with a linear scan; Sort uses the ordering Country itself
    ''' defines.
    ''' </summary>
    Private Sub LoadAvailbleCountryList()
        _CountryList = New ArrayList
        'Check whether sites for each country has already been added into list,
        'if not, add that site country to list
        Dim i As Integer
        Dim objSite As Site
        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            objSite = CurrentUser.GetAllocatedSite(i)
            If objSite.ActiveSite = True AndAlso IsCountryInList(objSite.Country.CountryCode) = False Then
                _CountryList.Add(objSite.Country)
            End If
        Next
        _CountryList.Sort()
    End Sub

    Private Function IsCountryInList(ByVal CountryCode As String) As Boolean
        Dim i As Integer
        For i = 0 To _CountryList.Count - 1
            If CType(_CountryList(i), Country).CountryCode = CountryCode Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Entry 0 is the all-groups choice, so combo index n maps to system activity group n-1, both
    ''' here and in GetActivityID.
    ''' </summary>
    Private Sub LoadActivityGroup()
        cboActivity.Items.Clear()
        cboActivity.Items.Add("- Include All Groups -")
        Dim i As Integer
        For i = 0 To theSystem.ActivityGroupCount - 1
            cboActivity.Items.Add(theSystem.GetActivityGroup(i).ActivityCode)
        Next
        If cboActivity.Items.Count > 0 Then cboActivity.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' For a real group, rebuilds the item lists from the current site's available items whose
    ''' ActivityID matches. For example, combo index 3 selects system group 2.
    ''' </summary>
    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivity.SelectedIndexChanged
        If cboActivity.SelectedIndex > 0 Then

            _ActivityGroup = theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)

            cboItem.Enabled = True
            _ItemList.Clear()
            cboItem.Items.Clear()
            cboItem.Items.Add("- Include All -")
            Dim i As Integer
            For i = 0 To CurrentSite.AvailableItemCount - 1
                _Item = CurrentSite.GetAvailableItem(i)
                If _Item.ActivityID = _ActivityGroup.ActivityID Then
                    _ItemList.Add(_Item)
                    cboItem.Items.Add(_Item.ItemCode)
                End If
            Next
            cboItem.SelectedIndex = 0
            cboItem.Enabled = True
        Else
            ' Clearing _ItemList makes GetItemID return an empty value.
            _ActivityGroup = Nothing
            cboItem.Enabled = False
            cboItem.Items.Clear()
            _ItemList.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Steps back 24 months from the open period's start. A start in month 3 of year Y gives Y03,
    ''' Y02, Y01, then the year before Y with month 12, and so on.
    ''' </summary>
    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim i As Integer
        Dim theDate As Date = CurrentSite.GetOpenPeriod.StartDate
        For i = 0 To 23 Step 1
            ' Two-digit month padding keeps every code the same length.
            _PeriodList.Add(theDate.Year & Format(theDate.Month, "00"))
            theDate = theDate.AddMonths(-1)
        Next
    End Sub

    ''' <summary>
    ''' Both boxes share the newest-first list, so a higher index means an earlier period. The
    ''' defaults are the previous month as From and the open month as To.
    ''' </summary>
    Private Sub LoadPeriodCode()
        LoadPeriodList()

        cboPeriodFrom.Items.Clear()
        cboPeriodTo.Items.Clear()

        Dim i As Integer
        For i = 0 To _PeriodList.Count - 1
            cboPeriodFrom.Items.Add(CStr(_PeriodList(i)))
            cboPeriodTo.Items.Add(CStr(_PeriodList(i)))
        Next

        cboPeriodFrom.SelectedIndex = 1
        cboPeriodTo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Combo and _UserList grow in lock step so cboUser.SelectedIndex can index _UserList directly.
    ''' Other users are skipped if they are the current user (already entry 1), cannot use the task
    ''' timer, or belong to the Inquiry group.
    ''' </summary>
    Private Sub LoadUsers()
        cboUser.Items.Clear()
        cboUser.Items.Add("- All Users - ")
        cboUser.Items.Add("- Only myself -")

        _UserList.Add(String.Empty)
        _UserList.Add(CurrentUser.Username)

        For Each theUser As User In CurrentSite.GetAllAllocatedUsers
            If CurrentUser.Username <> theUser.Username AndAlso theUser.CanUseTaskTimer AndAlso theUser.SecuiryGroup.GroupID <> SecurityGroupId.Inquiry Then
                _UserList.Add(theUser.Username)
                cboUser.Items.Add(theUser.Username)
            End If
        Next

        cboUser.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Each Set...Param method scans all template parameter definitions and adds a DGParameter for
    ''' each case-insensitive name match, keeping the template's own spelling. A template without
    ''' the name gets nothing; one listing it twice gets two.
    ''' </summary>
    Private Sub SetCountryCodeParam()
        Dim i As Integer
        Dim docPar As DocParamInfo
        Dim dgPar As DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            docPar = _Report.GetDocParamInfo(i)
            If docPar.ParamName.ToUpper = "@CountryCode".ToUpper Then
                dgPar = New DGParameter
                dgPar.Param = docPar.ParamName
                dgPar.ParamValue = GetCountryCode()
                _DocParamArr.Add(dgPar)
            End If
        Next
    End Sub
    Private Function GetCountryCode() As String
        ' Depends on cboCountry order matching _CountryList; ValidateEntry has already rejected
        ' index -1.
        Return CType(_CountryList(cboCountry.SelectedIndex), Country).CountryCode
    End Function
    Private Sub SetActivityGroupParam()
        Dim i As Integer
        Dim docPar As DocParamInfo
        Dim dgPar As DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            docPar = _Report.GetDocParamInfo(i)
            If docPar.ParamName.ToUpper = "@ActivityID".ToUpper Then
                dgPar = New DGParameter
                dgPar.Param = docPar.ParamName
                dgPar.ParamValue = GetActivityID()
                _DocParamArr.Add(dgPar)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Re-derives the group from the combo index rather than relying on the stored _ActivityGroup.
    ''' </summary>
    Private Function GetActivityID() As String
        If cboActivity.SelectedIndex <= 0 Then Return String.Empty
        _ActivityGroup = theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)
        Return _ActivityGroup.ActivityID
    End Function

    Private Sub SetItemParam()
        Dim i As Integer
        Dim docPar As DocParamInfo
        Dim dgPar As DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            docPar = _Report.GetDocParamInfo(i)
            If docPar.ParamName.ToUpper = "@ItemID".ToUpper Then
                dgPar = New DGParameter
                dgPar.Param = docPar.ParamName
                dgPar.ParamValue = GetItemID()
                _DocParamArr.Add(dgPar)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps the cboItem choice back to _ItemList. Because cboActivity holds one more entry than the
    ''' group count, the second branch returns empty for the all-groups choice. Normally cboItem has
    ''' one entry more than _ItemList. For a group with two items, choosing cboItem index 2 returns
    ''' _ItemList(1), and index 0 returns empty. A group with no items also returns empty.
    ''' </summary>
    Private Function GetItemID() As String
        If cboActivity.SelectedIndex <= -1 Then
            Return String.Empty
        ElseIf theSystem.ActivityGroupCount <> cboActivity.Items.Count And cboActivity.SelectedIndex = 0 Then
            Return String.Empty
        ElseIf _ItemList.Count <= 0 Then
            Return String.Empty
        ElseIf _ItemList.Count = cboItem.Items.Count Then
            Return CType(_ItemList(cboItem.SelectedIndex), AvailableItem).ItemID
        ElseIf cboItem.SelectedIndex = 0 Then
            Return String.Empty
        Else
            Return CType(_ItemList(cboItem.SelectedIndex - 1), AvailableItem).ItemID
        End If
    End Function

    Private Sub SetUpPeriodFromParam()
        Dim i As Integer
        Dim docPar As DocParamInfo
        Dim dgPar As DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            docPar = _Report.GetDocParamInfo(i)
            If docPar.ParamName.ToUpper = "@fromPeriod".ToUpper Then
                dgPar = New DGParameter
                dgPar.Param = docPar.ParamName
                ' The value is the displayed period code itself.
                dgPar.ParamValue = CStr(cboPeriodFrom.SelectedItem)
                _DocParamArr.Add(dgPar)
            End If
        Next
    End Sub

    Private Sub SetUpPeriodToParam()
        Dim i As Integer
        Dim docPar As DocParamInfo
        Dim dgPar As DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            docPar = _Report.GetDocParamInfo(i)
            If docPar.ParamName.ToUpper = "@toPeriod".ToUpper Then
                dgPar = New DGParameter
                dgPar.Param = docPar.ParamName
                dgPar.ParamValue = CStr(cboPeriodTo.SelectedItem)
                _DocParamArr.Add(dgPar)
            End If
        Next
    End Sub

    Private Sub SetUpUserParam()
        Dim i As Integer
        Dim docPar As DocParamInfo
        Dim dgPar As DGParameter
        For i = 0 To _Report.DocParamInfoCount - 1
            docPar = _Report.GetDocParamInfo(i)
            If docPar.ParamName.ToUpper = "@userName".ToUpper Then
                dgPar = New DGParameter
                dgPar.Param = docPar.ParamName
                ' Reads the username paired with the selected combo entry.
                dgPar.ParamValue = CStr(_UserList(cboUser.SelectedIndex))
                _DocParamArr.Add(dgPar)
            End If
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub


    ''' <summary>
    ''' Parameters are appended only after validation passes, so a rejected OK leaves the caller's
    ''' list untouched.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The caller's list receives the parameters in this order.
    ''' </summary>
    Private Sub SetUpAllParams()
        SetCountryCodeParam()
        SetItemParam()
        SetActivityGroupParam()
        SetUpUserParam()
        SetUpPeriodFromParam()
        SetUpPeriodToParam()
    End Sub

    ''' <summary>
    ''' Periods are newest first, so a From index below the To index means From is later. From at
    ''' index 0 with To at index 2 is rejected; equal indexes pass.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If cboCountry.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Country"
            Return False
        End If
        If cboPeriodFrom.SelectedIndex < cboPeriodTo.SelectedIndex Then
            StatusBarPanel1.Text = "From Period must not be later than To Period"
            cboPeriodFrom.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

End Class
