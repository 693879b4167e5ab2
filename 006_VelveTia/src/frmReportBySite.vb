' Shows a modal dialog where the user picks one of their allocated active sites and then adds
' report parameters for that site to a list the caller passes in. One of the two entry methods
' sets the mode, stores the list and template, fills the site combo and opens the dialog. On OK,
' each template parameter named @SiteID gets the chosen site's ID. In open-period mode, each
' parameter named @PeriodCode also gets that site's open period code. The caller's list is changed
' only on OK, so a cancelled dialog leaves it as it was.
Option Explicit On
Imports System.Windows.Forms
Imports OTIISSystemLib
Public Class frmReportBySite

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Private _SiteList As ArrayList

    ''' <summary>
    ''' Read only on OK, to decide whether a period code parameter is added along with the site ID.
    ''' </summary>
    Private Enum Mode As Integer
        NoPeriod = 0
        OpenPeriod = 1
    End Enum

    Private CurrentMode As Mode

    Friend Sub ShowReportBySite(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        CurrentMode = Mode.NoPeriod
        _DocParamArr = DocParamArr
        _Report = Report
        Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"

        StatusBarPanel1.Text = ""
        LoadSiteList()
        ShowDialog()
    End Sub

    Friend Sub ShowReportBySiteAndOpenPeriod(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        CurrentMode = Mode.OpenPeriod
        _DocParamArr = DocParamArr
        _Report = Report
        Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"

        StatusBarPanel1.Text = ""
        LoadSiteList()
        ShowDialog()

    End Sub

    ''' <summary>
    ''' Combo items are added in _SiteList order, so cboSite.SelectedIndex is also an index into
    ''' _SiteList, which GetSite and GetOpenPeriodCode rely on. The default is the current site when
    ''' it is among the listed sites, otherwise the first item. With no sites the combo is disabled
    ''' and stays unselected.
    ''' </summary>
    Private Sub LoadSiteList()
        Dim i As Integer
        Dim ThisSite As Site
        Dim DefaultIndex As Integer

        LoadAvailbleSiteList()
        cboSite.Items.Clear()
        DefaultIndex = -1

        For i = 0 To _SiteList.Count - 1
            ThisSite = CType(_SiteList(i), Site)
            cboSite.Items.Add(ThisSite.SiteName)
            If CurrentSite.SiteID = ThisSite.SiteID Then
                DefaultIndex = i
            End If
        Next

        If DefaultIndex > -1 Then
            cboSite.SelectedIndex = DefaultIndex
        Else
            If cboSite.Items.Count > 0 Then
                cboSite.SelectedIndex = 0
            Else
                cboSite.Enabled = False
            End If

        End If

    End Sub

    Private Sub LoadAvailbleSiteList()

        Dim i As Integer
        Dim ThisSite As Site

        _SiteList = New ArrayList

        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            ThisSite = CurrentUser.GetAllocatedSite(i)
            If ThisSite.ActiveSite = True Then
                _SiteList.Add(ThisSite)
            End If
        Next
        ' The sort happens before the combo is filled, so the displayed order and the list indexes
        ' stay aligned.
        _SiteList.Sort()
    End Sub

    Private Sub SetSiteIDParam()
        Dim i As Integer
        Dim ThisParam As DocGenLib.DocParamInfo
        Dim ParamValue As DocGenLib.DocGenWebReference.DGParameter

        'Setting the SiteID

        For i = 0 To _Report.DocParamInfoCount - 1
            ThisParam = _Report.GetDocParamInfo(i)
            ' Names are compared without regard to case, so "@siteid" also matches. Each matching
            ' template parameter adds one entry.
            If ThisParam.ParamName.ToUpper = "@SiteID".ToUpper Then
                ParamValue = New DocGenLib.DocGenWebReference.DGParameter
                ParamValue.Param = ThisParam.ParamName
                ParamValue.ParamValue = GetSite.SiteID
                _DocParamArr.Add(ParamValue)
            End If
        Next

    End Sub

    Private Function GetSite() As Site
        Dim ThisSite As Site
        ThisSite = CType(_SiteList(cboSite.SelectedIndex), Site)
        Return ThisSite
    End Function

    Private Sub SetPeriodCodeParam()
        Dim i As Integer
        Dim ThisParam As DocGenLib.DocParamInfo
        Dim ParamValue As DocGenLib.DocGenWebReference.DGParameter

        'Setting the PeriodCode

        For i = 0 To _Report.DocParamInfoCount - 1
            ThisParam = _Report.GetDocParamInfo(i)
            If ThisParam.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                ParamValue = New DocGenLib.DocGenWebReference.DGParameter
                ParamValue.Param = ThisParam.ParamName
                ParamValue.ParamValue = GetOpenPeriodCode()
                _DocParamArr.Add(ParamValue)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Takes the open period of the selected site, which is not necessarily the current site.
    ''' </summary>
    Private Function GetOpenPeriodCode() As String
        Dim ThisSite As Site
        ThisSite = CType(_SiteList(cboSite.SelectedIndex), Site)
        Return ThisSite.GetOpenPeriod.PeriodCode
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' With nothing selected (for example, no sites), the click is ignored and the dialog stays
        ' open.
        If cboSite.SelectedIndex > -1 Then
            SetSiteIDParam()
            If CurrentMode = Mode.OpenPeriod Then
                SetPeriodCodeParam()
            End If
            DialogResult = DialogResult.OK
            Close()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

End Class
