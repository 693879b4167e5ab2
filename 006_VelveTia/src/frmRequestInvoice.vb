' Collects an invoice template, a language, a period and either a client invoice number or a whole
' period, then submits a document-generation request to DocGenSystem. ShowInvoiceList fills the
' combo boxes in order: request type, languages, periods, then clients. Setting each box's
' selection raises its SelectedIndexChanged handler. The language handler loads the template grid,
' and the client and period handlers rebuild the invoice numbers. On submit, ValidateEntry checks
' the inputs and sets _Report from the selected grid row. LoadParameters then fills _DocParamArr
' according to CurrentMode, and that list is sent as a DGParameter array.
Imports OTIISSystemLib
Imports DocGenLib
Imports DocGenLib.DocGenWebReference
Imports DocGenDBLib.DocGenData

Partial Public Class frmRequestInvoice

    Public Sub New()
        InitializeComponent()
    End Sub

    Private theView As DataView
    Private _Language As Language
    Private _Period As AccountPeriod
    Private _Report As DocGenLib.DocTemplate
    Private _Client As Client
    ''' <summary>
    ''' The values match the cboReportRequest indices: 0 is the batch entry and 1 is the single
    ''' entry.
    ''' </summary>
    Private Enum Mode
        SingleRequest = 1
        BatchRequest = 0
    End Enum
    ''' <summary>
    ''' This is set only by cboReportRequest_SelectedIndexChanged. It reads as BatchRequest (0)
    ''' until a selection is made.
    ''' </summary>
    Private CurrentMode As Mode
    Const ParamSiteID = "@SiteID"
    Const ParamPeriodCode = "@PeriodCode"
    Const ParamInvoiceNo = "@InvoiceNo"
    ''' <summary>
    ''' These are compared case-insensitively with the DBFieldName of the template's parameter info
    ''' to decide which parameters receive a value.
    ''' </summary>
    Const DBFieldNameSiteID = "SiteID"
    Const DBFieldNamePeriodCode = "PeriodCode"
    Const DBFieldNameInvoiceNo = "InvoiceNo"
    ''' <summary>
    ''' Holds one date per cboPeriod entry at the same index, so an index in either list points to
    ''' the same period.
    ''' </summary>
    Private _PeriodList As ArrayList
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' The periods must be loaded before the clients, because selecting the first client builds
    ''' invoice numbers from _PeriodList.
    ''' </summary>
    Friend Sub ShowInvoiceList()
        LoadReportRequestType()
        LoadLanguage()
        LoadPeriodList()

        'Load the client
        LoadClient()
        ' theView stays Nothing when no language could be selected, because LoadView never ran.
        If Not theView Is Nothing Then
            StatusBarPanel1.Text = "No of Invoice template:" & theView.Count
        Else
            StatusBarPanel1.Text = "No of Invoice template:0"
        End If
        StatusBarPanel2.Text = "O.T.I.I.S -Report Generation-"
        Me.Show()
        cboReportRequest.Focus()
        ' Index 1 starts the form in single-invoice mode and enables the client and invoice boxes
        ' through the selection handler.
        cboReportRequest.SelectedIndex = 1
    End Sub
    Private Sub LoadReportRequestType()
        cboReportRequest.Items.Add("Batch Invoice request")
        cboReportRequest.Items.Add("Single Invoice request")
    End Sub

    Private Sub cboReportRequest_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReportRequest.SelectedIndexChanged
        Select Case cboReportRequest.SelectedIndex
            Case 0
                CurrentMode = Mode.BatchRequest
                cboInvoiceNo.Enabled = False
                cboClient.Enabled = False
            Case 1
                CurrentMode = Mode.SingleRequest
                cboInvoiceNo.Enabled = True
                cboClient.Enabled = True
        End Select
    End Sub
    Private Sub LoadLanguage()
        Dim Language As Language
        cboLanguage.Items.Clear()
        ' The combo entries follow the order of theSystem.Languages, so a combo index is used
        ' directly as a Languages index.
        For Each Language In theSystem.Languages
            cboLanguage.Items.Add(Language.LanguageName)
        Next

        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
            _Language = theSystem.Languages.Item(0)
            cboLanguage.Enabled = True
        Else
            cboLanguage.Enabled = False
        End If
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        ' Each language has its own templates, so the grid is reloaded.
        _Language = theSystem.Languages.Item(cboLanguage.SelectedIndex)
        LoadView()

    End Sub
    Private Sub LoadClient()
        Dim I As Integer
        cboClient.Items.Clear()
        cboClient.Enabled = True
        ' The combo index equals the GetClient index, which LoadInvoiceNo relies on.
        For I = 0 To CurrentSite.ClientCount - 1
            cboClient.Items.Add(CurrentSite.GetClient(I).ClientCode)
        Next
        If cboClient.Items.Count > 0 Then
            cboClient.SelectedIndex = 0
        Else
            cboClient.Enabled = False
        End If
    End Sub
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        If cboClient.SelectedIndex > -1 Then
            LoadInvoiceNo()
        End If
    End Sub

    Private Sub LoadPeriodList()
        _PeriodList = New ArrayList
        Dim I As Integer
        ' The list starts one month before the month of the open period's end date and steps
        ' backwards one month at a time.
        Dim P As Date = CurrentSite.GetOpenPeriod().EndDate.AddMonths(-1)
        Dim nPeriodRange As Integer
        Try
            ' If the key is missing, AppSettings returns Nothing and Convert gives 0, so only one
            ' period is listed. Only text that fails to convert falls back to 60.
            nPeriodRange = Convert.ToInt32(System.Configuration.ConfigurationManager.AppSettings("InvoicePeriodRange"))
        Catch ex As Exception
            nPeriodRange = 60
        End Try
        ' The loop runs nPeriodRange + 1 times, so 60 gives 61 months. Each item is the year
        ' followed by a two-digit month, for example month 3 is written as "03".
        For I = 0 To nPeriodRange
            _PeriodList.Add(P)
            cboPeriod.Items.Add(P.Year & Format(P.Month, "00"))
            P = P.AddMonths(-1)
        Next
        If cboPeriod.Items.Count > 0 Then
            cboPeriod.SelectedIndex = 0
        Else
            cboPeriod.Enabled = False
        End If
    End Sub
    Private Sub cboPeriod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeriod.SelectedIndexChanged
        If cboPeriod.SelectedIndex > -1 Then
            LoadInvoiceNo()
        End If
    End Sub
    ''' <summary>
    ''' Builds one invoice number per listed period. Each number is the client's ClientID, the
    ''' four-digit year and the two-digit month. So client 17 and a May period give "17" followed by
    ''' the year and "05".
    ''' </summary>
    Private Sub LoadInvoiceNo()
        ' Both a client and a period are needed. Either handler may call this first.
        If cboClient.SelectedIndex > -1 AndAlso cboPeriod.SelectedIndex > -1 Then
            cboInvoiceNo.Enabled = True
            _Client = CurrentSite.GetClient(cboClient.SelectedIndex)
            Dim I As Integer
            Dim Period As Date
            cboInvoiceNo.Items.Clear()
            For I = 0 To _PeriodList.Count - 1
                Period = CDate(_PeriodList(I))
                cboInvoiceNo.Items.Add(_Client.ClientID & Period.Year & Format(Period.Month, "00"))
            Next
            If cboInvoiceNo.Items.Count > 0 Then
                ' The invoice list runs parallel to the period list, so the invoice for the chosen
                ' period is preselected.
                cboInvoiceNo.SelectedIndex = cboPeriod.SelectedIndex

            Else
                cboInvoiceNo.Enabled = False
            End If
        End If

    End Sub
    Private Sub LoadView()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Both cursors are restored in Finally, even if loading the templates throws.
            Me.MdiParent.Cursor = Cursors.WaitCursor

            _Language = theSystem.Languages.Item(cboLanguage.SelectedIndex)
            ' Templates are filtered by the current site's country code and the chosen language
            ' code.
            theView = DocGenSystem.GetAllInvoiceTemplates(CurrentSite.Country.CountryCode, _Language.LanguageCode)

            dgReportTemplate.DataSource = theView

            StatusBarPanel1.Text = "Available Report template:" & theView.Count
        Finally
            Me.Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub dgReportTemplate_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgReportTemplate.CurrentCellChanged
        If dgReportTemplate.CurrentRowIndex > -1 Then
            ' Selects the whole row so the highlighted row is the CurrentRowIndex that
            ' ValidateEntry reads.
            dgReportTemplate.Select(dgReportTemplate.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequest.Click
        ' ValidateEntry must run first, because it sets _Report, which LoadParameters and the
        ' request calls read.
        If ValidateEntry() Then
            Try
                ' Request server to start processing.
                Dim ReqNo As String = String.Empty
                LoadParameters()

                Dim I As Integer
                ' With no parameters the upper bound is -1, which gives an empty array.
                Dim DocGenParamArr(_DocParamArr.Count - 1) As DGParameter
                For I = 0 To _DocParamArr.Count - 1
                    DocGenParamArr(I) = CType(_DocParamArr(I), DGParameter)
                Next
                If CurrentMode = Mode.SingleRequest Then
                    ' Single requests name the XML extension type; the batch call takes no
                    ' extension argument.
                    ReqNo = DocGenSystem.RequestReport(CurrentUser.Username, _Report.DocumentTitle, _
                                    _Report.DocumentID, OTIISSystemLib.Globals.OTIISServerTime(), DocGenParamArr, DocGenExtensionType.XML)
                ElseIf CurrentMode = Mode.BatchRequest Then
                    ReqNo = DocGenSystem.RequestBatchReport(CurrentUser.Username, _Report.DocumentTitle, _
                                        _Report.DocumentID, OTIISSystemLib.Globals.OTIISServerTime(), DocGenParamArr)
                End If
                OTIISMessageBox.Show( _
                        "Request has been successfully submitted." & vbCrLf & _
                        "REPORT GENERATION " & vbCrLf & _
                        "Your Request No is : " & ReqNo, "REQUEST DOCUMENT GENERATION", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            Catch Exp As Exception
                OTIISMessageBox.Show("Request failed. Please try again" & vbCrLf & Exp.Message, _
                        "Error in requesting auto document generation", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' The full exception text goes to the log, while the user sees only the message.
                LogErr(Exp.ToString())
            End Try
        End If
    End Sub

    Private Sub LoadParameters()
        ' A fresh list per request keeps parameters from an earlier request from being resent.
        _DocParamArr = New ArrayList
        If CurrentMode = Mode.BatchRequest Then
            LoadProcParams()
        ElseIf CurrentMode = Mode.SingleRequest Then
            LoadDocParams()
        End If
    End Sub
    ''' <summary>
    ''' Only document parameters whose DB field is InvoiceNo get a value, taken from the selected
    ''' invoice number text. Other document parameters are not sent.
    ''' </summary>
    Private Sub LoadDocParams()
        Dim I As Integer
        Dim thePI As DocParamInfo
        Dim DocParam As DGParameter
        For I = 0 To _Report.DocParamInfoCount - 1
            thePI = _Report.GetDocParamInfo(I)
            If thePI.DBFieldName.ToUpper = DBFieldNameInvoiceNo.ToUpper Then
                DocParam = New DGParameter
                DocParam.Param = thePI.ParamName
                DocParam.ParamValue = CType(cboInvoiceNo.SelectedItem, String)
                _DocParamArr.Add(DocParam)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Walks every proc parameter of every ext template. SiteID fields receive the current site ID,
    ''' and PeriodCode fields receive the selected period text.
    ''' </summary>
    Private Sub LoadProcParams()
        Dim I, J As Integer
        Dim theET As ExtTemplate
        Dim thePI As ProcParamInfo
        Dim ProcParam As DGParameter
        For I = 0 To _Report.ExtTemplateCount - 1
            theET = _Report.GetExtTemplate(I)
            For J = 0 To theET.ProcParamInfoCount - 1
                thePI = theET.GetProcParamInfo(J)
                If thePI.DBFieldName.ToUpper = DBFieldNameSiteID.ToUpper Then
                    ProcParam = New DGParameter
                    ProcParam.Param = thePI.ParamName
                    ProcParam.ParamValue = CurrentSite.SiteID
                    _DocParamArr.Add(ProcParam)
                ElseIf thePI.DBFieldName.ToUpper = DBFieldNamePeriodCode.ToUpper Then
                    ProcParam = New DGParameter
                    ProcParam.Param = thePI.ParamName
                    ' The period code is the combo text in year-plus-two-digit-month form, not the
                    ' date stored in _PeriodList.
                    ProcParam.ParamValue = CType(cboPeriod.SelectedItem, String)
                    _DocParamArr.Add(ProcParam)
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Returns False at the first failed check and shows the reason in the first status panel. On
    ''' success it also sets _Report as a side effect.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If CurrentMode = Mode.BatchRequest Then
            ' In batch mode the period text must resolve to an account period of the current site.
            If CurrentSite.GetAccountPeriod(CType(cboPeriod.SelectedItem, String)) Is Nothing Then
                StatusBar1.Panels.Item(0).Text = "Please select an Period Code"
                Return False
            End If
        ElseIf CurrentMode = Mode.SingleRequest Then
            ' In single mode an invoice number must be selected.
            If cboInvoiceNo.SelectedIndex <= -1 Then
                StatusBar1.Panels.Item(0).Text = "Please select an invoice no"
                Return False
            End If
        End If

        If dgReportTemplate.CurrentRowIndex > -1 Then
        Else
            StatusBar1.Panels.Item(0).Text = "No document has been selected"
            Return False
        End If
        If cboLanguage.SelectedIndex <= -1 Then
            StatusBar1.Panels.Item(0).Text = "Please select language"
            cboLanguage.Focus()
            Return False
        End If
        If CurrentMode = Mode.SingleRequest And cboInvoiceNo.Items.Count <= 0 Then
            StatusBar1.Panels.Item(0).Text = "There is no invoice to generate in the selected period"
            cboPeriod.Focus()
            Return False
        End If
        ' The grid row index is used as an index into theView to build the template from its
        ' underlying row.
        _Report = New DocGenLib.DocTemplate(CType(theView(dgReportTemplate.CurrentRowIndex).Row, DocTemplate_tblRow))
        If _Report Is Nothing Then
            StatusBar1.Panels.Item(0).Text = "Report template was not found in the system"
            Return False
        End If
        Return True
    End Function

End Class
