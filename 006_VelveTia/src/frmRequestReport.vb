' A Windows form for finding report templates and submitting a report generation request. The Show
' methods fill the language, country and output format boxes. Changing the country or language,
' pressing Search, or pressing Enter in the criteria box runs LoadView, which rebinds the grid to
' a DataView of templates. Clicking Request or double-clicking a row runs ValidateEntry, which
' caches the chosen row's template in _Report. It then collects parameters through
' ReportRequestManager and passes them to DocGenSystem.RequestReport. Grid row indices are only
' meaningful against theView, and _Report must be set before the request is sent.
Imports DocGenLib
Imports ElmeZo.Exceptions
Imports OTIISSystemLib
Imports System.Web.Services.Protocols
Imports DocGenDBLib

Partial Public Class frmRequestReport

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Properties "

    ''' <summary>
    ''' The combo items are added in theSystem.Languages order, so the selected index maps straight
    ''' to that collection; with no selection this returns Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex > -1 Then Return CType(theSystem.Languages(cboLanguage.SelectedIndex), Language) Else Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' The index is read from _CountryList, which LoadCountryList fills in the same order as the
    ''' combo items.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex > -1 Then Return CType(_CountryList.Item(cboCountry.SelectedIndex), Country) Else Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Index 1 gives Xls Or Sync; index 0 and no selection (-1) both fall through to Doc Or Sync.
    ''' Every choice keeps the Sync flag.
    ''' </summary>
    Private ReadOnly Property SelectedExtType() As DocGenExtensionType
        Get
            Dim iExtType As DocGenExtensionType = DocGenExtensionType.Doc Or DocGenExtensionType.Sync
            Select Case cboExtension.SelectedIndex
                Case 1
                    iExtType = DocGenExtensionType.Xls Or DocGenExtensionType.Sync
                Case Else
                    iExtType = DocGenExtensionType.Doc Or DocGenExtensionType.Sync
            End Select

            Return iExtType
        End Get
    End Property

#End Region

#Region " Member views "

    ''' <summary>
    ''' The grid is bound to this view, so CurrentRowIndex is used as an index into it.
    ''' </summary>
    Dim theView As DataView
    Private _CountryList As ArrayList

    ''' <summary>
    ''' Set by ValidateEntry from the grid's current row and read by btnRequest_Click when the
    ''' request is sent.
    ''' </summary>
    Private _Report As DocTemplate

#End Region

#Region " Display method "

    ''' <summary>
    ''' Languages are loaded before countries. The language selection fires LoadView while no
    ''' country is selected yet, so that call exits early. The default country selection then does
    ''' the first real load.
    ''' </summary>
    Friend Sub ShowRequestSingleReport()
        Me.txtCriteria.Text = String.Empty
        LoadLanguage()
        LoadCountryList()
        LoadOutputFormat()
        StatusBarPanel2.Text = "O.T.I.I.S -Report Generation-"
        Me.MdiParent.Cursor = Cursors.Default
        Me.Show()
        Me.btnRequest.Focus()
    End Sub

    ''' <summary>
    ''' Does the same loading as ShowRequestSingleReport, but leaves the parent cursor and the focus
    ''' as they are.
    ''' </summary>
    Friend Sub ShowRequestBatchReport()
        Me.txtCriteria.Text = String.Empty
        LoadLanguage()
        LoadCountryList()
        LoadOutputFormat()
        StatusBarPanel2.Text = "O.T.I.I.S -Report Generation-"
        Me.Show()
    End Sub
#End Region


