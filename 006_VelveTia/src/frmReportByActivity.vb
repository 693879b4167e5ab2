' Shows a modal dialog where the user picks an activity group and a monthly period code, then adds
' both as report parameters to a list the caller supplies. ShowReportByActivity stores the
' template and the list, fills both combo boxes, then blocks in ShowDialog. On OK, once validation
' passes, the template's parameter definitions are scanned, and a DGParameter is appended for each
' one named @ActivityID or @PeriodCode. The caller's list is changed in place, so the caller sees
' the new entries after the dialog returns OK. Cancel closes without adding anything.
Imports OTIISSystemLib
Imports DocGenLib

Public Class frmReportByActivity
    Inherits System.Windows.Forms.Form

    Dim _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' The caller's own list, not a copy; OK appends parameters to it directly.
    ''' </summary>
    Dim _DocParamArr As ArrayList
    Dim _ActivityList As ArrayList
    Dim _PeriodList As ArrayList
    ''' <summary>
    ''' Shared scratch value that LoadActivity and GetActivityID both overwrite.
    ''' </summary>
    Dim _ActivityGroup As OTIISSystemLib.ActivityGroup

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' _Report must be set before the title line reads its DocumentTitle. Both combos are filled
    ''' before ShowDialog, which returns only when the form closes.
    ''' </summary>
    Friend Sub ShowReportByActivity(ByVal Arr As ArrayList, ByVal Report As DocTemplate)
        _Report = Report
        _DocParamArr = Arr
        Call LoadActivity()
        Call LoadPeriodList()
        Me.Text = "O.T.I.I.S - " + _Report.DocumentTitle + " -"
        StatusBarPanel1.Text = ""
        Me.ShowDialog()
    End Sub

    Private Sub LoadActivity()
        Dim i As Integer
        ' Stays -1 here, so the first group is selected whenever any groups exist.
        Dim LoadSelectedActivity As Integer = -1


        cboActivity.Items.Clear()
        _ActivityList = New ArrayList
        ' Combo index i matches theSystem's group index i, and GetActivityID relies on that.
        For i = 0 To theSystem.ActivityGroupCount - 1

            _ActivityGroup = theSystem.GetActivityGroup(i)
            _ActivityList.Add(_ActivityGroup)
            cboActivity.Items.Add(_ActivityGroup.Description)

        Next

        If LoadSelectedActivity > -1 Then
            cboActivity.SelectedIndex = LoadSelectedActivity
        Else
            If cboActivity.Items.Count > 0 Then
                cboActivity.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub LoadPeriodList()
        Dim dDate As Date
        Dim i As Integer
        _PeriodList = New ArrayList

        ' Builds 24 yyyyMM codes, stepping back one month from the open period's start. From month
        ' 01 of year Y, the first code is Y01, the second is (Y-1)12, and so on.
        dDate = CurrentSite.GetOpenPeriod.StartDate
        For i = 0 To 23
            _PeriodList.Add(CStr(dDate.Year) & Format(dDate.Month, "00"))
            dDate = dDate.AddMonths(-1)
        Next
        Call LoadPeriod()
    End Sub

    Private Sub LoadPeriod()
        Dim i As Integer

        For i = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CStr(_PeriodList.Item(i)))
        Next

        ' Index 1 preselects the month before the open period; the 24-entry list guarantees that
        ' index exists.
        cboPeriod.SelectedIndex = 1
    End Sub

    Private Sub SetUpPeriodCodeParam()
        Dim i As Integer
        Dim param As DocParamInfo
        Dim dgParam As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            param = _Report.GetDocParamInfo(i)
            ' Names are compared case-insensitively, and the template's own spelling is sent.
            ' Every matching definition adds one parameter; no match adds none.
            If param.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                dgParam = New DocGenLib.DocGenWebReference.DGParameter
                dgParam.Param = param.ParamName
                dgParam.ParamValue = CStr(cboPeriod.SelectedItem)
                _DocParamArr.Add(dgParam)
            End If
        Next

    End Sub

    Private Sub SetActivityGroupParam()
        Dim i As Integer
        Dim param As DocParamInfo
        Dim dgParam As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            param = _Report.GetDocParamInfo(i)
            If param.ParamName.ToUpper = "@ActivityID".ToUpper Then
                dgParam = New DocGenLib.DocGenWebReference.DGParameter
                dgParam.Param = param.ParamName
                dgParam.ParamValue = GetActivityID()
                _DocParamArr.Add(dgParam)
            End If
        Next
    End Sub

    Private Function GetActivityID() As String
        If cboActivity.SelectedIndex > -1 Then
            ' Looks the group up again by the combo's index, which matches theSystem's order.
            _ActivityGroup = theSystem.GetActivityGroup(cboActivity.SelectedIndex)
            GetActivityID = _ActivityGroup.ActivityID
        Else
            ' Not reached from OK, because ValidateEntry requires a selection first.
            GetActivityID = String.Empty
        End If
    End Function
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The activity parameter is appended before the period parameter, so that is their order
        ' in the caller's list. A failed check leaves the form open.
        If ValidateEntry() Then
            SetActivityGroupParam()
            SetUpPeriodCodeParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean

        ' An index of -1 means nothing is selected. The message goes to the status bar and focus
        ' moves to the empty combo.
        If cboActivity.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Activity Group"
            cboActivity.Focus()
            ValidateEntry = False
            Exit Function
        End If

        If cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select Period Code"
            cboPeriod.Focus()
            ValidateEntry = False
            Exit Function
        End If

        ValidateEntry = True
    End Function
End Class
