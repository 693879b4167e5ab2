' A modal dialog gathers a global client ID, a reporting period and a currency for a document
' template, then appends matching parameters to a list the caller supplies.
' ShowReportByGlobalClient stores the list and template, fills the period and currency combos,
' builds the status panel and blocks on ShowDialog. On OK the client ID is checked against
' theSystem. Then one DGParameter is added per template parameter named @GlobalID, @PeriodCode or
' @CurrencyCode, compared case-insensitively. The caller reads DialogResult and the list it passed
' in; Cancel adds nothing to that list.
Imports System.Windows.Forms
Imports OTIISSystemLib
Imports OTIISDBLib
Imports DocGenDBLib
Imports DocGenLib
Imports DocGenLib.DocGenWebReference
Imports ValbeRel

Public Class frmReportByGlobalIDPeriodAndCurrency

    Private _PeriodList As ArrayList
    Private _CurrencyList As ArrayList
    Private _Report As DocTemplate
    Private _DocParamArr As ArrayList

    ''' <summary>
    ''' Each read queries theSystem again, so ValidateEntry and SetGlobalIDParam do separate
    ''' lookups; blank or whitespace-only text returns Nothing without a lookup.
    ''' </summary>
    Private ReadOnly Property SelectedGlobalClient() As GlobalClient
        Get
            If txtGlobalID.Text.Trim.Length = 0 Then
                Return Nothing
            End If
            Return theSystem.GetGlobalClients(txtGlobalID.Text)
        End Get
    End Property

    ''' <summary>
    ''' The list is kept by reference and appended to, not replaced, so the caller sees the new
    ''' parameters; the call returns only once the dialog closes.
    ''' </summary>
    Friend Sub ShowReportByGlobalClient(ByVal DocParamArr As ArrayList, ByVal Report As DocTemplate)
        _DocParamArr = DocParamArr
        _Report = Report
        txtGlobalID.Text = String.Empty
        txtGlobalClientName.Text = String.Empty
        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        Me.LoadPeriodList()
        Me.LoadCurrency()
        LoadColorPanel()
        StatusBarPanel1.Text = String.Empty
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds 24 period codes of year plus two-digit month, counting back one month at a time from
    ''' the open period's start, newest first; month 3 formats as "03", and month 1 steps back to
    ''' month 12 of the year before.
    ''' </summary>
    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim StartPeriod As Date
        StartPeriod = CurrentSite.GetOpenPeriod.StartDate
        For i As Integer = 0 To 23
            Me._PeriodList.Add(StartPeriod.Year & Format(StartPeriod.Month, "00"))
            StartPeriod = StartPeriod.AddMonths(-1)
        Next
        For i As Integer = 0 To Me._PeriodList.Count - 1
            cboPeriod.Items.Add(CType(_PeriodList(i), String))
        Next
        If cboPeriod.Items.Count > 0 Then
            ' Index 1 preselects the month before the open period, not the open period itself.
            cboPeriod.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' _CurrencyList is filled in the same order as cboCurrency's items, so an item index maps
    ''' straight back to its Currency object.
    ''' </summary>
    Private Sub LoadCurrency()
        Dim i As Integer
        Dim currentCurrencyIndex As Integer = -1
        cboCurrency.Items.Clear()
        Me._CurrencyList = New ArrayList
        With theSystem
            For i = 0 To .CurrencyCount - 1
                Dim theCurrency As Currency = .GetCurrency(i)
                Me._CurrencyList.Add(theCurrency)
                cboCurrency.Items.Add(theCurrency.Description)
                If theCurrency.CurrencyCode = CurrentSite.Country.Currency.CurrencyCode Then
                    currentCurrencyIndex = i
                End If
            Next
        End With
        ' The site country's currency is preferred, then the first entry; with no currencies
        ' nothing is selected.
        If currentCurrencyIndex > -1 Then
            cboCurrency.SelectedIndex = currentCurrencyIndex
        Else
            If cboCurrency.Items.Count > 0 Then
                cboCurrency.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim clientSelector As New frmSelectGlobalClient
        clientSelector.ShowGlobalClientDialog()

        ' Fields are copied only when the selector closed with OK; it is disposed here because a
        ' dialog is not disposed on close.
        If clientSelector.DialogResult = DialogResult.OK Then
            txtGlobalID.Text = clientSelector.SelectedGlobalClient.GlobalID
            txtGlobalClientName.Text = clientSelector.SelectedGlobalClient.Description
        End If
        clientSelector.Dispose()

    End Sub

    ''' <summary>
    ''' The template's own spelling of the parameter name is used, and nothing is added if the
    ''' template has no such parameter. btnOK calls ValidateEntry first, so SelectedGlobalClient has
    ''' already been found at that point.
    ''' </summary>
    Private Sub SetGlobalIDParam()
        With _Report
            Dim param As DocParamInfo
            For i As Integer = 0 To .DocParamInfoCount - 1
                param = .GetDocParamInfo(i)
                If param.ParamName.ToUpper = "@GlobalID".ToUpper Then
                    Dim para As New DGParameter
                    para.Param = param.ParamName
                    para.ParamValue = SelectedGlobalClient.GlobalID
                    Me._DocParamArr.Add(para)
                End If
            Next
        End With
    End Sub

    Private Sub SetPeriodCodeParam()
        With _Report
            Dim param As DocParamInfo
            For i As Integer = 0 To .DocParamInfoCount - 1
                param = .GetDocParamInfo(i)
                If param.ParamName.ToUpper = "@PeriodCode".ToUpper Then
                    Dim para As New DGParameter
                    para.Param = param.ParamName
                    para.ParamValue = CStr(cboPeriod.SelectedItem)
                    Me._DocParamArr.Add(para)
                End If
            Next

        End With
    End Sub

    Private Sub SetUpCurrencyCodeParam()
        With _Report
            Dim param As DocParamInfo
            For i As Integer = 0 To .DocParamInfoCount - 1
                param = .GetDocParamInfo(i)
                If param.ParamName.ToUpper = "@CurrencyCode".ToUpper Then
                    Dim para As New DGParameter
                    para.Param = param.ParamName
                    ' This relies on cboCurrency and _CurrencyList sharing indexes, as
                    ' LoadCurrency builds them.
                    para.ParamValue = CType(_CurrencyList(cboCurrency.SelectedIndex), Currency).CurrencyCode
                    Me._DocParamArr.Add(para)
                End If
            Next
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Validation runs before any parameter is appended, so an invalid entry leaves the list
        ' unchanged and keeps the dialog open.
        If ValidateEntry() Then
            SetGlobalIDParam()
            SetPeriodCodeParam()
            SetUpCurrencyCodeParam()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Friend WithEvents sbpReportByGlobalID As ValbeRel.CustomControl.ColorPanel
    ''' <summary>
    ''' All status bar panels are replaced with one owner-drawn panel that springs to fill the
    ''' width; ValidateEntry writes its messages here, so this must run before OK can be clicked.
    ''' </summary>
    Private Sub LoadColorPanel()
        StatusBar1.Panels.Clear()
        sbpReportByGlobalID = New ValbeRel.CustomControl.ColorPanel(StatusBar1)
        StatusBar1.Panels.Add(sbpReportByGlobalID)
        With sbpReportByGlobalID
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With

    End Sub

#Region "Parameters Collection"
    ''' <summary>
    ''' Only the client ID is checked; on failure the text is focused and selected so the user can
    ''' retype it at once.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        Dim isValid As Boolean

        If Me.SelectedGlobalClient Is Nothing Then
            sbpReportByGlobalID.Text = "Invalid Global Client ID"
            txtGlobalID.Focus()
            txtGlobalID.SelectAll()
            isValid = False
        Else
            isValid = True
        End If

        Return isValid
    End Function
#End Region

End Class
