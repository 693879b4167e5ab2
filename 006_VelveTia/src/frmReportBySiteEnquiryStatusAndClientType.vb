' Shows a modal dialog where the user picks a site, a date range, a client type and an enquiry
' status, then turns each choice into a named parameter for a report template. The caller passes
' in a parameter list and a template. The entry routine fills the combo boxes and date pickers,
' adds a status bar panel for messages and shows the form. On OK the entries are checked, and each
' setter walks the template's declared parameters, appending a DGParameter to the caller's list
' only for names it recognises. The caller reads that list after the dialog returns, using
' DialogResult to tell OK from Cancel.
Imports OTIISSystemLib
Imports ElmeZo
Imports DocGenLib
Imports OTIISDBLib
Imports DocGenDBLib
Imports ValbeRel.CustomControl

Public Class frmReportBySiteEnquiryStatusAndClientType

    Private _PeriodList As ArrayList
    Private _Report As DocTemplate            'The report to be printed
    ''' <summary>
    ''' Holds the caller's own list, so parameters the setters append are visible to the caller once
    ''' the dialog closes.
    ''' </summary>
    Private _DocParamArr As ArrayList

    ''' <summary>
    ''' Active allocated sites in sorted order; its indices line up one to one with cboSite's items,
    ''' which GetSite depends on.
    ''' </summary>
    Private _SiteList As ArrayList
    Private _ClientTypeList As ArrayList
    Private _EnquiryStatusList As ArrayList

    ''' <summary>
    ''' Takes only the date part of the picker, so the formatted report parameters carry no time of
    ''' day.
    ''' </summary>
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

    ''' <summary>
    ''' Every list and default is loaded before ShowDialog, which blocks until OK or Cancel closes
    ''' the form.
    ''' </summary>
    Friend Sub ShowReportBySiteAndClientTypeAndEnquiryStatus(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report

        Me.Text = "O.T.I.I.S - " + _Report.DocumentTitle + " -"

        LoadSiteList()
        LoadDateRange()
        LoadClientTypeList()
        LoadEnquiryStatusTypeList()

        LoadColorPanel()
        StatusBarPanel1.Text = ""

        Me.ShowDialog()
    End Sub


    Private Sub LoadClientTypeList()
        cboClientType.Items.Clear()
        cboClientType.Items.Add("- All Type -")

        ' Client types are added in list order after one "all" entry, so a combo index minus one
        ' gives the list index that SelectedClientTypeID reads.
        For Each clienttype As ClientType In theSystem.ClientTypes
            cboClientType.Items.Add(clienttype.Description)
        Next

        cboClientType.SelectedIndex = 0
    End Sub

    Private Sub LoadDateRange()
        Dim objPeriod As AccountPeriod

        ' With no open period the range is the whole current month; for example a 14th gives the
        ' 1st to the 1st of next month minus one day, the month's last day. With an open period it
        ' runs from the period's transaction start to today.
        objPeriod = CurrentSite.GetOpenPeriod()

        If objPeriod Is Nothing Then
            dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
            ' DateFrom reads back the value assigned on the line above.
            dtpTo.Value = DateFrom.AddMonths(1).AddDays(-1)
        Else
            dtpFrom.Value = objPeriod.TransStartDate
            dtpTo.Value = Today.Date
        End If

    End Sub

    Private Sub LoadSiteList()
        Dim index As Integer

        LoadAvailbleSiteList()

        cboSite.Items.Clear()
        Dim sic As Site
        Dim selIndex As Integer = -1
        For index = 0 To _SiteList.Count - 1
            sic = CType(_SiteList.Item(index), Site)
            cboSite.Items.Add(sic.SiteName)

            ' The user's current site is preselected if it is among the active allocated sites,
            ' otherwise the first. With no sites the combo is disabled, and ValidateEntry then
            ' refuses OK.
            If CurrentSite.SiteID = sic.SiteID Then
                selIndex = index
            End If
        Next

        If selIndex > -1 Then
            cboSite.SelectedIndex = selIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            cboSite.Enabled = False
        End If
    End Sub

    Private Sub LoadAvailbleSiteList()
        Dim index As Integer
        Dim site As Site

        _SiteList = New ArrayList
        For index = 0 To CurrentUser.AllocatedSiteCount - 1

            site = CurrentUser.GetAllocatedSite(index)

            'USER can only run for active sites
            If site.ActiveSite = True Then
                _SiteList.Add(site)
            End If
        Next
        ' Sorting happens before the combo is filled, so combo indices still match _SiteList.
        _SiteList.Sort()
    End Sub

    Private Sub LoadEnquiryStatusTypeList()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("- All Status -")

        For Each enquirystatustype As EnquiryStatus In theSystem.EnquiryStatusList
            cboStatus.Items.Add(enquirystatustype.Description)
        Next

        cboStatus.SelectedIndex = 0
    End Sub

    Private Sub SetSiteIDParam()
        Dim index As Integer
        Dim dpi As DocParamInfo
        For index = 0 To _Report.DocParamInfoCount - 1

            dpi = _Report.GetDocParamInfo(index)

            ' Names are compared case-insensitively, and the template's own spelling is kept in
            ' Param. A template that does not declare this name gets no entry.
            If dpi.ParamName.ToUpper = "@SiteID".ToUpper Then
                Dim dgp As New DocGenWebReference.DGParameter
                dgp.Param = dpi.ParamName
                dgp.ParamValue = GetSite().SiteID
                _DocParamArr.Add(dgp)
            End If
        Next
    End Sub

    Private Function GetSite() As Site
        ' Expects a selected index of zero or more, which ValidateEntry checks before any setter
        ' runs.
        Return CType(_SiteList.Item(cboSite.SelectedIndex), Site)
    End Function

    Private Sub SetClientTypeParam()
        Dim index As Integer
        Dim dpi As DocParamInfo
        For index = 0 To _Report.DocParamInfoCount - 1

            dpi = _Report.GetDocParamInfo(index)

            If dpi.ParamName.ToUpper = "@ClientType".ToUpper Then
                Dim dgp As New DocGenWebReference.DGParameter
                dgp.Param = dpi.ParamName
                dgp.ParamValue = SelectedClientTypeID
                _DocParamArr.Add(dgp)
            End If
        Next
    End Sub


    Private ReadOnly Property SelectedClientTypeID() As Integer
        Get
            ' Index 0 is the "all" entry and yields 0. Index 3, for example, returns the ID of the
            ' third client type.
            If cboClientType.SelectedIndex > 0 Then
                Return CType(theSystem.ClientTypes.Item(cboClientType.SelectedIndex - 1), ClientType).ID
            Else
                Return 0
            End If
        End Get

    End Property

    Private Sub SetFromDateParam()
        Dim index As Integer
        Dim dpi As DocParamInfo
        For index = 0 To _Report.DocParamInfoCount - 1

            dpi = _Report.GetDocParamInfo(index)

            If dpi.ParamName.ToUpper = "@fromDate".ToUpper Or dpi.ParamName.ToUpper = "@fromDate".ToUpper Then
                Dim dgp As New DocGenWebReference.DGParameter
                dgp.Param = dpi.ParamName
                ' Sent as zero-padded year/month/day text; month 3, day 5 become "03" and "05".
                dgp.ParamValue = Format(DateFrom.Year, "0000") + "/" + Format(DateFrom.Month, "00") + "/" + Format(DateFrom.Day, "00")
                _DocParamArr.Add(dgp)
            End If
        Next
    End Sub

    Private Sub SetToDateParam()
        Dim index As Integer
        Dim dpi As DocParamInfo
        For index = 0 To _Report.DocParamInfoCount - 1

            dpi = _Report.GetDocParamInfo(index)

            If dpi.ParamName.ToUpper = "@toDate".ToUpper Or dpi.ParamName.ToUpper = "@toDate".ToUpper Then
                Dim dgp As New DocGenWebReference.DGParameter
                dgp.Param = dpi.ParamName
                ' Uses the same padded text format as the start date.
                dgp.ParamValue = Format(DateTo.Year, "0000") + "/" + Format(DateTo.Month, "00") + "/" + Format(DateTo.Day, "00")
                _DocParamArr.Add(dgp)
            End If
        Next
    End Sub

    Private Sub SetEnquiryStatusTypeParam()
        Dim index As Integer
        Dim dpi As DocParamInfo
        For index = 0 To _Report.DocParamInfoCount - 1

            dpi = _Report.GetDocParamInfo(index)

            If dpi.ParamName.ToUpper = "@EnquiryStatus".ToUpper Then
                Dim dgp As New DocGenWebReference.DGParameter
                dgp.Param = dpi.ParamName
                dgp.ParamValue = SelectEnquiryStatusTypeID
                _DocParamArr.Add(dgp)
            End If
        Next
    End Sub

    Private ReadOnly Property SelectEnquiryStatusTypeID() As Integer
        Get
            If cboStatus.SelectedIndex > 0 Then
                ' Returns the status's EnquiryStatus member; 0 stands for the "all" entry.
                Return CType(theSystem.EnquiryStatusList.Item(cboStatus.SelectedIndex - 1), EnquiryStatus).EnquiryStatus
            Else
                Return 0
            End If
        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Parameters are added only after validation passes. A failed check leaves the list untouched
    ''' and the form open, with the reason shown in the status bar.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then

            SetSiteIDParam()
            SetFromDateParam()
            SetToDateParam()
            SetClientTypeParam()
            SetEnquiryStatusTypeParam()

            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub
    Friend WithEvents sbpDaterange As ValbeRel.CustomControl.ColorPanel

    ''' <summary>
    ''' Replaces all status bar panels with one custom panel that fills the bar; ValidateEntry
    ''' writes its messages there in red.
    ''' </summary>
    Private Sub LoadColorPanel()

        StatusBar1.Panels.Clear()

        sbpDaterange = New ValbeRel.CustomControl.ColorPanel(StatusBar1)
        StatusBar1.Panels.Add(sbpDaterange)
        With sbpDaterange
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub

    Private Function ValidateEntry() As Boolean
        If cboSite.SelectedIndex < 0 Then
            sbpDaterange.Text = "No active site is available"
            Return False
        End If

        ' Equal values pass, so a range of one day is accepted.
        If dtpFrom.Value > dtpTo.Value Then
            sbpDaterange.Text = "From Date should not be greater than To Date"
            Return False
        End If

        Return True
    End Function


End Class