#Region " Search criteria "

    Private Sub LoadCountryList()

        ' only to load countries which can this user access
        _CountryList = CurrentUser.GetAvailablecountries
        ' Clearing the items resets the selection to -1, so SelectedCountry returns Nothing until
        ' a country is chosen again.
        cboCountry.Items.Clear()
        For Each theCountry As Country In _CountryList
            cboCountry.Items.Add(theCountry.Description)
        Next

        ' default set to current user's country
        cboCountry.SelectedItem = CurrentSite.Country.Description


        ' A user with no accessible countries gets a disabled box, so LoadView never gets past its
        ' country check.
        If cboCountry.Items.Count <= 0 Then
            cboCountry.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The item order here is the index order that SelectedExtType decodes: Doc is 0 and Xls is 1.
    ''' </summary>
    Private Sub LoadOutputFormat()
        cboExtension.Items.Add(DocGenExtensionType.Doc.ToString)
        cboExtension.Items.Add(DocGenExtensionType.Xls.ToString)
        cboExtension.SelectedIndex = 0
    End Sub

    Private Sub LoadLanguage()

        cboLanguage.Items.Clear()
        For Each thelanguage As Language In theSystem.Languages
            cboLanguage.Items.Add(thelanguage.LanguageName)
        Next

        ' Setting the index fires cboLanguage_SelectedIndexChanged, which calls LoadView.
        If cboLanguage.Items.Count > 0 Then cboLanguage.SelectedIndex = 0

    End Sub


    Private Sub LoadView()
        ' Both a language and a country are needed to build the query.
        If SelectedLanguage Is Nothing Then Exit Sub
        If SelectedCountry Is Nothing Then Exit Sub

        Try
            ' The country code is set on DocGenSystem before the template list is fetched.
            DocGenSystem.CountryCode = Me.SelectedCountry.CountryCode
            theView = DocGenSystem.GetAllReportTemplates(Me.txtCriteria.Text.Trim(), Me.SelectedLanguage.LanguageCode, DocGenRequestType.Report, CurrentUser.GetReportAccessible())
            dgReportTemplate.DataSource = theView
            StatusBarPanel1.Text = "No of available reports:" & theView.Count
        Catch ex As Exception
            LogErr(ex.ToString())
            OTIISMessageBox.Show(ex.Message, "Could not load the report list", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

#Region " Search criteria handler "

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadView()
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then LoadView()
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then LoadView()
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        If cboLanguage.SelectedIndex > -1 Then LoadView()
    End Sub

#End Region

#End Region

#Region " Report Selection "

    Private Sub dgReportTemplate_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgReportTemplate.CurrentCellChanged
        If dgReportTemplate.CurrentRowIndex > -1 Then
            ' Selects the whole row of the clicked cell, so the highlighted row is the one the
            ' request will use.
            dgReportTemplate.Select(dgReportTemplate.CurrentRowIndex)
        End If
    End Sub

#End Region

#Region " Button handler "

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid, so double-clicking a row works like pressing
    ''' Request.
    ''' </summary>
    Private Sub btnRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequest.Click, dgReportTemplate.DoubleClick

        If Me.ValidateEntry = False Then Exit Sub

        ' The manager gets its own DocTemplate built from the same row that ValidateEntry cached
        ' in _Report.
        Dim theFrm As New ReportRequestManager(New DocTemplate(CType(theView(Me.dgReportTemplate.CurrentRowIndex).Row, DocGenDBLib.DocGenData.DocTemplate_tblRow)))
        ' Nothing is submitted unless the parameter form reports OK.
        If theFrm.DialogResult <> DialogResult.OK Then Exit Sub

        Dim obParams As DocGenLib.DocGenWebReference.DGParameter() = theFrm.Params

        Try
            ' The title and ID come from _Report, so this call relies on ValidateEntry having run
            ' just before.
            Dim iRqstNo As String = DocGenSystem.RequestReport(CurrentUser.Username, Me._Report.DocumentTitle, Me._Report.DocumentID, OTIISSystemLib.Globals.OTIISServerTime, obParams, SelectedExtType)
            OTIISMessageBox.Show("Request has been successfully submitted." + System.Environment.NewLine + "REPORT GENERATION " + System.Environment.NewLine + "Your Request No is : " + iRqstNo, "REQUEST DOCUMENT GENERATION", MessageBoxButtons.OK, _
                          MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ' After a successful submit, the listener form under the MDI parent is refreshed.
            Globals.RefreshDocGenListner(GetType(frmDocGenListener), Me.MdiParent)

        Catch ex As SoapException
            LogErr(ex.ToString())
            OTIISMessageBox.Show("Request Failed. Server might be too busy, please try again later.", "Server too busy", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            LogErr(ex.ToString())
            OTIISMessageBox.Show(ex.Message, "Error in requesting auto document generation", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Function ValidateEntry() As Boolean
        If dgReportTemplate.CurrentRowIndex <= -1 Then
            StatusBarPanel1.Text = "No document has been selected"
            Return False
        ElseIf cboExtension.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select output format"
            Return False
        Else
            ' CurrentRowIndex is -1 when no row is current, which the first check rules out before
            ' the view is indexed here.
            _Report = New DocTemplate(CType(Me.theView(Me.dgReportTemplate.CurrentRowIndex).Row, DocGenDBLib.DocGenData.DocTemplate_tblRow))
            Return True
        End If
    End Function

#End Region

End Class
