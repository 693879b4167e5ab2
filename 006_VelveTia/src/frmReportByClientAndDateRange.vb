' Collects a client and a date range in a modal dialog and turns them into report parameters added
' to a list the caller supplies. ShowReportByDateRange keeps the caller's list and report
' template, fills the dates from the site's open accounting period, then waits in ShowDialog. On
' OK, ValidateEntry must pass before SetUpAllParams walks the template's parameter definitions and
' adds a client, from-date and to-date value for each matching name. The caller sees the new
' entries through the same list object and reads DialogResult to tell whether any were added.
Imports DocGenLib
Imports OTIISSystemLib
Public Class frmReportByClientAndDateRange

    Private _PeriodList As ArrayList

    Private _ItemList As New ArrayList
    Private _Report As DocTemplate
    ''' <summary>
    ''' The caller's list; this form only appends to it and never clears it, so entries added on OK
    ''' sit after whatever the list already held.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Set only by the search dialog; typing in the client box later does not change it, which is
    ''' why validation compares its code with the text.
    ''' </summary>
    Private _Client As Client

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Property DateFrom() As Date
        Get
            Return dtpFrom.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpFrom.Value = Value
        End Set
    End Property

    Private Property DateTo() As Date
        Get
            Return dtpTo.Value.Date
        End Get
        Set(ByVal Value As Date)
            dtpTo.Value = Value
        End Set
    End Property

    Friend Overloads Sub ShowReportByDateRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        Me.StatusBarPanel1.Text = ""
        LoadDateFromAccountPeriod()
        Me.txtClient.Text = ""
        Me.ShowDialog()

    End Sub

    Private Sub LoadDateFromAccountPeriod()

        ' When no open period comes back, both pickers keep their current values. An open-status
        ' period ends at today's server date, and any other status ends at its close date.
        Dim Prd As AccountPeriod = Globals.CurrentSite.GetOpenPeriod
        If CObj(Prd) IsNot Nothing Then
            DateFrom = Prd.TransStartDate
            If Prd.PeriodStatus = OTIISPeriodStatus.osOpen Then
                DateTo = OTIISSystemLib.Globals.OTIISServerTime.Date
            Else
                DateTo = Prd.TransCloseDate
            End If
        End If
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frm As New frmSearchClient
        frm.ShowClientDialog(Me.txtClient.Text.Trim)
        If frm.DialogResult = DialogResult.OK Then
            Me.txtClient.Text = frm.Client.ClientCode
            _Client = frm.Client
        End If
        frm.Dispose()
        Me.txtClient.Focus()

    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 open the same client search as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            Call btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Call btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub SetUpClientParams()
        Dim i As Integer
        Dim P As DocGenLib.DocParamInfo
        Dim DR As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            P = _Report.GetDocParamInfo(i)
            ' The name match ignores case, so "@ClientID" and "@clientid" both match. Each
            ' matching definition adds its own entry, so a repeated name gives repeated
            ' parameters.
            If P.ParamName.ToUpper = "@clientID".ToUpper Then
                DR = New DocGenLib.DocGenWebReference.DGParameter
                DR.Param = P.ParamName
                DR.ParamValue = GetSelectedClientID()
                _DocParamArr.Add(DR)
            End If
        Next
    End Sub

    Private Function GetSelectedClientID() As String
        ' Blank text or no chosen client gives an empty ID; validation stops OK before this case
        ' can arise.
        If txtClient.Text.Trim.Length = 0 OrElse CObj(_Client) Is Nothing Then
            Return String.Empty
        Else
            Return _Client.ClientID
        End If
    End Function

    Private Sub SetFromDateParam()
        Dim i As Integer
        Dim P As DocGenLib.DocParamInfo
        Dim DR As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            P = _Report.GetDocParamInfo(i)
            If P.ParamName.ToUpper = "@fromDate".ToUpper Or P.ParamName.ToUpper = "@fromDate".ToUpper Then
                DR = New DocGenLib.DocGenWebReference.DGParameter
                DR.Param = P.ParamName
                ' The date goes out as zero-padded text: year 987, month 3, day 5 becomes
                ' "0987/03/05".
                DR.ParamValue = Format(DateFrom.Year, "0000") & "/" & Format(DateFrom.Month, "00") & "/" & Format(DateFrom.Day, "00")
                _DocParamArr.Add(DR)
            End If
        Next
    End Sub

    Private Sub SetToDateParam()
        Dim i As Integer
        Dim P As DocGenLib.DocParamInfo
        Dim DR As DocGenLib.DocGenWebReference.DGParameter

        For i = 0 To _Report.DocParamInfoCount - 1
            P = _Report.GetDocParamInfo(i)
            If P.ParamName.ToUpper = "@toDate".ToUpper Or P.ParamName.ToUpper = "@toDate".ToUpper Then
                DR = New DocGenLib.DocGenWebReference.DGParameter
                DR.Param = P.ParamName
                DR.ParamValue = Format(DateTo.Year, "0000") & "/" & Format(DateTo.Month, "00") & "/" & Format(DateTo.Day, "00")
                _DocParamArr.Add(DR)
            End If
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel adds nothing to the caller's list.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Parameters are added only after validation passes; on failure the dialog stays open and
        ' shows the reason in the status bar.
        If ValidateEntry() Then
            SetUpAllParams()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub SetUpAllParams()
        SetUpClientParams()
        SetFromDateParam()
        SetToDateParam()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Length is taken before trimming, so text made only of spaces passes here and fails the
        ' next check instead.
        If Me.txtClient.Text.Length = 0 Then
            Me.StatusBarPanel1.Text = "Please select the client"
            txtClient.Focus()
            Return False
        ElseIf CObj(_Client) Is Nothing OrElse _Client.ClientCode <> Me.txtClient.Text.Trim Then
            Me.StatusBarPanel1.Text = "Client Not found in the system"
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        Else
            Return True
        End If

    End Function
End Class
