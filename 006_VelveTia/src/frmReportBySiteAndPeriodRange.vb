' Collects a site and a From/To period range for a report in a modal dialog. When the user presses
' OK, it adds matching report parameters to the caller's parameter list.
' ShowReportBySiteAndPeriodRange stores the list and the report, fills the period and site combos,
' then shows the form. Both period combos are filled from one shared list of period codes, with
' the From combo offset by one entry. btnOK_Click checks the selections first and only then adds
' site and period parameters for each parameter name the report declares; Cancel adds nothing.
Imports ElmeZo.OTIISException
Imports DocGenLib
Imports OTIISSystemLib

Partial Public Class frmReportBySiteAndPeriodRange
    Inherits System.Windows.Forms.Form

#Region "Private Members Variable"
    ''' <summary>
    ''' Period codes are the year followed by a two-digit month, newest first, and index 0 is the
    ''' month after the open period's start.
    ''' </summary>
    Private _PeriodList As ArrayList
    Private _Report As DocTemplate
    ''' <summary>
    ''' Holds the caller's parameter list, and the parameter setup methods add to this same list, so
    ''' the caller sees the added parameters after the dialog closes.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Holds the active allocated sites in sorted order, and cboSite items are added in the same
    ''' order, so a combo index is also an index into this list.
    ''' </summary>
    Private _SiteList As ArrayList
#End Region

#Region "Friend Member Functions"
    ''' <summary>
    ''' Show Report By Site And Period Range Dialogue Box
    ''' </summary>
    ''' <param name="DocParamArr"></param>
    ''' <param name="Report"></param>
    ''' <remarks></remarks>
    Friend Sub ShowReportBySiteAndPeriodRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        LoadPeriodList()
        LoadSiteList()
        StatusBarPanel1.Text = ""
        ' LoadToPeriod must run before LoadFromPeriod, because LoadFromPeriod reads
        ' cboPeriodTo.SelectedIndex to pick its default.
        LoadToPeriod()
        LoadFromPeriod()
        ' Blocks until the dialog closes, and DialogResult is OK only when the checks passed and
        ' the parameters were added.
        Me.ShowDialog()
    End Sub
#End Region

#Region "Private Member Function"

    ''' <summary>
    ''' Load Period List
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadPeriodList()
        Dim LoadPeriodDate As DateTime
        Dim Count As Integer
        _PeriodList = New ArrayList
        ' Starts one month ahead of the open period and steps back one month each pass, so 0 To 48
        ' gives 49 entries: the month after the open period, the open period itself and 47 earlier
        ' months.
        LoadPeriodDate = Globals.CurrentSite.GetOpenPeriod.StartDate.AddMonths(1)
        For Count = 0 To 48
            _PeriodList.Add(LoadPeriodDate.Year & Format(LoadPeriodDate.Month, "00"))
            LoadPeriodDate = LoadPeriodDate.AddMonths(-1)
        Next
    End Sub

    ''' <summary>
    ''' Load From Period
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadFromPeriod()
        Dim Count As Integer
        ' Skips entry 0, so From combo index k shows _PeriodList(k + 1) and the From combo holds
        ' 48 items.
        For Count = 1 To _PeriodList.Count - 1
            cboPeriodFrom.Items.Add(CStr(_PeriodList(Count)))
        Next
        If cboPeriodFrom.Items.Count > 1 Then
            ' With To at index 1, the open period, From gets index 2, which is _PeriodList(3), two
            ' months before the open period, so the default range spans three months.
            cboPeriodFrom.SelectedIndex = cboPeriodTo.SelectedIndex + 1
        ElseIf cboPeriodFrom.Items.Count > 0 Then
            cboPeriodFrom.SelectedIndex = 0
        Else
            cboPeriodFrom.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Load To Period
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadToPeriod()
        Dim Count As Integer
        For Count = 0 To _PeriodList.Count - 1
            cboPeriodTo.Items.Add(CStr(_PeriodList(Count)))
        Next
        ' Index 1 is the open period's month, since entry 0 is the month after it.
        cboPeriodTo.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Load Site List
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadSiteList()
        Dim Count As Integer
        Dim aSite As Site
        Dim CurrentSiteIndex As Integer
        LoadAvailbleSiteList()
        cboSite.Items.Clear()
        CurrentSiteIndex = -1
        For Count = 0 To _SiteList.Count - 1
            aSite = CType(_SiteList(Count), Site)
            cboSite.Items.Add(aSite.SiteName)
            ' Remembers the current site's position so it can be preselected; if the current site
            ' is not in the active allocated list, the first site is chosen instead.
            If Globals.CurrentSite.SiteID = aSite.SiteID Then
                CurrentSiteIndex = Count
            End If
        Next
        If CurrentSiteIndex > -1 Then
            cboSite.SelectedIndex = CurrentSiteIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        Else
            ' With no sites the combo stays at index -1, which ValidateEntry rejects, so GetSite
            ' is never reached with an empty list.
            cboSite.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Load Available Site List
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadAvailbleSiteList()
        Dim Count As Integer
        Dim aSite As Site
        _SiteList = New ArrayList
        For Count = 0 To Globals.CurrentUser.AllocatedSiteCount - 1
            aSite = Globals.CurrentUser.GetAllocatedSite(Count)
            If aSite.ActiveSite = True Then
                _SiteList.Add(aSite)
            End If
        Next
        ' Sorted with Site's own comparison before cboSite is filled, so the combo and this list
        ' keep the same order.
        _SiteList.Sort()
    End Sub

    ''' <summary>
    ''' SetUp Period From Param
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetUpPeriodFromParam()
        Dim Count As Integer
        Dim aDocParamInfo As DocParamInfo
        Dim aParam As DocGenLib.DocGenWebReference.DGParameter
        For Count = 0 To _Report.DocParamInfoCount - 1
            aDocParamInfo = _Report.GetDocParamInfo(Count)
            ' Names are compared case-insensitively, one parameter is added for each matching
            ' entry, and none is added if the report declares no such name.
            If aDocParamInfo.ParamName.ToUpper = "@fromPeriod".ToUpper Then
                aParam = New DocGenLib.DocGenWebReference.DGParameter
                aParam.Param = aDocParamInfo.ParamName
                aParam.ParamValue = CStr(cboPeriodFrom.SelectedItem)
                _DocParamArr.Add(aParam)
            End If

        Next
    End Sub

    ''' <summary>
    ''' SetUp Period To Param
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetUpPeriodToParam()
        Dim Count As Integer
        Dim aDocParamInfo As DocParamInfo
        Dim aParam As DocGenLib.DocGenWebReference.DGParameter
        For Count = 0 To _Report.DocParamInfoCount - 1
            aDocParamInfo = _Report.GetDocParamInfo(Count)
            If aDocParamInfo.ParamName.ToUpper = "@toPeriod".ToUpper Then
                aParam = New DocGenLib.DocGenWebReference.DGParameter
                aParam.Param = aDocParamInfo.ParamName
                aParam.ParamValue = CStr(cboPeriodTo.SelectedItem)
                _DocParamArr.Add(aParam)
            End If
        Next
    End Sub

    ''' <summary>
    ''' SetUp Period Code Param
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetUpPeriodCodeParam()
        Dim Count As Integer
        Dim aDocParamInfo As DocParamInfo
        Dim aParam As DocGenLib.DocGenWebReference.DGParameter
        For Count = 0 To _Report.DocParamInfoCount - 1
            aDocParamInfo = _Report.GetDocParamInfo(Count)
            If aDocParamInfo.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                aParam = New DocGenLib.DocGenWebReference.DGParameter
                aParam.Param = aDocParamInfo.ParamName
                ' The period code takes the To period's value, the same value that is sent as
                ' @toPeriod.
                aParam.ParamValue = CStr(cboPeriodTo.SelectedItem)
                _DocParamArr.Add(aParam)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Set SiteID Parameter
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSiteIDParam()
        Dim Count As Integer
        Dim aDocParamInfo As DocParamInfo
        Dim aParam As DocGenLib.DocGenWebReference.DGParameter
        For Count = 0 To _Report.DocParamInfoCount - 1
            aDocParamInfo = _Report.GetDocParamInfo(Count)
            If aDocParamInfo.ParamName.ToUpper = "@SiteID".ToUpper Then
                aParam = New DocGenLib.DocGenWebReference.DGParameter
                aParam.Param = aDocParamInfo.ParamName
                aParam.ParamValue = GetSite().SiteID
                _DocParamArr.Add(aParam)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Get Site
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSite() As Site
        ' Relies on cboSite and _SiteList sharing the same order; an index of -1 would fail here,
        ' and ValidateEntry prevents that before this is called.
        Return CType(_SiteList(cboSite.SelectedIndex), Site)
    End Function

#End Region

#Region "Control Events"
    ''' <summary>
    ''' Btn Cancel Click Event Handler
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without adding anything to _DocParamArr.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Btn Ok Click Event Handler
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = True Then
            ' Runs only after ValidateEntry passes, so every combo has a selection, and each call
            ' adds to _DocParamArr.
            SetSiteIDParam()
            SetUpPeriodFromParam()
            SetUpPeriodToParam()
            SetUpPeriodCodeParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Validate Entry
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ValidateEntry() As Boolean
        ' Checks that the site box and each period box have a selection, and the period order.
        If cboSite.SelectedIndex <= -1 Then
            ' Only the message is shown here, because the site combo is either disabled or empty
            ' when this fails.
            StatusBarPanel1.Text = "Please select a site"
            Return False
        End If
        If cboPeriodTo.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select a period"
            cboPeriodTo.Focus()
            Return False
        End If
        If cboPeriodFrom.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select a period"
            cboPeriodFrom.Focus()
            Return False
        End If
        ' From index k is _PeriodList(k + 1), so the From period is later when k + 1 < To index.
        If cboPeriodFrom.SelectedIndex + 1 < cboPeriodTo.SelectedIndex Then
            ' For example, To at index 1 with From at index 0 gives 1 < 1, which is false, so a
            ' one-month range passes; From at index 0 with To at index 2 gives 1 < 2 and is
            ' rejected.
            StatusBarPanel1.Text = "From Period must not be later than To Period"
            cboPeriodFrom.Focus()
            Return False
        End If
        Return True
    End Function
#End Region

End Class
