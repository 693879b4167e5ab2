' Collects a report date range in a modal dialog and adds the matching report parameters to a list
' that the caller supplies. ShowReportByUserAndDateRange stores the list and the DocTemplate,
' fills the date pickers with default dates and opens the form modally. OK appends the user name,
' to-date and from-date parameters and closes with DialogResult.OK. Cancel closes without changing
' the list. _DocParamArr is the caller's own ArrayList object, so anything added to it is visible
' to the caller once ShowDialog returns.
Imports OTIISSystemLib
Imports DocGenLib
Imports DocGenLib.DocGen
Imports System.Data.SqlClient
Imports ElmeZo.ElmeZo
Imports OTIISDBLib
Imports DocGenDBLib.DBOperation
Imports OTIISSystemLib.AccountPeriodOperation


Public Class frmReportByUserAndDateRange
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _Report As DocTemplate
    ''' <summary>
    ''' Holds the caller's list, not a copy, so the Set…Param methods add to the caller's data.
    ''' </summary>
    Private _DocParamArr As ArrayList
    Private _UserList As ArrayList

    ''' <summary>
    ''' .Date drops the time part, so the parameters carry only the calendar day.
    ''' </summary>
    Private ReadOnly Property DateFrom() As Date
        Get
            Return (dtpFrom.Value.Date)
        End Get
    End Property

    Private ReadOnly Property DateTo() As Date
        Get
            Return (dtpTo.Value.Date)
        End Get
    End Property

    ''' <summary>
    ''' Must be the entry point, because _Report and _DocParamArr have to be set before any button
    ''' handler runs. The call blocks until the dialog closes.
    ''' </summary>
    Friend Sub ShowReportByUserAndDateRange(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        '------------------------------------
        'Purpose:   Entry of the form
        '
        'Accepts:   Old Docparameter from DocGenCommand
        '           DocTemplate
        '
        'Returns:   Nothing.
        '------------------------------------
        _DocParamArr = DocParamArr
        _Report = Report
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"

        _UserList = New ArrayList
        StatusBarPanel1.Text = ""

        ' Runs before ShowDialog so the pickers already show their defaults when the form opens.
        LoadDateRange()
        Me.ShowDialog()

    End Sub

    Private Sub LoadDateRange()
        'load DateRange (get Accout Period)
        Dim objAccountPeriod As AccountPeriod = CurrentSite.GetOpenPeriod
        If objAccountPeriod Is Nothing Then
            dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
            dtpTo.Value = DateFrom.AddMonths(1).AddDays(-1)
        Else
            ' With an open period, the range runs from the period's transaction start date through
            ' today.
            dtpFrom.Value = objAccountPeriod.TransStartDate
            dtpTo.Value = Today.Date
        End If

    End Sub

    Private Sub SetFromDateParam()

        Dim intCount As Integer
        Dim dgParam As DocGenLib.DocGenWebReference.DGParameter
        Dim dpiEachParam As DocParamInfo

        ' Checks every template parameter, ignoring case, and adds one entry for each match.
        For intCount = 0 To _Report.DocParamInfoCount - 1
            dpiEachParam = _Report.GetDocParamInfo(intCount)
            If dpiEachParam.ParamName.ToUpper = "@fromDate".ToUpper Or _
                    dpiEachParam.ParamName.ToUpper = "@fromDate".ToUpper Then

                dgParam = New DocGenLib.DocGenWebReference.DGParameter
                dgParam.Param = dpiEachParam.ParamName
                ' Builds the value as yyyy/MM/dd. For example, 1 March 2024 becomes "2024/03/01".
                dgParam.ParamValue = Format(DateFrom.Year, "0000") & "/" _
                                        & Format(DateFrom.Month, "00") & "/" _
                                        & Format(DateFrom.Day, "00")
                _DocParamArr.Add(dgParam)
            End If
        Next

    End Sub
    Private Sub SetToDateParam()

        Dim intCount As Integer
        Dim dgParam As DocGenLib.DocGenWebReference.DGParameter
        Dim dpiEachParam As DocParamInfo

        ' Works the same way as SetFromDateParam, but uses the To picker.
        For intCount = 0 To _Report.DocParamInfoCount - 1
            dpiEachParam = _Report.GetDocParamInfo(intCount)
            If dpiEachParam.ParamName.ToUpper = "@toDate".ToUpper Or _
                    dpiEachParam.ParamName.ToUpper = "@toDate".ToUpper Then

                dgParam = New DocGenLib.DocGenWebReference.DGParameter
                dgParam.Param = dpiEachParam.ParamName
                dgParam.ParamValue = Format(DateTo.Year, "0000") & "/" _
                                        & Format(DateTo.Month, "00") & "/" _
                                        & Format(DateTo.Day, "00")
                _DocParamArr.Add(dgParam)
            End If
        Next

    End Sub
    Private Sub SetUsernameParam()

        Dim intCount As Integer
        Dim dgParam As DocGenLib.DocGenWebReference.DGParameter
        Dim dpiEachParam As DocParamInfo

        For intCount = 0 To _Report.DocParamInfoCount - 1
            dpiEachParam = _Report.GetDocParamInfo(intCount)
            If dpiEachParam.ParamName.ToUpper = "@Username".ToUpper Then

                dgParam = New DocGenLib.DocGenWebReference.DGParameter
                dgParam.Param = dpiEachParam.ParamName
                ' The user name comes from the logged-in user, not from anything entered on this
                ' form.
                dgParam.ParamValue = CurrentUser.Username
                _DocParamArr.Add(dgParam)
            End If
        Next
    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Parameters are appended in the order user name, to-date, from-date. Because the form
        ' then closes, this happens once per display.
        If ValidateEntry() Then
            'set username parameter
            SetUsernameParam()
            'set Todate parameter
            SetToDateParam()
            'set Fromdate parameter
            SetFromDateParam()
            ' The caller checks this result to decide whether to use the added parameters.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without adding any parameters to the caller's list.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' Always returns True, so OK never fails validation.
        Return True
    End Function

End Class
