''' <summary>
''' Windows form where the user asks for invoice documents to be generated, either for one invoice
''' or as a batch for the current site, and is shown the request number that comes back.
''' ShowInvoicePreviewList is the entry point. It can first build the site's preview data, then
''' fills the request-type, language and client combos and shows the form. Selecting a combo item
''' sets off dependent reloads: a language reloads the template grid, and a client reloads its
''' sorted invoice numbers. On Request, ValidateEntry must run first because it builds _Report from
''' the selected grid row. LoadParameters then uses _Report and CurrentMode to fill _DocParamArr,
''' which btnRequest_Click copies into an array for the single or batch request call.
''' </summary>
Public Class frmRequestInvoicePreview
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    ''' <summary>
    ''' Stays Nothing until a language selection runs LoadView. ValidateEntry indexes it with the
    ''' grid's current row index, so the grid and this view must stay in step.
    ''' </summary>
    Private theView As DataView
    Private _Language As OTIISSystemLib.Language
    Private _Period As OTIISSystemLib.AccountPeriod
    Private _Report As DocGenLib.DocTemplate
    Private _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' Set only by the request-type handler. Until then it holds the enum default 0, which is
    ''' SingleRequest.
    ''' </summary>
    Private CurrentMode As Mode
    Private Enum Mode
        SingleRequest
        BatchRequest 'Used for batch request
    End Enum
    Private Const ParamSiteID As String = "@SiteID"
    Private Const ParamPeriodCode As String = "@PeriodCode"
    Private Const ParamInvoiceNo As String = "@InvoiceNo"

    ''' <summary>
    ''' A parameter info's DBFieldName is compared with these names, ignoring case, to decide which
    ''' parameters get a value.
    ''' </summary>
    Private Const DBFieldNameSiteID As String = "SiteID"
    Private Const DBFieldNamePeriodCode As String = "PeriodCode"
    Private Const DBFieldNameInvoiceNo As String = "InvoiceNo"

    ''' <summary>
    ''' Rebuilt from empty by LoadParameters on every request, so values from an earlier request are
    ''' never resent.
    ''' </summary>
    Private _DocParamArr As ArrayList

