' Lists the completed invoices for a chosen language, report template and period, and lets the
' user download, open or print them. ShowInvoiceList and ShowPreviewInvoiceList set
' _IsPreviewMode, then fill the pause, language and period combos and record the Windows default
' printer. Filling the language combo reloads the template list, and picking a template or period
' calls LoadView, which rebuilds theView filtered to the template's DocID. The download, open and
' print handlers read rows from theView and call the DocGenSystem preview or normal retrieve
' methods, depending on _IsPreviewMode. The default printer recorded at show time is put back when
' the form closes and whenever the default-printer checkbox changes.
Imports OTIISSystemLib

Partial Public Class frmPrintInvoice

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Member Variable "
    ''' <summary>
    ''' Invoice list bound to the grid, replaced on every LoadView and filtered to one DocID. Every
    ''' download, open and print handler reads its rows through it by grid row index. It is Nothing
    ''' until LoadView has run once, which the template loaders check before touching it.
    ''' </summary>
    Dim theView As DataView

    ''' <summary>
    ''' Set from the language combo's index into theSystem.Languages; the indexes line up because
    ''' LoadLanguage adds the names in that collection's order.
    ''' </summary>
    Private _Language As Language
    Private _Period As AccountPeriod
    ''' <summary>
    ''' Template whose DocumentID filters theView. LoadView, btnPrint and btnOpen refresh it from
    ''' the report combo, while the download and Print All paths use it as it stands.
    ''' </summary>
    Private _Report As DocGenLib.DocTemplate
    Private _DefaultPrniter As String

    Private CurrentMode As Mode

    ''' <summary>
    ''' Chooses the preview template categories, the single-open-period list, the preview invoice
    ''' list and the preview retrieve calls throughout the form.
    ''' </summary>
    Private _IsPreviewMode As Boolean
    ''' <summary>
    ''' Kept in step with cboReport.Items, so combo index i is always the template at
    ''' _ReportList(i).
    ''' </summary>
    Private _ReportList As ArrayList
    ''' <summary>
    ''' Holds an AccountPeriod in preview mode and yyyyMM strings otherwise. Later code reads
    ''' cboPeriod.SelectedItem rather than this list.
    ''' </summary>
    Private _PeriodList As ArrayList

    ''' <summary>
    ''' Name of the system default printer when the form was shown; stays Nothing if that name was
    ''' not found among the installed printers.
    ''' </summary>
    Private _DefaultPrinter As String

    ''' <summary>
    ''' Set True at the start of Print All so the first job gets a fixed 10-second wait, then
    ''' cleared by PausePrintJob.
    ''' </summary>
    Private _FirstPrint As Boolean
 
#End Region

#Region " Enum "
    Private Enum Mode
        BatchRequest
        SingleRequest
    End Enum

#End Region

#Region " Screen Load "

    ''' <summary>
    ''' The order matters. The mode flag must be set first, because setting the language index fires
    ''' the template load, which picks its categories by _IsPreviewMode. At that point no period is
    ''' selected yet, so LoadView does nothing until LoadPeriodList selects index 0 and triggers it
    ''' with both combos set.
    ''' </summary>
    Friend Sub ShowInvoiceList()
        _IsPreviewMode = False
        LoadPausePeriod()
        Me.Text = "O.T.I.I.S - Print Invoice-"
        LoadLanguage()
        LoadPeriodList()
        FindDefaultPrinter()
        StatusBarPanel1.Text = ""
        Me.Show()
    End Sub
    ''' <summary>
    ''' Same load sequence as ShowInvoiceList, but with preview mode on so the preview templates,
    ''' open period and preview invoice list are used.
    ''' </summary>
    Friend Sub ShowPreviewInvoiceList()
        _IsPreviewMode = True
        LoadPausePeriod()
        Me.Text = "O.T.I.I.S - Print Preview Invoice-"
        LoadLanguage()
        LoadPeriodList()
        FindDefaultPrinter()
        StatusBarPanel1.Text = ""
        Me.Show()
    End Sub

    ''' <summary>
    ''' A new PrintDocument's PrinterSettings names the system default printer. The loop stores that
    ''' name only when it also appears in the installed-printer list, so with no printers installed
    ''' _DefaultPrinter stays Nothing.
    ''' </summary>
    Private Sub FindDefaultPrinter()
        Dim PrintDoc As New System.Drawing.Printing.PrintDocument()
        For i As Integer = 0 To Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            Dim aPrinter As String = Drawing.Printing.PrinterSettings.InstalledPrinters.Item(i)
            If PrintDoc.PrinterSettings.PrinterName = aPrinter Then
                _DefaultPrinter = aPrinter
            End If
        Next
    End Sub


    ''' <summary>
    ''' Fills the combo in the same order as theSystem.Languages, which the template loaders rely on
    ''' when they index that collection by SelectedIndex. Selecting index 0 fires
    ''' cboLanguage_SelectedIndexChanged and so loads the templates; with no languages, neither
    ''' happens and _Language keeps its old value.
    ''' </summary>
    Private Sub LoadLanguage()
        Me.cboLanguage.Items.Clear()

        For Each aLanguage As Language In theSystem.Languages
            Me.cboLanguage.Items.Add(aLanguage.LanguageName)
        Next
        If Me.cboLanguage.Items.Count > 0 Then
            Me.cboLanguage.SelectedIndex = 0
            Me._Language = CType(theSystem.Languages(0), Language)
        End If
    End Sub

    ''' <summary>
    ''' Switching language rebuilds the template list for that language, using the preview
    ''' categories when the form was opened for preview.
    ''' </summary>
    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        If _IsPreviewMode Then
            LoadPreviewReportTemplate()
        Else
            LoadReportTemplate()
        End If

    End Sub

    ''' <summary>
    ''' Keeps the Invoice and InvoiceBatch templates whose language matches the selected language
    ''' and whose country matches the current site's country. For example, if 2 of 6 templates
    ''' match, the combo gets 2 entries and index 1 maps to _ReportList(1). Selecting index 0 fires
    ''' LoadView.
    ''' </summary>
    Private Sub LoadReportTemplate()
        Me.cboReport.Items.Clear()
        Me.cboReport.Enabled = True

        _ReportList = New ArrayList
        _Language = CType(theSystem.Languages(cboLanguage.SelectedIndex), Language)

        Dim theDocTemplate As DocGenLib.DocTemplate
        For i As Integer = 0 To DocGenSystem.DocTemplateCount - 1
            theDocTemplate = DocGenSystem.GetDocTemplate(i)
            If (theDocTemplate.Category.CategoryID = DocGenLib.DocGenCategoryType.Invoice _
            Or theDocTemplate.Category.CategoryID = DocGenLib.DocGenCategoryType.InvoiceBatch) _
            AndAlso (theDocTemplate.LanguageCode = _Language.LanguageCode _
            And theDocTemplate.CountryCode = CurrentSite.Country.CountryCode) Then
                _ReportList.Add(DocGenSystem.GetDocTemplate(i))
                Me.cboReport.Items.Add(DocGenSystem.GetDocTemplate(i).Description)
            End If
        Next


        If Me.cboReport.Items.Count > 0 Then
            Me.cboReport.SelectedIndex = 0
        Else
            ' With no matching template, the always-false filter "1=2" empties the grid of the
            ' previous template's invoices, and the combo is disabled.
            If Not (theView Is Nothing) Then
                Me.theView.RowFilter = "1=2"
            End If
            cboReport.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Counterpart of LoadReportTemplate that keeps only the InvoicePreview and InvoiceBatchPreview
    ''' categories, with the same language, country and empty-list handling.
    ''' </summary>
    Private Sub LoadPreviewReportTemplate()
        Me.cboReport.Items.Clear()
        Me.cboReport.Enabled = True

        _ReportList = New ArrayList
        _Language = CType(theSystem.Languages(cboLanguage.SelectedIndex), Language)

        Dim theDocTemplate As DocGenLib.DocTemplate
        For i As Integer = 0 To DocGenSystem.DocTemplateCount - 1
            theDocTemplate = DocGenSystem.GetDocTemplate(i)
            If (theDocTemplate.Category.CategoryID = DocGenLib.DocGenCategoryType.InvoicePreview _
            Or theDocTemplate.Category.CategoryID = DocGenLib.DocGenCategoryType.InvoiceBatchPreview) _
            AndAlso (theDocTemplate.LanguageCode = _Language.LanguageCode _
            And theDocTemplate.CountryCode = CurrentSite.Country.CountryCode) Then
                _ReportList.Add(DocGenSystem.GetDocTemplate(i))
                Me.cboReport.Items.Add(DocGenSystem.GetDocTemplate(i).Description)
            End If
        Next

        If Me.cboReport.Items.Count > 0 Then
            Me.cboReport.SelectedIndex = 0
        Else
            If Not (theView Is Nothing) Then
                theView.RowFilter = "1=2"
            End If
            cboReport.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The view's filter depends on the chosen template's DocumentID, so a new template means a new
    ''' invoice list.
    ''' </summary>
    Private Sub cboReport_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReport.SelectedIndexChanged
        LoadView()
    End Sub

    ''' <summary>
    ''' In preview mode only the site's open period is offered. Otherwise the combo lists 24 month
    ''' codes, counting back from the open period's start month. For a start month of March in year
    ''' Y, the list runs Y03, Y02, Y01, (Y-1)12 and so on, ending at (Y-2)04.
    ''' </summary>
    Private Sub LoadPeriodList()
        Me._PeriodList = New ArrayList
        cboPeriod.Items.Clear()
        If _IsPreviewMode Then
            cboPeriod.Items.Add(CurrentSite.GetOpenPeriod.PeriodCode)
            Me._PeriodList.Add(CurrentSite.GetOpenPeriod)
            Me.cboPeriod.SelectedIndex = 0
            Exit Sub
        End If

        Dim theEndDate As Date = CurrentSite.GetOpenPeriod().StartDate

        For thePeriodCount As Integer = 0 To 23
            ' Builds the yyyyMM code with a zero-padded month, so July gives the year followed by
            ' "07".
            Me._PeriodList.Add(theEndDate.Year & Format(theEndDate.Month, "00"))
            theEndDate = theEndDate.AddMonths(-1)
        Next

        For i As Integer = 0 To Me._PeriodList.Count - 1
            Me.cboPeriod.Items.Add(CStr(Me._PeriodList(i)))
        Next
        ' Selecting the first period fires cboPeriod_SelectedIndexChanged, which loads the view
        ' for the latest month.
        Me.cboPeriod.SelectedIndex = 0
    End Sub

    Private Sub cboPeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPeriod.SelectedIndexChanged
        LoadView()
    End Sub

    ''' <summary>
    ''' Offers 5, 10, 15 or 20 seconds between print jobs, defaulting to 5 with pausing on;
    ''' PausePrintJob reads both controls.
    ''' </summary>
    Private Sub LoadPausePeriod()
        Me.cboSecond.Items.Add(5)
        Me.cboSecond.Items.Add(10)
        Me.cboSecond.Items.Add(15)
        Me.cboSecond.Items.Add(20)
        Me.cboSecond.SelectedIndex = 0
        Me.chkPause.Checked = True
    End Sub

    ''' <summary>
    ''' The seconds choice only matters while pausing is on, so it is greyed out otherwise.
    ''' </summary>
    Private Sub chkPause_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPause.CheckedChanged
        cboSecond.Enabled = chkPause.Checked
    End Sub

    ''' <summary>
    ''' Does nothing until both a period and a template are selected, leaving the previous grid in
    ''' place. It fetches the site's completed invoices for the period and keeps rows whose DocID
    ''' equals the template's DocumentID. For example, 30 rows with 12 matching shows " No of
    ''' Invoice Ready:12".
    ''' </summary>
    Private Sub LoadView()
        If Me.cboPeriod.SelectedIndex > -1 AndAlso Me.cboReport.SelectedIndex > -1 Then
            Me.dgInvoice.DataSource = Nothing
            _Report = CType(_ReportList(cboReport.SelectedIndex), DocGenLib.DocTemplate)
            If _IsPreviewMode Then
                theView = DocGenSystem.GetCompletedPreviewInvoiceList(CurrentSite.SiteID, CStr(cboPeriod.SelectedItem))
            Else
                theView = DocGenSystem.GetCompletedInvoiceList(CurrentSite.SiteID, CStr(cboPeriod.SelectedItem))
            End If
            theView.RowFilter = "DocID=" & _Report.DocumentID
            Me.dgInvoice.DataSource = theView
            ' A DataGrid table style applies only when its MappingName equals the bound table's
            ' name, so the first designer style is re-pointed at each newly fetched table.
            Me.dgInvoice.TableStyles(0).MappingName = theView.Table.TableName
            StatusBarPanel1.Text = " No of Invoice Ready:" & theView.Count
        End If
    End Sub

