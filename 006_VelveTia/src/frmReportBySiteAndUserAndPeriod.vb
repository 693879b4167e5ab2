' A modal dialog that collects a site, a user filter and a period code, then appends matching
' report parameters to a list owned by the caller. ShowReportBySiteAndUserAndPeriod keeps the list
' and the template, fills the site combo and the period combo, then blocks in ShowDialog.
' Selecting a site triggers SelectedIndexChanged, which rebuilds the user combo. On a valid OK,
' each Set...Param method scans the template's declared parameters and adds a DGParameter for each
' name match. The caller reads DialogResult to decide whether to use them. _SiteList and _UserList
' stay index-aligned with the cboSite and cboUser items.
Imports OTIISSystemLib.OTIISsystem
Imports OTIISSystemLib.Website

Public Class frmReportBySiteAndUserAndPeriod
    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Private _SiteList As ArrayList
    Private _UserList As ArrayList
    Private _PeriodList As ArrayList

    Private ReadOnly Property SelectedSiteID() As String
        Get
            ' An empty site list yields an empty ID. Otherwise the combo index is used directly on
            ' _SiteList, which works because LoadSiteList adds the combo items in _SiteList order.
            If _SiteList.Count <= 0 Then
                Return String.Empty
            Else
                Return CType(_SiteList(cboSite.SelectedIndex), OTIISSystemLib.Site).SiteID
            End If
        End Get
    End Property

    Friend Sub ShowReportBySiteAndUserAndPeriod(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " + _Report.DocumentTitle + " -"

        ' _UserList must exist before LoadSiteList runs. Setting cboSite.SelectedIndex there fires
        ' SelectedIndexChanged, and that calls LoadUsers, which clears and fills this list.
        _UserList = New ArrayList
        StatusBarPanel1.Text = ""
        LoadSiteList()

        LoadPeriodCode()
        Me.ShowDialog()

    End Sub

    Private Sub LoadPeriodCode()
        Dim Cnt As Integer
        LoadPeriodList()
        cboPeriod.Items.Clear()
        For Cnt = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CType(_PeriodList.Item(Cnt), String))
        Next
        ' Index 1 preselects the month before the open period. If the open period starts in month
        ' 3 of year Y, index 0 is "Y03" and index 1 is "Y02". The list always has 24 entries, so
        ' index 1 exists.
        cboPeriod.SelectedIndex = 1
    End Sub

    Private Sub LoadPeriodList()
        Dim Cnt As Integer
        Dim Date1 As Date
        _PeriodList = New ArrayList
        Date1 = Globals.CurrentSite.GetOpenPeriod.StartDate
        ' Builds 24 codes, newest first, each in yyyyMM form with a zero-padded month.
        ' AddMonths(-1) crosses year boundaries, so a January start is followed by December of the
        ' previous year.
        For Cnt = 0 To 23
            _PeriodList.Add(CType(Date1.Year, String) & Format(Date1.Month, "00"))
            Date1 = Date1.AddMonths(-1)
        Next
    End Sub

    Private Sub LoadSiteList()
        Dim IndexOfCtnSite, Cnt As Integer
        Dim Site As OTIISSystemLib.Site

        LoadAvailbleSiteList()
        cboSite.Items.Clear()
        IndexOfCtnSite = -1
        For Cnt = 0 To _SiteList.Count - 1
            Site = CType(_SiteList(Cnt), OTIISSystemLib.Site)


            cboSite.Items.Add(Site.SiteName)
            If Globals.CurrentSite.SiteID = Site.SiteID Then
                IndexOfCtnSite = Cnt
            End If
        Next
        ' The current site is preferred, then the first site. With no active allocated sites the
        ' combo is disabled and no users are loaded, and ValidateEntry then rejects OK.
        If (IndexOfCtnSite) > -1 Then
            cboSite.SelectedIndex = IndexOfCtnSite
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            cboSite.Enabled = False
        End If
    End Sub

    Private Sub LoadAvailbleSiteList()
        Dim Cnt As Integer
        Dim Site As OTIISSystemLib.Site
        _SiteList = New ArrayList
        For Cnt = 0 To Globals.CurrentUser.AllocatedSiteCount - 1
            Site = Globals.CurrentUser.GetAllocatedSite(Cnt)
            If Site.ActiveSite Then
                _SiteList.Add(Site)
            End If
        Next
        ' The list is sorted before the combo is filled, so the display order follows the sorted
        ' list and the indexes stay aligned.
        _SiteList.Sort()
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        If cboSite.SelectedIndex > -1 Then
            LoadUsers()
        End If
    End Sub

    Private Sub LoadUsers()
        Dim User As OTIISSystemLib.User
        _UserList.Clear()
        cboUser.Items.Clear()
        cboUser.Items.Add("- All Users - ")
        cboUser.Items.Add("- Only myself -")

        ' These two entries mirror the two fixed combo items. An empty string stands for all users
        ' and the current username for only myself.
        _UserList.Add(String.Empty)
        _UserList.Add(Globals.CurrentUser.Username)
        For Each User In CType(_SiteList(cboSite.SelectedIndex), OTIISSystemLib.Site).GetAllAllocatedUsers
            ' The current user is excluded because the user is already entry 1. Users without the
            ' task timer, those in the Inquiry group and admins are also left out.
            If (Globals.CurrentUser.Username <> User.Username) And _
            User.CanUseTaskTimer And _
          (User.SecuiryGroup.GroupID <> OTIISSystemLib.SecurityGroupId.Inquiry) And _
              Not User.IsAdmin Then
                _UserList.Add(User.Username)
                cboUser.Items.Add(User.Username)
            End If
        Next
        cboUser.SelectedIndex = 0
    End Sub

    Private Sub SetSiteIDParam()
        Dim I As Integer
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim DGParameter As DocGenLib.DocGenWebReference.DGParameter
        ' One parameter is added for each declared name that matches case-insensitively, and it
        ' keeps the template's own spelling. If the template declares no such name, nothing is
        ' added.
        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = "@SiteID".ToUpper Then
                DGParameter = New DocGenLib.DocGenWebReference.DGParameter
                DGParameter.Param = DocParamInfo.ParamName
                DGParameter.ParamValue = SelectedSiteID
                _DocParamArr.Add(DGParameter)
            End If
        Next
    End Sub

    Private Sub SetUsernameParam()
        Dim I As Integer
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim DGParameter As DocGenLib.DocGenWebReference.DGParameter
        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = "@Username".ToUpper Then
                DGParameter = New DocGenLib.DocGenWebReference.DGParameter
                DGParameter.Param = DocParamInfo.ParamName
                DGParameter.ParamValue = GetSelectedUsername()
                _DocParamArr.Add(DGParameter)
            End If
        Next

    End Sub

    Private Function GetSelectedUsername() As String
        ' Relies on _UserList being parallel to cboUser, so index 0 returns an empty string.
        Return CType(_UserList(cboUser.SelectedIndex), String)
    End Function

    Private Sub SetPeriodCodeParam()
        Dim I As Integer
        Dim DocParamInfo As DocGenLib.DocParamInfo
        Dim DGParameter As DocGenLib.DocGenWebReference.DGParameter
        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                DGParameter = New DocGenLib.DocGenWebReference.DGParameter
                DGParameter.Param = DocParamInfo.ParamName
                ' The period value is the displayed yyyyMM string itself.
                DGParameter.ParamValue = CType(cboPeriod.SelectedItem, String)
                _DocParamArr.Add(DGParameter)
            End If
        Next

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            ' The parameters are appended in the order username, site, period. The form then
            ' closes, so each successful OK appends once.
            SetUsernameParam()
            SetSiteIDParam()
            SetPeriodCodeParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel leaves the caller's parameter list untouched.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The user combo is not checked, because LoadUsers always selects index 0 whenever a site
        ' is selected.
        If cboSite.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Site"
            Return False
        End If
        If cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Period Code"
            Return False
        End If
        Return True
    End Function


End Class