#Region " Display Preivew Invoice List "
    Friend Sub ShowInvoicePreviewList()
        ' If the user answers No, the form still opens with whatever preview data exists. The
        ' Finally restores the cursor even if generation throws.
        If Not Globals.CurrentSite.IsPreviewCreated Then
            If OTIISMessageBox.Show("Preview data are not loaded, do you want to load the data?", "Load Preivew Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Try
                    Me.MdiParent.Cursor = Cursors.WaitCursor
                    Globals.CurrentSite.GeneratePreviewInvoices(True)
                Finally
                    Me.MdiParent.Cursor = Cursors.Default
                End Try
            End If
        End If

        Me.MdiParent.Cursor = Cursors.WaitCursor
        ' Order matters. Setting the language index to 0 fires its handler, which runs LoadView
        ' and fills theView before the count below is read. Setting the client index to 0 loads
        ' that client's invoice numbers. With no languages, theView stays Nothing and the count
        ' shows 0.
        LoadReportRequestType()
        LoadLanguage()
        LoadClient()

        If Not theView Is Nothing Then
            StatusBarPanel1.Text = "No of Invoice Preview template:" & theView.Count
        Else
            StatusBarPanel1.Text = "No of Invoice Preview template:0"
        End If
        StatusBarPanel2.Text = "O.T.I.I.S -Report Generation-"

        Me.Show()
        Me.MdiParent.Cursor = Cursors.Default
        cboReportRequest.Focus()

        ' Setting the index fires cboReportRequest_SelectedIndexChanged, which sets single mode
        ' and enables the invoice and client combos.
        cboReportRequest.SelectedIndex = 0
    End Sub

#End Region


    Private Sub LoadReportRequestType()

        cboReportRequest.Items.Add("Single Invoice request")
        cboReportRequest.Items.Add("Batch Invoice request")
    End Sub

    Private Sub cboReportRequest_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReportRequest.SelectedIndexChanged
        ' Indexes 0 and 1 follow the order in which LoadReportRequestType adds the two items.
        Select Case cboReportRequest.SelectedIndex
            Case 0  'single request
                CurrentMode = Mode.SingleRequest
                cboInvoiceNo.Enabled = True
                cboClient.Enabled = True
            Case 1  'batch request 
                CurrentMode = Mode.BatchRequest
                cboInvoiceNo.Enabled = False
                cboClient.Enabled = False
        End Select
    End Sub

    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        Dim theLanguage As OTIISSystemLib.Language

        For Each theLanguage In Globals.theSystem.Languages
            cboLanguage.Items.Add(theLanguage.LanguageName)
        Next

        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
            ' The combo is filled in collection order, so combo index 0 is Languages(0). The
            ' change handler relies on this index match.
            _Language = Globals.theSystem.Languages(0)
            cboLanguage.Enabled = True
        Else
            cboLanguage.Enabled = False
        End If

    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        _Language = Globals.theSystem.Languages(cboLanguage.SelectedIndex)
        LoadView()
    End Sub

    Private Sub LoadClient()
        Dim cntr As Integer
        cboClient.Items.Clear()
        cboClient.Enabled = True

        ' Combo index equals the GetClient index, which LoadInvoiceNo uses to fetch the selected
        ' client.
        For cntr = 0 To Globals.CurrentSite.ClientCount - 1
            cboClient.Items.Add(Globals.CurrentSite.GetClient(cntr).ClientCode)
        Next
        If cboClient.Items.Count > 0 Then
            cboClient.SelectedIndex = 0
        Else
            cboClient.Enabled = False
        End If

    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        ' Guards against running with no selection, for example when the list is empty.
        If cboClient.SelectedIndex > -1 Then
            LoadInvoiceNo()
        End If
    End Sub

    Private Sub LoadInvoiceNo()
        If cboClient.SelectedIndex > -1 Then
            Dim invPreARR As New ArrayList
            Dim cntr As Integer
            cboInvoiceNo.Enabled = True
            _Client = Globals.CurrentSite.GetClient(cboClient.SelectedIndex)

            cboInvoiceNo.Items.Clear()

            For cntr = 0 To _Client.InvoicePreivewCount - 1
                invPreARR.Add(_Client.GetInvoicePreview(cntr))
            Next

            ' ArrayList.Sort orders the previews by their own comparison, so the combo lists
            ' invoice numbers in that order. Afterwards the combo index no longer matches
            ' GetInvoicePreview indexes; only the item text is used later.
            invPreARR.Sort()

            For cntr = 0 To invPreARR.Count - 1
                cboInvoiceNo.Items.Add(CType(invPreARR(cntr), OTIISSystemLib.InvoicePreview).InvoiceNo)
            Next
            If cboInvoiceNo.Items.Count > 0 Then
                cboInvoiceNo.SelectedIndex = 0
            Else
                cboInvoiceNo.Enabled = False
            End If
        End If
    End Sub

#Region " Display template in datagrid "

    Private Sub LoadView()
        _Language = Globals.theSystem.Languages(cboLanguage.SelectedIndex)
        ' Templates are chosen by the site's country code and the selected language code.
        theView = Globals.DocGenSystem.GetAllInvoicePreviewTemplates(Globals.CurrentSite.Country.CountryCode, _Language.LanguageCode)
        dgReportTemplate.DataSource = theView
        StatusBar1.Panels(0).Text = "Available Report template:" & theView.Count

    End Sub

#End Region

#Region " Select document "

    Private Sub dgReportTemplate_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgReportTemplate.CurrentCellChanged
        If dgReportTemplate.CurrentRowIndex > -1 Then
            ' Highlights the whole current row, which is the row ValidateEntry will turn into
            ' _Report.
            dgReportTemplate.Select(dgReportTemplate.CurrentRowIndex)
        End If
    End Sub

#End Region

#Region " Cancel Function "

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region " Request report generation and display completion message "

    Private Sub btnRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequest.Click
        Dim RequestNo As String = String.Empty
        If ValidateEntry() Then

            Try
                'Create the DocGenParameter required for executing the report
                LoadParameters()
                Dim cntr As Integer
                ' The upper bound is Count - 1, so with no parameters this makes a zero-length
                ' array rather than failing.
                Dim theParam(_DocParamArr.Count - 1) As DocGenLib.DocGenWebReference.DGParameter
                For cntr = 0 To _DocParamArr.Count - 1
                    ' Elements come out of the ArrayList as Object and are converted to
                    ' DGParameter on assignment.
                    theParam(cntr) = _DocParamArr(cntr)
                Next

                If CurrentMode = Mode.SingleRequest Then
                    ' Only the single request names an output format (PDF); the batch call passes
                    ' none.
                    RequestNo = Globals.DocGenSystem.RequestReport(Globals.CurrentUser.Username, _Report.DocumentTitle, _Report.DocumentID, OTIISSystemLib.Globals.OTIISServerTime, theParam, DocGenLib.DocGenExtensionType.PDF)

                ElseIf CurrentMode = Mode.BatchRequest Then
                    RequestNo = Globals.DocGenSystem.RequestBatchReport(Globals.CurrentUser.Username, _Report.DocumentTitle, _Report.DocumentID, OTIISSystemLib.Globals.OTIISServerTime, theParam)


                End If

                ' Chr(13) & Chr(10) puts each part of the message on its own line.
                OTIISMessageBox.Show("Request has been successfully submitted." & Chr(13) & Chr(10) & _
                            "REPORT GENERATION " & Chr(13) & Chr(10) & _
                            "Your Request No is : " & RequestNo, _
                            "REQUEST DOCUMENT GENERATION", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            Catch ex As Exception
                OTIISMessageBox.Show("Request failed. Please try again" & Chr(13) & Chr(10) & ex.Message, "Error in requesting auto document generation", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' The full exception text, including the stack trace, is logged, while the user
                ' sees only the message.
                Globals.LogErr(ex.ToString)
            End Try

        End If
    End Sub

#Region " Load document generation parameters"

    Private Sub LoadParameters()
        _DocParamArr = New ArrayList()
        ' Batch mode sends the site ID and open period code taken from the template's extension
        ' templates. Single mode sends only the chosen invoice number.
        If CurrentMode = Mode.BatchRequest Then
            LoadProcParams()
        ElseIf CurrentMode = Mode.SingleRequest Then
            LoadDocParams()
        End If
    End Sub

    Private Sub LoadDocParams()
        Dim cntr As Integer
        Dim theParamInfo As DocGenLib.DocParamInfo
        Dim theDocParam As DocGenLib.DocGenWebReference.DGParameter
        ' Only parameters whose DBFieldName matches InvoiceNo get a value; all others are left
        ' out. For example, an info with DBFieldName "invoiceno" and ParamName "@Inv" yields Param
        ' "@Inv" with the selected invoice number as its value.
        For cntr = 0 To _Report.DocParamInfoCount - 1
            theParamInfo = _Report.GetDocParamInfo(cntr)
            If theParamInfo.DBFieldName.ToUpper = DBFieldNameInvoiceNo.ToUpper Then
                theDocParam = New DocGenLib.DocGenWebReference.DGParameter
                theDocParam.Param = theParamInfo.ParamName
                theDocParam.ParamValue = CStr(cboInvoiceNo.SelectedItem)
                _DocParamArr.Add(theDocParam)
            End If
        Next
    End Sub

    Private Sub LoadProcParams()
        Dim cntr As Integer
        Dim procCntr As Integer
        Dim theExtTempl As DocGenLib.ExtTemplate
        Dim thePramInfo As DocGenLib.ProcParamInfo
        Dim theDocParam As DocGenLib.DocGenWebReference.DGParameter


        ' Every matching procedure parameter of every extension template is appended. If two
        ' templates both have a SiteID parameter, two entries are sent.
        For cntr = 0 To _Report.ExtTemplateCount - 1
            theExtTempl = _Report.GetExtTemplate(cntr)
            For procCntr = 0 To theExtTempl.ProcParamInfoCount - 1
                thePramInfo = theExtTempl.GetProcParamInfo(procCntr)

                If thePramInfo.DBFieldName.ToUpper = DBFieldNameSiteID.ToUpper Then
                    theDocParam = New DocGenLib.DocGenWebReference.DGParameter
                    theDocParam.Param = thePramInfo.ParamName
                    theDocParam.ParamValue = Globals.CurrentSite.SiteID
                    _DocParamArr.Add(theDocParam)
                ElseIf thePramInfo.DBFieldName.ToUpper = DBFieldNamePeriodCode.ToUpper Then
                    theDocParam = New DocGenLib.DocGenWebReference.DGParameter
                    theDocParam.Param = thePramInfo.ParamName
                    ' The value is the site's open period at request time, read again for each
                    ' period-code parameter.
                    theDocParam.ParamValue = Globals.CurrentSite.GetOpenPeriod.PeriodCode
                    _DocParamArr.Add(theDocParam)
                End If
            Next
        Next
    End Sub

#End Region

#End Region

#Region " Validate Entry "

    Private Function ValidateEntry() As Boolean
        ' The nested checks together test for single mode. A single request needs an invoice to be
        ' selected.
        If CurrentMode <> Mode.BatchRequest Then
            If CurrentMode = Mode.SingleRequest Then
                If cboInvoiceNo.SelectedIndex <= -1 Then
                    StatusBar1.Panels(0).Text = "Please select an invoice no"
                    Return False
                End If
            End If
        End If

        If dgReportTemplate.CurrentRowIndex <= -1 Then
            StatusBar1.Panels(0).Text = "No document has been selected"
            Return False
        End If
        If cboLanguage.SelectedIndex <= -1 Then
            StatusBar1.Panels(0).Text = "Please select language"
            cboLanguage.Focus()
            Return False
        End If

        If CurrentMode = Mode.SingleRequest And cboInvoiceNo.Items.Count <= 0 Then
            StatusBar1.Panels(0).Text = "There is no invoice to generate in the selected period"
            Return False
        End If

        ' Wraps the underlying typed row of the view entry at the grid's current row index in a
        ' new DocTemplate. btnRequest_Click later reads its title, ID and parameter infos from it.
        _Report = New DocGenLib.DocTemplate(CType(theView(dgReportTemplate.CurrentRowIndex).Row, DocGenDBLib.DocGenData.DocTemplate_tblRow))

        If _Report Is Nothing Then
            StatusBar1.Panels(0).Text = "Report template was not found in the system"
            Return False
        Else
            Return True
        End If

    End Function

#End Region

End Class
