' Shows a modal dialog that gathers a site and a billing period code for a report, then adds
' matching parameters to the caller's list. ShowReportBySiteAndBillingPeriod stores the list and
' report template, fills both combo boxes and opens the dialog. When OK is pressed, ValidateEntry
' checks both selections and confirms that the chosen site's location has an approved billing
' period for the code. Only after that are the period and site parameters added and the dialog
' closed with an OK result.
Option Strict On
Imports OTIISSystemLib
Imports DocGenLib
Imports DocGenDBLib
Imports ElmeZo
Public Class frmReportBySiteAndBillingPeriod
    ''' <summary>
    ''' Period codes are stored as the year followed by a two-digit month, newest first.
    ''' </summary>
    Private _PeriodList As ArrayList
    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Holds the user's active sites in sorted order; positions match cboSite items, which GetSite
    ''' depends on.
    ''' </summary>
    Private _SiteList As ArrayList

    Friend Sub ShowReportBySiteAndBillingPeriod( _
    ByVal DocParamArr As ArrayList, _
    ByVal Report As DocGenLib.DocTemplate)

        ' The caller's ArrayList is kept by reference, so parameters added on OK end up in the
        ' caller's own list.
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " + _Report.DocumentTitle + " -"
        StatusBarPanel1.Text = ""
        LoadSiteList()
        LoadPeriodCode()
        ShowDialog()
    End Sub

    Private Sub LoadPeriodCode()
        Dim i As Integer

        Call LoadPeriodList()
        cboPeriod.Items.Clear()
        For i = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CType(_PeriodList(i), String))
        Next
        ' Index 1 selects the month before the open period, for example "Y02" when the open period
        ' starts in month 3 of year Y. The index always exists because 24 codes are loaded.
        cboPeriod.SelectedIndex = 1

    End Sub

    Private Sub LoadPeriodList()
        Dim i As Integer
        Dim PeriodCodeDate As DateTime
        _PeriodList = New ArrayList
        PeriodCodeDate = CurrentSite.GetOpenPeriod.StartDate

        ' Steps back one month from the open period's start, 24 times. The "00" format pads the
        ' month, so month 7 becomes "07".
        For i = 0 To 23
            _PeriodList.Add(CStr(PeriodCodeDate.Year) & Format(PeriodCodeDate.Month, "00"))
            PeriodCodeDate = PeriodCodeDate.AddMonths(-1)
        Next

    End Sub

    Private Sub LoadSiteList()

        Dim i As Integer
        Dim loopSite As Site
        Dim defaultSiteIndex As Integer

        Call LoadAvailbleSiteList()

        cboSite.Items.Clear()

        defaultSiteIndex = -1
        ' Remembers the current site's position to use as the default selection. Otherwise the
        ' first item is chosen, and with no active sites the combo is disabled.
        For i = 0 To _SiteList.Count - 1
            loopSite = CType(_SiteList(i), Site)
            cboSite.Items.Add(loopSite.SiteName)
            If CurrentSite.SiteID = loopSite.SiteID Then
                defaultSiteIndex = i
            End If
        Next

        If defaultSiteIndex > -1 Then
            cboSite.SelectedIndex = defaultSiteIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            cboSite.Enabled = False
        End If


    End Sub

    Private Sub LoadAvailbleSiteList()
        Dim i As Integer
        Dim loopSite As Site


        _SiteList = New ArrayList
        ' Keeps only the allocated sites that are active. Sort uses Site's own comparison.
        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            loopSite = CurrentUser.GetAllocatedSite(i)
            If loopSite.ActiveSite Then
                _SiteList.Add(loopSite)
            End If
        Next

        _SiteList.Sort()

    End Sub

    Private Sub SetPeriodCodeParam()
        Dim tmpDocParamInfo As DocParamInfo
        Dim Param As DocGenLib.DocGenWebReference.DGParameter
        Dim i As Integer
        ' Adds one DGParameter for each template parameter named "@PeriodCode" in any case,
        ' keeping the template's spelling. A template without that parameter gets nothing added.
        For i = 0 To _Report.DocParamInfoCount - 1
            tmpDocParamInfo = _Report.GetDocParamInfo(i)
            If tmpDocParamInfo.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                Param = New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = tmpDocParamInfo.ParamName
                Param.ParamValue = CStr(cboPeriod.SelectedItem)
                _DocParamArr.Add(Param)

            End If
        Next


    End Sub

    Private Sub SetSiteIDParam()
        Dim tmpDocParamInfo As DocParamInfo
        Dim Param As DocGenLib.DocGenWebReference.DGParameter
        Dim i As Integer
        For i = 0 To _Report.DocParamInfoCount - 1
            tmpDocParamInfo = _Report.GetDocParamInfo(i)
            If tmpDocParamInfo.ParamName.ToUpper = "@SiteID".ToUpper Then
                Param = New DocGenLib.DocGenWebReference.DGParameter()
                Param.Param = tmpDocParamInfo.ParamName
                ' The site ID comes from the entry at cboSite's selected index.
                Param.ParamValue = GetSite.SiteID
                _DocParamArr.Add(Param)

            End If
        Next
    End Sub

    Private Function GetSite() As Site
        ' From OK this is reached only after ValidateEntry has rejected a missing site selection,
        ' so the index is not -1.
        GetSite = CType(_SiteList(cboSite.SelectedIndex), Site)
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' If validation fails, the dialog stays open with a status bar message, and the caller's
        ' list is left unchanged.
        If ValidateEntry() Then
            Call SetPeriodCodeParam()
            Call SetSiteIDParam()
            DialogResult = DialogResult.OK
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        Dim prd As BillingPeriod
        If cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select valid period"
            cboPeriod.Focus()
            Return False
        End If

        If cboSite.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select site"
            cboSite.Focus()
            Return False
        End If

        If cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Period Code"
            Return False
        End If

        ' Finds the billing period for the selected code in the chosen site's location. A missing
        ' or unapproved period blocks the report.
        prd = GetSite.Location.GetBillingPeriod(CStr(cboPeriod.SelectedItem))
        If prd Is Nothing Then
            StatusBarPanel1.Text = "Please select valid Period Code"
            Return False

        End If
        If prd.Approved = False Then
            StatusBarPanel1.Text = "This Period is not approved yet"
            Return False

        End If

        Return True
    End Function
End Class
