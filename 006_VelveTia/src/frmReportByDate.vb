''' <summary>
''' Parameter form of the reports that take one date: every date parameter of the template gets
''' the chosen day, sent as yyyy/MM/dd like the other report forms.
''' </summary>
Public Class frmReportByDate
    Private _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' The caller's list; SetDateParam appends to it and does not clear it, so any parameters
    ''' already in it are kept.
    ''' </summary>
    Private _DocParamArr As ArrayList

    Friend Sub ShowReportByDate(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        lblMsg.Text = String.Empty
        dtpDate.Value = Today().Date
        Me.ShowDialog()
    End Sub

    Private Sub SetDateParam()
        Dim p As DocGenLib.DocParamInfo
        Dim np As DocGenLib.DocGenWebReference.DGParameter
        Dim theDate As Date = dtpDate.Value.Date

        ' Matching is by name suffix only and ignores case: "StartDate" and "STARTDATE" get the
        ' value, while "DateFrom" does not. When no name ends in DATE, nothing is added and OK
        ' still returns.
        For index As Integer = 0 To _Report.DocParamInfoCount - 1
            p = _Report.GetDocParamInfo(index)
            If p.ParamName.ToUpper.EndsWith("DATE") Then
                np = New DocGenLib.DocGenWebReference.DGParameter
                np.Param = p.ParamName
                ' Year is padded to four digits and month and day to two, so the string always has
                ' the yyyy/MM/dd shape whatever the machine's date settings.
                np.ParamValue = Format(theDate.Year, "0000") & "/" & Format(theDate.Month, "00") & "/" & Format(theDate.Day, "00")
                _DocParamArr.Add(np)
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Parameters are added only on OK; Cancel leaves the caller's list unchanged.
        SetDateParam()
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
