' Collects a global client ID and a from/to period range in a modal dialog, then turns them into
' named report parameters. The caller passes its parameter list and report template to
' ShowReportByGlobalClient. That method resets the fields, builds a 49-month period list and fills
' both combo boxes before showing the dialog. On OK the entries are validated, and a parameter is
' appended to the caller's list for each of the global ID, from period and to period that the
' template declares. Cancel appends nothing.
Imports System
Imports System.Collections
Imports System.Windows.Forms
Imports System.Drawing

Imports System.Data.OleDb

Imports OTIISSystemLib
Imports OTIISDBLib

Public Class frmReportByGlobalIDAndPeriod

#Region " Members "
    ''' <summary>
    ''' Period strings in yyyyMM form, newest first; entry 1 is the site's open period.
    ''' </summary>
    Private _PeriodList As ArrayList
    Private _Report As DocGenLib.DocTemplate
    ''' <summary>
    ''' The caller's own list. OK appends to it, so the caller reads the added parameters from the
    ''' same list once the dialog closes.
    ''' </summary>
    Private _DocParamArr As ArrayList
#End Region

#Region "Property"
    ''' <summary>
    ''' Blank ID text gives Nothing. Otherwise the untrimmed text is looked up on every read, so
    ''' ValidateEntry and SetGlobalIDParam each do their own lookup.
    ''' </summary>
    Private ReadOnly Property SelectedGlobalClient() As GlobalClient
        Get
            If Me.txtGlobalID.Text.Trim.Length = 0 Then
                Return Nothing
            Else
                Return Globals.theSystem.GetGlobalClients(Me.txtGlobalID.Text)
            End If
        End Get
    End Property
#End Region

#Region " Helper Methods "
    Friend Sub ShowReportByGlobalClient(ByVal DocParamArr As ArrayList, _
                                        ByVal Report As DocGenLib.DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report

        Me.txtGlobalID.Text = String.Empty
        Me.txtGlobalClientName.Text = String.Empty
        Me.txtBlackDuck.Text = String.Empty
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"

        ' LoadToPeriod must run before LoadFromPeriod, because the From default is computed from
        ' the To selection.
        LoadPeriodList()
        Me.sbpReportByGlobalID.Text = String.Empty
        LoadToPeriod()
        LoadFromPeriod()
        ShowDialog()
    End Sub
#End Region

#Region "Form Event Methods"
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmSelect As frmSelectGlobalClient = New frmSelectGlobalClient
        frmSelect.ShowGlobalClientDialog()
        ' Only an OK result copies the chosen client into the fields. The selector is disposed
        ' either way.
        If frmSelect.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.txtGlobalID.Text = frmSelect.SelectedGlobalClient.GlobalID
            Me.txtGlobalClientName.Text = frmSelect.SelectedGlobalClient.Description
            If frmSelect.SelectedGlobalClient.IsBlackDuck Then
                Me.txtBlackDuck.Text = "YES"
            Else
                Me.txtBlackDuck.Text = "NO"
            End If

        End If
        frmSelect.Dispose()
    End Sub

#Region "Period Setting Methods"
    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim dt As DateTime
        Dim x As Integer

        ' Starting one month after the open period and stepping back 48 times gives 49 entries:
        ' index 0 is the month after the open period, index 1 is the open period, and index 48 is
        ' 47 months before it.
        dt = Globals.CurrentSite.GetOpenPeriod.StartDate.AddMonths(1)
        For x = 0 To 48
            _PeriodList.Add(dt.Year & Format(dt.Month, "00"))
            dt = dt.AddMonths(-1)
        Next
    End Sub

    Private Sub LoadFromPeriod()
        Dim x As Integer
        ' List entry 0 is skipped, so From index i shows list entry i + 1.
        For x = 1 To _PeriodList.Count - 1
            Me.cboPeriodFrom.Items.Add(CStr(_PeriodList.Item(x)))
        Next

        If Me.cboPeriodFrom.Items.Count > 1 Then
            ' To defaults to index 1, so From gets index 2, which is list entry 3, two months
            ' before the open period.
            Me.cboPeriodFrom.SelectedIndex = Me.cboPeriodTo.SelectedIndex + 1
        ElseIf Me.cboPeriodFrom.Items.Count > 0 Then
            Me.cboPeriodFrom.SelectedIndex = 0
        Else
            Me.cboPeriodFrom.Enabled = False
        End If
    End Sub

    Private Sub LoadToPeriod()
        Dim x As Integer
        For x = 0 To _PeriodList.Count - 1
            Me.cboPeriodTo.Items.Add(CStr(_PeriodList.Item(x)))
        Next
        ' Index 1 is the open period in the list built by LoadPeriodList.
        Me.cboPeriodTo.SelectedIndex = 1
    End Sub
#End Region

#Region "Setting Parameter Methods"
    Private Sub SetUpPeriodFromParam()
        ' Parameter names are compared case-insensitively, and the template's own spelling is kept
        ' in the added parameter. If the template declares no such parameter, nothing is added.
        ' The two period setters below work the same way.
        For x As Integer = 0 To _Report.DocParamInfoCount - 1
            Dim docParam As DocGenLib.DocParamInfo
            docParam = _Report.GetDocParamInfo(x)
            If docParam.ParamName.ToUpper = "@fromPeriod".ToUpper Then
                Dim Param2 As New DocGenLib.DocGenWebReference.DGParameter
                Param2.Param = docParam.ParamName
                Param2.ParamValue = CStr(cboPeriodFrom.SelectedItem)
                _DocParamArr.Add(Param2)
            End If
        Next
    End Sub

    Private Sub SetUpPeriodToParam()
        For x As Integer = 0 To _Report.DocParamInfoCount - 1
            Dim docParam As DocGenLib.DocParamInfo
            docParam = _Report.GetDocParamInfo(x)
            If docParam.ParamName.ToUpper = "@toPeriod".ToUpper Then
                Dim Param3 As New DocGenLib.DocGenWebReference.DGParameter
                Param3.Param = docParam.ParamName
                Param3.ParamValue = CStr(cboPeriodTo.SelectedItem)
                _DocParamArr.Add(Param3)
            End If
        Next
    End Sub

    Private Sub SetGlobalIDParam()
        For x As Integer = 0 To _Report.DocParamInfoCount - 1
            Dim docParam As DocGenLib.DocParamInfo
            docParam = _Report.GetDocParamInfo(x)
            If docParam.ParamName.ToUpper = "@GlobalID".ToUpper Then
                Dim Param1 As New DocGenLib.DocGenWebReference.DGParameter
                Param1.Param = docParam.ParamName
                ' ValidateEntry has already checked that this lookup returned a client.
                Param1.ParamValue = SelectedGlobalClient.GlobalID

                _DocParamArr.Add(Param1)
            End If
        Next
    End Sub
#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' No parameters are appended on cancel.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On a failed check the dialog stays open with the message in the status bar. On success
        ' the parameters are appended in the order global ID, from period, to period.
        If ValidateEntry() Then
            SetGlobalIDParam()
            SetUpPeriodFromParam()
            SetUpPeriodToParam()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

#End Region

#Region "Validations Functions"
    Private Function ValidateEntry() As Boolean
        If SelectedGlobalClient Is Nothing Then
            sbpReportByGlobalID.Text = "Invalid Global Client ID"
            txtGlobalID.Focus()
            txtGlobalID.SelectAll()
            Return False
        End If

        ' A negative index means no item is selected.
        If cboPeriodTo.SelectedIndex <= -1 Then
            sbpReportByGlobalID.Text = "Please select a period"
            cboPeriodTo.Focus()
            Return False
        End If

        If cboPeriodFrom.SelectedIndex <= -1 Then
            sbpReportByGlobalID.Text = "Please select a period"
            cboPeriodFrom.Focus()
            Return False
        End If

        ' From index i is period list entry i + 1, so the From period is later when i + 1 < To index.
        If cboPeriodFrom.SelectedIndex + 1 < cboPeriodTo.SelectedIndex Then
            sbpReportByGlobalID.Text = "From Period must not be later than To Period"
            cboPeriodFrom.Focus()
            Return False
        End If

        Return True

    End Function
#End Region
End Class
