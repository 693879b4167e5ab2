' Collects a site and an end date from the user for a report template, then turns them into report
' parameters. The caller passes in a parameter list and template, and LoadAvailbleSiteList and
' LoadSiteList fill a combo box in the same order as the private site list. When OK passes
' validation, the Set…Param methods append site, date and username parameters to the caller's
' list. The form then closes with DialogResult.OK so the caller can read the added entries.
Imports OTIISSystemLib

Partial Public Class frmReportBySiteAndDate
    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Private _SiteList As ArrayList


    ''' <summary>
    ''' Only the date part of the picker is used, so any time of day is dropped.
    ''' </summary>
    Private ReadOnly Property DateTo() As Date
        Get
            Return dtpDate.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' The form keeps a reference to the caller's ArrayList, so parameters added on OK show up in
    ''' the caller's list after this modal call returns.
    ''' </summary>
    Friend Sub ShowReportBySiteAndDate(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        Me.StatusBarPanel1.Text = ""
        Me.dtpDate.Value = Today().Date

        LoadSiteList()

        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Combo item positions must match _SiteList positions, because GetSiteID reads the site by the
    ''' combo's SelectedIndex.
    ''' </summary>
    Private Sub LoadSiteList()

        LoadAvailbleSiteList()

        Me.cboSite.Items.Clear()

        Dim index As Integer
        Dim ste As Site
        Dim indCrnt As Integer = -1

        For index = 0 To _SiteList.Count - 1
            ste = CType(_SiteList.Item(index), Site)
            Me.cboSite.Items.Add(ste.SiteName)

            If CurrentSite.SiteID = ste.SiteID Then indCrnt = index
        Next

        ' The user's current site is selected if it is listed, otherwise the first site. With no
        ' sites the combo is disabled, and ValidateEntry then blocks OK.
        If indCrnt > -1 Then
            Me.cboSite.SelectedIndex = indCrnt
        ElseIf Me.cboSite.Items.Count > 0 Then
            Me.cboSite.SelectedIndex = 0
        Else
            Me.cboSite.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only active allocated sites are kept. They are sorted before the combo is filled, so both
    ''' lists share the same order.
    ''' </summary>
    Private Sub LoadAvailbleSiteList()
        _SiteList = New ArrayList

        Dim index As Integer
        Dim ste As Site

        For index = 0 To CurrentUser.AllocatedSiteCount - 1
            ste = CurrentUser.GetAllocatedSite(index)
            If ste.ActiveSite Then _SiteList.Add(ste)
        Next
        _SiteList.Sort()
    End Sub

    Private Sub SetSiteIDParam()
        Dim index As Integer
        Dim p As DocGenLib.DocParamInfo
        Dim np As DocGenLib.DocGenWebReference.DGParameter

        ' Template parameter names are compared case-insensitively, and one entry is appended for
        ' each match.
        For index = 0 To _Report.DocParamInfoCount - 1
            p = _Report.GetDocParamInfo(index)

            If p.ParamName.ToUpper = "@SiteID".ToUpper Then
                np = New DocGenLib.DocGenWebReference.DGParameter
                np.Param = p.ParamName
                np.ParamValue = GetSiteID()
                _DocParamArr.Add(np)
            End If
        Next
    End Sub

    Private Function GetSiteID() As String
        Return CType(_SiteList.Item(Me.cboSite.SelectedIndex), Site).SiteID
    End Function

    Private Sub SetToDateParam()
        Dim index As Integer
        Dim p As DocGenLib.DocParamInfo
        Dim np As DocGenLib.DocGenWebReference.DGParameter

        For index = 0 To _Report.DocParamInfoCount - 1
            p = _Report.GetDocParamInfo(index)

            If p.ParamName.ToUpper = "@toDate".ToUpper Or p.ParamName.ToUpper = "@toDate".ToUpper Then
                np = New DocGenLib.DocGenWebReference.DGParameter
                np.Param = p.ParamName
                ' The date is sent as year/month/day with zero padding, so month 3 and day 5
                ' become "03" and "05", and the year is padded to four digits.
                np.ParamValue = Format(DateTo.Year, "0000") & "/" & Format(DateTo.Month, "00") & "/" & Format(DateTo.Day, "00")
                _DocParamArr.Add(np)
            End If
        Next
    End Sub

    Private Sub SetUsernameParam()
        Dim index As Integer
        Dim p As DocGenLib.DocParamInfo
        Dim np As DocGenLib.DocGenWebReference.DGParameter

        For index = 0 To _Report.DocParamInfoCount - 1
            p = _Report.GetDocParamInfo(index)

            If p.ParamName.ToUpper = "@Username".ToUpper Then
                np = New DocGenLib.DocGenWebReference.DGParameter
                np.Param = p.ParamName
                np.ParamValue = CurrentUser.Username
                _DocParamArr.Add(np)
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Parameters are appended only after validation succeeds, in site, date, username order.
        If ValidateEntry() Then
            SetSiteIDParam()
            SetToDateParam()
            SetUsernameParam()

            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function ValidateEntry() As Boolean
        If Me.cboSite.SelectedIndex <= -1 Then
            Me.StatusBarPanel1.Text = "Please select Site"
            Return False
        End If
        Return True
    End Function
End Class