#End Region

#Region " Form Control "
    ''' <summary>
    ''' Highlights the whole row of the current cell, making visible which row the single download,
    ''' print and open actions will use.
    ''' </summary>
    Private Sub dgInvoice_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgInvoice.CurrentCellChanged
        If Me.dgInvoice.CurrentRowIndex > -1 Then
            Me.dgInvoice.Select(Me.dgInvoice.CurrentRowIndex)
        End If
    End Sub
#End Region

#Region " Download Document "
    Private Sub btnDownload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        ProcessDownload()
    End Sub

    ''' <summary>
    ''' Fetches only the grid's current row. The progress bar moves through fixed steps of 0, 50 and
    ''' 100 rather than measuring the transfer. The retrieve call is passed True, while the print
    ''' and open paths pass False and use the returned file path.
    ''' </summary>
    Private Sub ProcessDownload()
        Dim theDR As DataRow
        If Not (theView Is Nothing) AndAlso theView.Count > 0 Then
            Try
                Cursor = Cursors.WaitCursor
                pbPrint.Value = 0
                pbPrint.Maximum = 100
                StatusBarPanel1.Text = "0% Downloaded"
                Me.EnableButtons(False)
                theDR = Me.theView.Item(dgInvoice.CurrentRowIndex).Row
                pbPrint.Value = 50
                StatusBarPanel1.Text = "50% Downloaded"
                If _IsPreviewMode Then
                    DocGenSystem.RetrievePreviewInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, True)
                Else
                    DocGenSystem.RetrieveInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, True)
                End If
                pbPrint.Value = 100
                StatusBarPanel1.Text = "100% Downloaded"
                OTIISMessageBox.Show("The requested file has been download successfully", "Download Invoice Files", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As System.IO.FileNotFoundException
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Please request to generate all invoices before print", "Invoice Not Found on Server", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Please try again or contact your local support team", "Printing Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Finally
                pbPrint.Value = 0
                StatusBarPanel1.Text = "No of Invoice Ready:" & theView.Count
                Me.EnableButtons(True)
                Cursor = Cursors.Default
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Needs a current grid row and a selected template before fetching every invoice in the view.
    ''' </summary>
    Private Sub btnDownloadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownloadAll.Click
        If Me.dgInvoice.CurrentRowIndex > -1 AndAlso Me.cboReport.SelectedIndex > -1 Then
            DownloadAllFiles(True)
        End If
    End Sub
    ''' <summary>
    ''' Fetches every row of the filtered view in the view's current order, with the bar maximum set
    ''' to the row count. The status shows the floor of the percentage done: with 3 rows it reads
    ''' 33, 66 and then 100. An exception stops the loop at that row, and the remaining rows are not
    ''' attempted. Print All passes False so no completion dialog interrupts printing.
    ''' </summary>
    Private Sub DownloadAllFiles(ByVal ShowCompleteMsg As Boolean)
        Dim theDR As DataRow
        Dim i As Integer
        If theView.Count > 0 Then
            Try
                Cursor = Cursors.WaitCursor
                Me.EnableButtons(False)
                pbPrint.Value = 0
                pbPrint.Maximum = theView.Count
                StatusBarPanel1.Text = "0% Downloaded"
                For Each aDRV As DataRowView In theView
                    theDR = aDRV.Row
                    If _IsPreviewMode Then
                        DocGenSystem.RetrievePreviewInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, True)
                    Else
                        DocGenSystem.RetrieveInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, True)
                    End If
                    pbPrint.PerformStep()
                    i += 1
                    StatusBarPanel1.Text = Math.Floor(i / theView.Count * 100) & "% Downloaded"
                Next
                StatusBarPanel1.Text = "100% Downloaded"
                If ShowCompleteMsg Then
                    OTIISMessageBox.Show(theView.Count & " Files have been download successfully", "Download Invoice Files", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            Catch ex As System.IO.FileNotFoundException
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Please request to generate all invoices before print", "Invoice Not Found on Server", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Please try again or contact your local support team", "Printing Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Finally
                pbPrint.Value = 0
                StatusBarPanel1.Text = "No of Invoice Ready:" & theView.Count
                Me.EnableButtons(True)
                Cursor = Cursors.Default
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Behaves like DownloadAllFiles(True), with the completion message always shown.
    ''' </summary>
    Private Sub DownloadAllFiles()
        Dim theDR As DataRow
        Dim i As Integer
        Dim ShowCompleteMsg As Boolean = True
        If theView.Count > 0 Then
            Try
                Cursor = Cursors.WaitCursor
                Me.EnableButtons(False)
                pbPrint.Value = 0
                pbPrint.Maximum = theView.Count
                StatusBarPanel1.Text = "0% Downloaded"
                For Each aDRV As DataRowView In theView
                    theDR = aDRV.Row
                    If _IsPreviewMode Then
                        DocGenSystem.RetrievePreviewInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, True)
                    Else
                        DocGenSystem.RetrieveInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, True)
                    End If

                    pbPrint.PerformStep()
                    i += 1
                    StatusBarPanel1.Text = Math.Floor(i / theView.Count * 100) & "% Downloaded"
                Next
                StatusBarPanel1.Text = "100% Downloaded"
                If ShowCompleteMsg Then
                    OTIISMessageBox.Show(theView.Count & " Files have been download successfully", "Download Invoice Files", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            Catch ex As System.IO.FileNotFoundException
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Please request to generate all invoices before print", "Invoice Not Found on Server", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Please try again or contact your local support team", "Printing Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Finally
                pbPrint.Value = 0
                StatusBarPanel1.Text = "No of Invoice Ready:" & theView.Count
                Me.EnableButtons(True)
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Disables or enables the six action buttons together so no second action can start on the
    ''' same view. Every caller that disables them re-enables them in a Finally block.
    ''' </summary>
    Private Sub EnableButtons(ByVal Enable As Boolean)
        btnPrint.Enabled = Enable
        btnPrintAll.Enabled = Enable
        btnClose.Enabled = Enable
        btnDownload.Enabled = Enable
        btnDownloadAll.Enabled = Enable
        btnOpen.Enabled = Enable
    End Sub

#End Region

#Region " Print Document "
    ''' <summary>
    ''' If the user cancels printer selection, Exit Sub still runs the Finally block. The template
    ''' is re-read from the combo, the retrieve call returns a local file path, and that file is
    ''' handed to the shell print verb. _FirstPrint is not set here, so the pause after this job
    ''' follows the pause checkbox.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If Me.dgInvoice.CurrentRowIndex > -1 And Me.cboReport.SelectedIndex > -1 And Me.dgInvoice.CurrentRowIndex > -1 Then

            Try
                If Not chkUseDefaultPrinter.Checked Then
                    If Not SelectPrinter() Then Exit Sub
                End If
                EnableButtons(False)
                Dim aFile As String
                Dim theDR As DataRow = Me.theView.Item(dgInvoice.CurrentRowIndex).Row
                _Report = CType(_ReportList(cboReport.SelectedIndex), DocGenLib.DocTemplate)
                If _IsPreviewMode Then
                    aFile = DocGenSystem.RetrievePreviewInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, False)
                Else
                    aFile = DocGenSystem.RetrieveInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, False)
                End If
                PrintDoc(aFile)
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show("Failed to load print job. Please try again or contact your local support team", "Printing Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Finally
                EnableButtons(True)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' _FirstPrint is set so the first job waits a fixed 10 seconds. With the default-printer box
    ''' checked, the recorded default printer is restored first; otherwise the printer selection
    ''' form is shown.
    ''' </summary>
    Private Sub btnPrintAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintAll.Click
        If Me.dgInvoice.CurrentRowIndex > -1 And Me.cboReport.SelectedIndex > -1 And Me.dgInvoice.CurrentRowIndex > -1 Then

            Try
                _FirstPrint = True
                If Not chkUseDefaultPrinter.Checked Then
                    If Not SelectPrinter() Then Exit Sub
                Else
                    SetDefaultPrinter()
                End If

                ' Downloads everything first without its completion dialog. Its Finally re-enables
                ' the buttons, which is why they are disabled again right after.
                If chkDownload.Checked Then
                    DownloadAllFiles(False)
                    StatusBarPanel1.Text = "File to printer: 0"
                End If
                EnableButtons(False)
                ' Jobs go out in InvoiceNo order. The download above ran before this sort, and the
                ' sort stays on the view, so the grid is reordered as well.
                theView.Sort = "InvoiceNo"
                Dim i As Integer
                Dim aFile As String
                For Each theDRV As DataRowView In theView
                    If _IsPreviewMode Then
                        aFile = DocGenSystem.RetrievePreviewInvoice(CInt(theDRV.Item("JobID")), CStr(theDRV.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, False)
                    Else
                        aFile = DocGenSystem.RetrieveInvoice(CInt(theDRV.Item("JobID")), CStr(theDRV.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, False)
                    End If
                    ' Each file is sent to the printer and followed by a pause. With 3 invoices
                    ' and a 5-second pause, the waits are 10 s, 5 s and 5 s.
                    PrintDoc(aFile)
                    i += 1
                    StatusBarPanel1.Text = "File to printer:" & i
                Next
            Catch ex As System.IO.FileNotFoundException
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Please request to generate all invoices first", "Invoice File Not Found on Server", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Please try again or contact your local support team", "Print Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Finally
                StatusBarPanel1.Text = "No of Invoice Ready:" & theView.Count
                EnableButtons(True)
            End Try
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Retrieves the current row's invoice to a local path and opens it with the application
    ''' Windows associates with that file type.
    ''' </summary>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        If Me.dgInvoice.CurrentRowIndex > -1 And Me.cboReport.SelectedIndex > -1 And Me.dgInvoice.CurrentRowIndex > -1 Then

            Try
                Dim theDR As DataRow = Me.theView.Item(dgInvoice.CurrentRowIndex).Row
                _Report = CType(_ReportList(cboReport.SelectedIndex), DocGenLib.DocTemplate)
                Dim aFile As String
                If _IsPreviewMode Then
                    aFile = DocGenSystem.RetrievePreviewInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, False)
                Else
                    aFile = DocGenSystem.RetrieveInvoice(CInt(theDR.Item("JobID")), CStr(theDR.Item("InvoiceNo")), CurrentSite.SiteID, CStr(cboPeriod.SelectedItem), _Report, False)
                End If
                System.Diagnostics.Process.Start(aFile)
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbCrLf & "Failed to open file. Please try again or contact your local support team", "Could not open file", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Try

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' With no printers it shows a message and returns False. With exactly one it returns True
    ''' without asking. With more, it returns True only when frmSelectPrinter's DialogResult is OK
    ''' after ShowPrinterList returns.
    ''' </summary>
    Private Function SelectPrinter() As Boolean
        If Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            OTIISMessageBox.Show("Printer not found. Please install printer first and try again", "Printer Not Installed", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        ElseIf Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 1 Then
            Return True
        Else
            Dim aForm As New frmSelectPrinter
            aForm.ShowPrinterList()
            If aForm.DialogResult = DialogResult.OK Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' Puts back the default printer recorded when the form was shown, if the system default now
    ''' differs.
    ''' </summary>
    Private Sub frmPrintInvoice_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        SetDefaultPrinter()
    End Sub

    ''' <summary>
    ''' Does nothing when no default was recorded or the current default already matches. Otherwise
    ''' it sets the recorded printer through the WScript.Network COM object, which is late-bound via
    ''' CreateObject.
    ''' </summary>
    Private Sub SetDefaultPrinter()

        Dim aDoc As New System.Drawing.Printing.PrintDocument
        If Not _DefaultPrinter Is Nothing Then
            If aDoc.PrinterSettings.PrinterName <> _DefaultPrinter Then
                Dim objNetwork As Object = CreateObject("WScript.Network")
                objNetwork.SetDefaultPrinter(_DefaultPrinter)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggling the checkbox either way restores the recorded default printer.
    ''' </summary>
    Private Sub chkUseDefaultPrinter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseDefaultPrinter.CheckedChanged
        SetDefaultPrinter()
    End Sub

    ''' <summary>
    ''' The shell print verb makes the file's associated application print it to the current default
    ''' printer. ShellExecute returns without waiting for printing to finish, after which
    ''' PausePrintJob blocks before the next job.
    ''' </summary>
    Private Sub PrintDoc(ByVal FileToPrint As String)
        ShellExecute(1, "print", FileToPrint, "", "C:\", 1)
        PausePrintJob()
    End Sub

    ''' <summary>
    ''' Binds to the ANSI entry point ShellExecuteA, so the string arguments are passed as ANSI
    ''' text.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' The first job after Print All always waits 10000 ms. Later jobs wait the chosen seconds
    ''' times 1000 ms, for example 15 gives 15000 ms, and only when pausing is on. Thread.Sleep runs
    ''' on the UI thread, so the form does not respond during the wait.
    ''' </summary>
    Private Sub PausePrintJob()
        If _FirstPrint Then
            System.Threading.Thread.Sleep(10000)
            _FirstPrint = False
        Else
            If Me.chkPause.Checked Then
                System.Threading.Thread.Sleep(1000 * CInt(cboSecond.SelectedItem))
            End If
        End If

    End Sub

End Class
