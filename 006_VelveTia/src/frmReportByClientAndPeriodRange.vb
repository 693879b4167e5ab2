' A dialog collects a client and a range of monthly periods, then turns them into report
' parameters for a document template. ShowClientAndPeriodRange takes the caller's parameter list
' and the template, builds 48 period strings, fills both period boxes and shows the form modally.
' The client is set only through the search dialog. On OK, ValidateEntry runs first; if it passes,
' the client, from-period and to-period parameters are appended to the caller's list in that
' order, which is how the result reaches the caller.
Imports DocGenLib
Imports DocGenLib.DocGenWebReference
Imports OTIISSystemLib
Public Class frmReportByClientAndPeriodRange
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Period strings in year-then-two-digit-month form, newest first; index 0 is the open period,
    ''' so a higher index means an older month.
    ''' </summary>
    Private _PeriodList As ArrayList
    Private _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' The caller's list; this form only appends to it.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Set only by a successful client search; typing in the box does not change it.
    ''' </summary>
    Private _Client As Client

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' The period list must be built before either combo box is loaded. ShowDialog blocks until the
    ''' form closes.
    ''' </summary>
    Friend Sub ShowClientAndPeriodRange(ByVal DocParamArr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        txtClient.Focus()
        LoadPeriodList()
        LoadFromPeriod()
        LoadToPeriod()
        Me.ShowDialog()
    End Sub

    Private Sub LoadPeriodList()
        Dim _CurrentDate As DateTime
        Dim I As Integer

        _PeriodList = New ArrayList

        _CurrentDate = CurrentSite.GetOpenPeriod().StartDate

        ' Steps back one month per pass from the open period's start. If that start is in March,
        ' the list begins "…03", "…02", "…01", then "…12" of the year before; Format pads the
        ' month to two digits.
        For I = 0 To 47
            _PeriodList.Add(_CurrentDate.Year & Format(_CurrentDate.Month, "00"))
            _CurrentDate = _CurrentDate.AddMonths(-1)
        Next
    End Sub

    Private Sub LoadFromPeriod()
        Dim I As Integer

        For I = 0 To _PeriodList.Count - 1
            cboPeriodFrom.Items.Add(CStr(_PeriodList.Item(I)))
        Next

        ' From defaults to index 1, the month before the open period. It falls back to index 0, or
        ' is disabled when the list is empty.
        If cboPeriodFrom.Items.Count > 1 Then
            cboPeriodFrom.SelectedIndex = 1
        Else
            If cboPeriodFrom.Items.Count > 0 Then
                cboPeriodFrom.SelectedIndex = 0
            Else
                cboPeriodFrom.Enabled = False
            End If
        End If
    End Sub
    Private Sub LoadToPeriod()
        Dim I As Integer

        For I = 0 To _PeriodList.Count - 1
            cboPeriodTo.Items.Add(CStr(_PeriodList.Item(I)))
        Next

        ' To defaults to index 0, the open period itself.
        If cboPeriodTo.Items.Count > 0 Then
            cboPeriodTo.SelectedIndex = 0
        Else
            cboPeriodTo.Enabled = False
        End If


    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim _Form As New frmSearchClient

        ' The search opens with the trimmed typed code as its starting text. The client fields
        ' change only when the search returns OK.
        _Form.ShowClientDialog(txtClient.Text.Trim)
        If _Form.DialogResult = DialogResult.OK Then
            txtClient.Text = _Form.Client.ClientCode
            txtClientName.Text = _Form.Client.CompanyName
            _Client = _Form.Client
        End If
        _Form.Dispose()
        txtClient.Focus()

    End Sub

    ''' <summary>
    ''' Alt+Z and F5 are both keyboard shortcuts for the search button.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            Call btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Call btnSearchClient_Click(sender, e)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Parameters are appended only after validation passes, so a rejected entry leaves the
    ''' caller's list unchanged.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Me.ValidateEntry Then
            SetUpClientParams()
            SetPeriodFromParam()
            SetPeriodToParam()
            Me.Close()
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub SetUpClientParams()
        Dim DocParamInfo As DocParamInfo
        Dim I As Integer
        Dim _DGParam As DocGenWebReference.DGParameter

        ' Template parameter names are compared without regard to case. Each matching entry adds
        ' one parameter, and a template with no such name adds none.
        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = "@clientID".ToUpper Then
                _DGParam = New DocGenWebReference.DGParameter
                _DGParam.Param = DocParamInfo.ParamName
                _DGParam.ParamValue = _Client.ClientID()
                _DocParamArr.Add(_DGParam)
            End If

        Next
    End Sub
    Private Sub SetPeriodToParam()
        Dim DocParamInfo As DocParamInfo
        Dim I As Integer
        Dim _DGParam As DocGenWebReference.DGParameter

        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = "@toPeriod".ToUpper Then
                _DGParam = New DocGenWebReference.DGParameter
                _DGParam.Param = DocParamInfo.ParamName
                _DGParam.ParamValue = CStr(cboPeriodTo.SelectedItem)
                _DocParamArr.Add(_DGParam)
            End If

        Next
    End Sub
    Private Sub SetPeriodFromParam()
        Dim DocParamInfo As DocParamInfo
        Dim I As Integer
        Dim _DGParam As DocGenWebReference.DGParameter

        For I = 0 To _Report.DocParamInfoCount - 1
            DocParamInfo = _Report.GetDocParamInfo(I)
            If DocParamInfo.ParamName.ToUpper = "@fromPeriod".ToUpper Then
                _DGParam = New DocGenWebReference.DGParameter
                _DGParam.Param = DocParamInfo.ParamName
                _DGParam.ParamValue = CStr(cboPeriodFrom.SelectedItem)
                _DocParamArr.Add(_DGParam)
            End If

        Next
    End Sub
    Private Function ValidateEntry() As Boolean
        ' A client counts only once chosen through the search and while the box still shows its
        ' code. Typing a code alone never sets _Client.
        If _Client Is Nothing OrElse _Client.ClientCode <> txtClient.Text.Trim Then
            StatusBarPanel1.Text = "Client Not Found in the system"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        ElseIf cboPeriodFrom.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select valid period"
            cboPeriodFrom.Focus()
            Return False
        ElseIf cboPeriodTo.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select valid period"
            cboPeriodFrom.Focus()
            Return False
        ElseIf cboPeriodFrom.SelectedIndex < cboPeriodTo.SelectedIndex Then
            StatusBarPanel1.Text = "From Period must not be later than To Period"
            cboPeriodFrom.Focus()
            Return False
        Else
            Return True
        End If
    End Function

End Class
