Option Strict On
Option Explicit On
Imports System.Windows.Forms
Imports OTIISSystemLib
Public Class frmReportByPeriodCode

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _PeriodList As ArrayList
    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList

    Friend Sub ShowReportByPeriod(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr

        _Report = Report
        Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        txtReport.Text = _Report.DocumentTitle
        ' The period list must be built before LoadPeriod copies it into the combo box.
        LoadPeriodList()
        StatusBarPanel1.Text = ""
        LoadPeriod()
        ShowDialog()
    End Sub

    Private Sub LoadPeriodList()
        '** No sql View Need, the periods are counted back from the Current Open Period
        '** Due to poor Design our minimum selectable period is the Current Open Period
        '** about 24 have to be listed to select from in order to gather at least greater or equal one year funds allocation usage
        Dim i As Integer
        Dim ThisPeriod As Date

        _PeriodList = New ArrayList

        ThisPeriod = CurrentSite.GetOpenPeriod.StartDate

        ' Builds 24 codes, newest first, so index 0 is always the current open period.
        For i = 0 To 23
            ' Codes are the four-digit year followed by a two-digit month, so month 3 of that year
            ' ends in "03".
            _PeriodList.Add(CStr(ThisPeriod.Year) & Format(ThisPeriod.Month, "00"))
            ThisPeriod = ThisPeriod.AddMonths(-1)
        Next
    End Sub

    Private Sub LoadPeriod()
        Dim i As Integer

        For i = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CStr(_PeriodList(i)))
        Next

        ' Preselects the month before the open period; the list always has 24 entries, so index 1
        ' exists.
        cboPeriod.SelectedIndex = 1
    End Sub

    Private Sub SetUpPeriodCodeParam()
        Dim i As Integer
        Dim ThisParam As DocGenLib.DocParamInfo
        Dim ParamValue As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            ThisParam = _Report.GetDocParamInfo(i)
            ' Matched without regard to case; a report with no such parameter gets nothing added.
            If ThisParam.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                ParamValue = New DocGenLib.DocGenWebReference.DGParameter
                ParamValue.Param = ThisParam.ParamName
                ParamValue.ParamValue = CStr(cboPeriod.SelectedItem)
                ' Appended to the caller's list, and only after OK passes validation.
                _DocParamArr.Add(ParamValue)
            End If
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = True Then
            SetUpPeriodCodeParam()
            DialogResult = DialogResult.OK
            Close()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        If cboPeriod.SelectedIndex > -1 Then
            Return True
        Else
            StatusBarPanel1.Text = "Please select a period"
            cboPeriod.Focus()
            Return False
        End If
    End Function

End Class
