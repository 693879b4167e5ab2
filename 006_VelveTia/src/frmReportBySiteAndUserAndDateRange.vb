' A modal dialog that collects a site, a user and a date range, and turns them into named report
' parameters added to a list owned by the caller. ShowReportBySiteAndUserAndDateRange stores that
' list and the template. It fills the site combo from the current user's active allocated sites
' and sets default dates, then blocks in ShowDialog. Choosing a site refills the user combo,
' keeping _UserList index-aligned with cboUser's items. On OK, each Set…Param method scans the
' template's declared parameters and adds a DGParameter only for names that match
' case-insensitively, and the caller reads the outcome from DialogResult.
Imports DocGenLib

Public Class frmReportBySiteAndUserAndDateRange

    Private _Report As DocTemplate
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Active allocated sites in sorted order; cboSite gets its items in this same order, so a
    ''' combo index selects the matching Site here.
    ''' </summary>
    Private _SiteList As ArrayList
    ''' <summary>
    ''' Parallel to cboUser's items: index 0 is an empty string for "All Users", index 1 is the
    ''' current user's name, then the other eligible users.
    ''' </summary>
    Private _UserList As ArrayList

    Private ReadOnly Property DateFrom() As Date
        Get
            Return dtpFrom.Value.Date
        End Get
    End Property

    Private ReadOnly Property DateTo() As Date
        Get
            Return dtpTo.Value.Date
        End Get
    End Property

    Private ReadOnly Property SelectedSiteID() As String
        Get
            ' With no sites the combo is disabled and SelectedIndex is -1, so an empty ID is
            ' returned instead of indexing the list.
            If _SiteList.Count <= 0 Then
                Return String.Empty
            Else
                Return (CType(_SiteList(cboSite.SelectedIndex), OTIISSystemLib.Site).SiteID)
            End If
        End Get
    End Property

    Friend Sub ShowReportBySiteAndUserAndDateRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " + _Report.DocumentTitle + " -"

        ' Must exist before LoadSiteList, because setting cboSite.SelectedIndex there raises
        ' SelectedIndexChanged, which calls LoadUsers and clears this list.
        _UserList = New ArrayList

        StatusBarPanel1.Text = ""
        LoadSiteList()
        LoadDateRange()
        ' Parameters reach the caller's list only if OK passes validation; Cancel leaves it
        ' unchanged.
        Me.ShowDialog()
    End Sub


    Private Sub LoadSiteList()
        LoadAvailbleSiteList()
        cboSite.Items.Clear()

        Dim i As Integer
        Dim objSite As OTIISSystemLib.Site
        Dim selectedIndex As Integer = -1

        For i = 0 To _SiteList.Count - 1
            objSite = CType(_SiteList(i), OTIISSystemLib.Site)

            cboSite.Items.Add(objSite.SiteName)

            ' Preselects the current site when it is among the active allocated ones; otherwise
            ' the first entry is used, and with no entries the combo is disabled.
            If CurrentSite.SiteID = objSite.SiteID Then
                selectedIndex = i
            End If
        Next

        If selectedIndex > -1 Then
            cboSite.SelectedIndex = selectedIndex
        Else
            If cboSite.Items.Count > 0 Then
                cboSite.SelectedIndex = 0
            Else
                cboSite.Enabled = False
            End If
        End If
    End Sub

    Private Sub LoadAvailbleSiteList()
        _SiteList = New ArrayList
        Dim objSite As OTIISSystemLib.Site

        For i As Integer = 0 To CurrentUser.AllocatedSiteCount - 1
            objSite = CurrentUser.GetAllocatedSite(i)

            If objSite.ActiveSite Then
                _SiteList.Add(objSite)
            End If
        Next

        ' Sorted before the combo is filled so the list and combo indices stay aligned.
        _SiteList.Sort()
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        If cboSite.SelectedIndex > -1 Then
            LoadUsers()
        End If
    End Sub

    Private Sub LoadUsers()
        _UserList.Clear()
        cboUser.Items.Clear()

        cboUser.Items.Add("- All Users - ")
        cboUser.Items.Add("- Only myself -")

        ' The empty string is what GetSelectedUsername returns for "All Users".
        _UserList.Add(String.Empty)
        _UserList.Add(CurrentUser.Username)

        For Each User As OTIISSystemLib.User In CType(_SiteList(cboSite.SelectedIndex), OTIISSystemLib.Site).GetAllAllocatedUsers

            ' Skips the current user (already at index 1), users who cannot use the task timer and
            ' users in the inquiry security group.
            If CurrentUser.Username <> User.Username AndAlso User.CanUseTaskTimer AndAlso User.SecuiryGroup.GroupID <> SecurityGroupId.Inquiry Then
                _UserList.Add(User.Username)
                cboUser.Items.Add(User.Username)
            End If

        Next

        ' Every site change resets the choice to "All Users".
        cboUser.SelectedIndex = 0
    End Sub

    Private Sub LoadDateRange()
        Dim AccountPeriod As OTIISSystemLib.AccountPeriod = CurrentSite.GetOpenPeriod

        If AccountPeriod Is Nothing Then
            dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
            ' DateFrom reads dtpFrom, so this must follow the line above; the first of a month
            ' plus one month minus one day gives that month's last day, such as the 31st for a
            ' 31-day month.
            dtpTo.Value = DateFrom.AddMonths(1).AddDays(-1)
        Else
            ' With an open period, the range runs from its transaction start date to today.
            dtpFrom.Value = AccountPeriod.TransStartDate
            dtpTo.Value = Today.Date
        End If
    End Sub

    Private Sub SetSiteIDParam()
        ' A DGParameter is added for each template parameter whose name matches; if the template
        ' declares no @SiteID, nothing is added.
        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            Dim Param As DocGenLib.DocParamInfo = _Report.GetDocParamInfo(i)
            If Param.ParamName.ToUpper = "@SiteID".ToUpper Then
                Dim DGParameter As New DocGenLib.DocGenWebReference.DGParameter()
                DGParameter.Param = Param.ParamName
                DGParameter.ParamValue = SelectedSiteID
                _DocParamArr.Add(DGParameter)
            End If
        Next
    End Sub

    Private Sub SetFromDateParam()
        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            Dim Param As DocGenLib.DocParamInfo = _Report.GetDocParamInfo(i)
            If Param.ParamName.ToUpper = "@fromDate".ToUpper Or Param.ParamName.ToUpper = "@fromDate".ToUpper Then
                Dim DGParameter As New DocGenLib.DocGenWebReference.DGParameter()
                DGParameter.Param = Param.ParamName
                ' Builds year/month/day with zero padding, so month 3 and day 5 become "03" and
                ' "05" after a four-digit year.
                DGParameter.ParamValue = Format(DateFrom.Year, "0000") + "/" + Format(DateFrom.Month, "00") + "/" + Format(DateFrom.Day, "00")
                _DocParamArr.Add(DGParameter)
            End If
        Next
    End Sub

    Private Sub SetToDateParam()
        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            Dim Param As DocGenLib.DocParamInfo = _Report.GetDocParamInfo(i)
            If Param.ParamName.ToUpper = "@toDate".ToUpper Or Param.ParamName.ToUpper = "@toDate".ToUpper Then
                Dim DGParameter As New DocGenLib.DocGenWebReference.DGParameter()
                DGParameter.Param = Param.ParamName
                DGParameter.ParamValue = Format(DateTo.Year, "0000") + "/" + Format(DateTo.Month, "00") + "/" + Format(DateTo.Day, "00")
                _DocParamArr.Add(DGParameter)
            End If
        Next
    End Sub

    Private Sub SetUsernameParam()
        For i As Integer = 0 To _Report.DocParamInfoCount - 1
            Dim Param As DocGenLib.DocParamInfo = _Report.GetDocParamInfo(i)
            If Param.ParamName.ToUpper = "@Username".ToUpper Then
                Dim DGParameter As New DocGenLib.DocGenWebReference.DGParameter()
                DGParameter.Param = Param.ParamName
                DGParameter.ParamValue = GetSelectedUsername()
                _DocParamArr.Add(DGParameter)
            End If
        Next
    End Sub

    Private Function GetSelectedUsername() As String
        ' Relies on LoadUsers having filled both lists in the same order when a site was selected.
        Return CType(_UserList.Item(cboUser.SelectedIndex), String)
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Only a chosen site is required; on failure the message shows in the status bar and the
        ' form stays open.
        If (ValidateEntry = True) Then
            ' Parameters are appended in this order: username, site, to-date, from-date.
            SetUsernameParam()
            SetSiteIDParam()
            SetToDateParam()
            SetFromDateParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function ValidateEntry() As Boolean
        If cboSite.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Site"
            Return False
        End If

        Return True
    End Function

End Class
