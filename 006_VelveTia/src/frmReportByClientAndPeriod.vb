' Runs a modal dialog that asks for a client and an accounting period before a report is
' generated. ShowClientAndPeriod keeps the caller's parameter list and report template, fills the
' period combo and shows the form. When the user clicks OK and the entry is valid, one DGParameter
' is appended for each template parameter named @clientID or @PeriodCode. The caller reads the
' outcome through that shared ArrayList and DialogResult. The client counts only when it was
' picked in the search dialog.
Imports OTIISSystemLib
Imports DocGenLib

Public Class frmReportByClientAndPeriod
    Inherits System.Windows.Forms.Form
    Private _PeriodList As ArrayList
    Private _Report As DocTemplate
    Private _DocParamArr As ArrayList
    Private _Client As Client

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The caller's list is filled in place and never cleared here, so it holds whatever it had
    ''' before plus the new entries.
    ''' </summary>
    Friend Sub ShowClientAndPeriod(ByVal DocParamArr As Arraylist, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        txtClient.Focus()
        LoadPeriodList()
        LoadFromPeriod()
        Me.ShowDialog()
    End Sub
    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim CurrentPeriodDate As Date
        Dim CurCnt As Integer
        ' Builds 24 codes, newest first, from the open period back. Each code is the year followed
        ' by a two-digit month, so month 3 adds "03".
        CurrentPeriodDate = CurrentSite.GetOpenPeriod.StartDate
        For CurCnt = 0 To 23
            _PeriodList.Add(CurrentPeriodDate.Year & Format(CurrentPeriodDate.Month, "00"))
            CurrentPeriodDate = CurrentPeriodDate.AddMonths(-1)
        Next 'CurCnt
    End Sub
    Private Sub LoadFromPeriod()
        Dim CurCnt As Integer
        For CurCnt = 0 To _PeriodList.Count - 1
            cboPeriod.Items.Add(CStr(_PeriodList.Item(CurCnt)))
        Next 'CurCnt
        ' Index 0 is the open period, so the default choice is the period just before it.
        cboPeriod.SelectedIndex = 1
    End Sub
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim oDlg As New frmSearchClient
        ' The current text is passed as the starting search term.
        oDlg.ShowClientDialog(txtClient.Text.Trim)
        If oDlg.DialogResult = Windows.Forms.DialogResult.OK Then
            txtClient.Text = oDlg.Client.ClientCode
            txtClientName.Text = oDlg.Client.CompanyName
            ' _Client is set only here, so a code typed by hand without a search fails validation.
            _Client = oDlg.Client
        End If
        oDlg.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            SetUpClientParams()
            SetPeriodCodeParam()
            Me.Close()
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
    Private Sub SetUpClientParams()
        Dim CurCnt As Integer
        Dim Param As DocParamInfo

        For CurCnt = 0 To _Report.DocParamInfoCount - 1
            Param = _Report.GetDocParamInfo(CurCnt)
            ' The match ignores case. The added parameter keeps the template's own spelling, and
            ' each matching entry adds one parameter.
            If Param.ParamName.ToUpper = "@clientID".ToUpper Then
                Dim oParam As New DocGenWebReference.DGParameter
                oParam.Param = Param.ParamName
                oParam.ParamValue = _Client.ClientID
                _DocParamArr.Add(oParam)
            End If
        Next
    End Sub
    Private Sub SetPeriodCodeParam()
        Dim CurCnt As Integer
        Dim Param As DocParamInfo

        For CurCnt = 0 To _Report.DocParamInfoCount - 1
            Param = _Report.GetDocParamInfo(CurCnt)
            If Param.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                Dim oParam As New DocGenWebReference.DGParameter
                oParam.Param = Param.ParamName
                oParam.ParamValue = CStr(cboPeriod.SelectedItem)
                _DocParamArr.Add(oParam)
            End If
        Next
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The client must have come from a search and its code must still match the text box, so
        ' editing the text after a search is rejected.
        If _Client Is Nothing OrElse _Client.ClientCode.Trim <> txtClient.Text.Trim Then
            StatusBarPanel1.Text = "Client Not Found in the system"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If
        If cboPeriod.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select valid period"
            cboPeriod.Focus()
            Return False
        End If
        Return True
    End Function
End Class
