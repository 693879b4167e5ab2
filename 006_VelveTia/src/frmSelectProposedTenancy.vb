' Lists the current site's proposed tenancies in a grid, filtered by date range, search text and
' language, and lets the user preview one, review it in a wizard, or request a Word tenancy
' agreement for it. ShowProposedTenancy must run first: it fills the language list, sets default
' dates, loads theView and only then attaches the date and language handlers. theView holds the
' loaded list, is replaced on every search, and grid row indexes are resolved against it. A
' document request picks a template by language, fills its parameters with the proposal number,
' submits it through DocGenSystem and opens a listener window if none is open.
Option Explicit On

Imports OTIISSystemLib
Imports ValbeRel.CustomControl.DataGridFormat
Imports DocGenLib

Public Class frmSelectProposedTenancy

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private theView As ProposedTenancyView
    Private DBFieldNameTenancyProposalNo As String = "TenancyProposalNo"
    Private _MyReportTemplates As System.Collections.ArrayList

    ''' <summary>
    ''' Gives the tenancy behind the grid's current row, or Nothing when no row is current or
    ''' loading fails after a warning. Every read fetches through theView again, so repeated reads
    ''' repeat the lookup.
    ''' </summary>
    Private ReadOnly Property SelectedProposedTenancy() As ProposedTenancy
        Get
            If dgProposedTenancy.CurrentRowIndex <= -1 Then Return Nothing
            Try
                Me.Cursor = Cursors.WaitCursor
                Return theView.GetProposedTenancy(dgProposedTenancy.CurrentRowIndex)
            Catch ex As Exception
                OTIISMessageBox.Show("Failed to load proposed tenancy data, please try again later", "Failed to load data", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Return Nothing
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Fetched on first use for the site's country and cached for the life of the form.
    ''' </summary>
    Private ReadOnly Property MyReportTemplates() As System.Collections.ArrayList
        Get
            If _MyReportTemplates Is Nothing Then
                _MyReportTemplates = DocGenSystem.GetAllTenancyAgreementTemplates(CurrentSite.Country.CountryCode)
            End If
            Return _MyReportTemplates

        End Get
    End Property


    ''' <summary>
    ''' The combo's language wins; otherwise the selected tenancy's language code is turned into
    ''' upper-case text. The first template whose code equals it is returned, or Nothing if none
    ''' matches.
    ''' </summary>
    Private Function GetReportTemplate() As DocGenLib.DocTemplate
        Dim _LanagageCode As String = Nothing
        If Not SelectedLanguage Is Nothing Then
            _LanagageCode = SelectedLanguage.LanguageCode
        ElseIf Not SelectedProposedTenancy Is Nothing Then
            Dim _LanguageCode As OTIISLanguage = SelectedProposedTenancy.LanguageCode
            _LanagageCode = _LanguageCode.ToString.ToUpper

        End If


        For Each _Template As DocTemplate In MyReportTemplates
            If _Template.LanguageCode = _LanagageCode Then Return _Template
        Next
        Return Nothing
    End Function

#Region "view.SelectedLanguage"
    ''' <summary>
    ''' Index 0 is the "View All" entry, so it and no selection (-1) give Nothing. Index n maps to
    ''' Languages(n - 1), matching the order LoadLanguage added them; for example, index 2 gives
    ''' Languages(1).
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex <= 0 Then Return Nothing

            Return CType(theSystem.Languages(cboLanguage.SelectedIndex - 1), Language)
        End Get
    End Property
#End Region

    Friend Sub ShowProposedTenancy()
        LoadLanguage()
        sbpProposedTenancy.Text = String.Empty
        txtCriteria.Text = String.Empty
        ' The default window runs from 14 days ago to the start of tomorrow, so records dated
        ' today fall inside it.
        dtpFrom.Value = Today.AddDays(-14)
        dtpTo.Value = (Today.AddDays(1)).Date
        Try
            MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor
            LoadProposedTenancyView()
        Catch ex As Exception
            OTIISMessageBox.Show("Failed to load tenancy data from server. It maybe too busy, please try again later.", "Faild to load data", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            ' After a failed load the handlers stay detached and the form is not shown.
            Exit Sub
        Finally
            MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
        ' These are attached after the first load, so setting the dates and combo index above does
        ' not trigger extra reloads.
        AddHandler dtpFrom.ValueChanged, AddressOf RefreshProposedTenancyList
        AddHandler dtpTo.ValueChanged, AddressOf RefreshProposedTenancyList
        AddHandler cboLanguage.SelectedIndexChanged, AddressOf cboLanguage_SelectedIndexChanged
        Show()
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Applies the language to the existing view without fetching from the site again.
        theView.Language = SelectedLanguage
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then LoadProposedTenancyView()
    End Sub

    Private Sub RefreshProposedTenancyList(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadProposedTenancyView()
    End Sub

    Private Sub dgProposedTenancy_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProposedTenancy.CurrentCellChanged
        ' Highlights the whole row of whichever cell became current.
        If dgProposedTenancy.CurrentRowIndex > -1 Then dgProposedTenancy.Select(dgProposedTenancy.CurrentRowIndex)
    End Sub

    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        cboLanguage.Items.Add("- View All - ")
        For Each _Language As Language In theSystem.Languages
            cboLanguage.Items.Add(_Language.LanguageName)
        Next
        ' Runs before the language handler is attached, so it starts on "View All" without
        ' filtering.
        cboLanguage.SelectedIndex = 0
    End Sub

    Private Sub LoadProposedTenancyView()
        ' Replaces theView, so grid row indexes from now on refer to this new list.
        theView = CurrentSite.GetAllProposedTenancy(dtpFrom.Value, dtpTo.Value, txtCriteria.Text)
        theView.Language = SelectedLanguage
        dgProposedTenancy.DataSource = theView
        sbpProposedTenancy.Text = "No of Proposed Tenancy Agreement:" & theView.Count
    End Sub

    Private Function GetDocParams(ByVal DocTemplate As DocGenLib.DocTemplate) As ArrayList
        Dim _Result As New ArrayList
        ' Only parameters whose database field matches TenancyProposalNo, ignoring case, are
        ' filled; every other parameter is left out of the request.
        For Index As Integer = 0 To DocTemplate.DocParamInfoCount - 1
            Dim DocParamInfo As DocGenLib.DocParamInfo = DocTemplate.GetDocParamInfo(Index)

            If DocParamInfo.DBFieldName.ToUpper = DBFieldNameTenancyProposalNo.ToUpper Then
                Dim DgParam As New DocGenLib.DocGenWebReference.DGParameter
                DgParam.Param = DocParamInfo.ParamName
                DgParam.ParamValue = SelectedProposedTenancy.TenancyProposalNo
                _Result.Add(DgParam)
            End If

        Next

        Return _Result
    End Function

    Private Sub RequestDocument(ByVal DocTemplate As DocGenLib.DocTemplate)
        Dim DocParams As ArrayList = GetDocParams(DocTemplate)
        ' With no matching parameters the upper bound is -1, which gives an empty array.
        Dim DocParamsArray(DocParams.Count - 1) As DocGenLib.DocGenWebReference.DGParameter
        For i As Integer = 0 To DocParams.Count - 1
            DocParamsArray(i) = CType(DocParams(i), DocGenLib.DocGenWebReference.DGParameter)
        Next

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The returned request ID is not used again; the request asks for Word output stamped
            ' with the current time.
            Dim _RequestID As Integer = DocGenSystem.RequestReport(CurrentUser.Username, DocTemplate.DocumentTitle, DocTemplate.DocumentID, Now, DocParamsArray, DocGenLib.DocGenExtensionType.WORD)

        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Error occured while requesting the tenancy agreement report." & vbCrLf & "Please report to the problem to your local IT support team", "Error - saving tenancy agreement", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try

        ' A listener is opened only if none already exists under this MDI parent.
        If Not IsFormOpen(GetType(frmDocGenListener), MdiParent) Then

            Dim _frmDocGenListener As New frmDocGenListener
            _frmDocGenListener.MdiParent = MdiParent
            _frmDocGenListener.ShowRequests()
        End If

    End Sub

#Region " Close"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

#Region "view.ShowProposedTenancyDetails"
    ''' <summary>
    ''' Double-clicking the grid does the same as the View button.
    ''' </summary>
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click, dgProposedTenancy.DoubleClick
        If dgProposedTenancy.CurrentRowIndex > -1 Then
            Dim frm As frmPreviewProposedTenancy = New frmPreviewProposedTenancy
            frm.MdiParent = Me.MdiParent
            frm.ShowTenancyProposal(theView.GetProposedTenancy(dgProposedTenancy.CurrentRowIndex))
        End If

    End Sub
#End Region

    Private Sub btnRequestDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequestDoc.Click
        Try

            ' Disabled to block repeat clicks while the request runs; Finally re-enables it on
            ' every exit, including the early ones.
            btnRequestDoc.Enabled = False
            If SelectedProposedTenancy Is Nothing Then Exit Sub

            Dim _DocTemplate As DocGenLib.DocTemplate = GetReportTemplate()
            If _DocTemplate Is Nothing Then
                ' The message names the tenancy's own language, even when the template was chosen
                ' by the combo's language.
                OTIISMessageBox.Show("The template for tenancy agreement in " & theSystem.GetLanguageByID(SelectedProposedTenancy.LanguageCode).LanguageName & " was not found.Please contact your local support for more details.", "Document Template not found", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            RequestDocument(_DocTemplate)
        Finally
            btnRequestDoc.Enabled = True
        End Try
    End Sub

    Private Sub btnReview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReview.Click
        ' Opens the wizard in review mode for the current row's tenancy.
        If dgProposedTenancy.CurrentRowIndex <= -1 Then Exit Sub
        Dim _ProposedTenancy As ProposedTenancy = theView.GetProposedTenancy(dgProposedTenancy.CurrentRowIndex)
        Dim frm As New frmProposedTenancyWizard
        frm.MdiParent = MdiParent
        frm.ShowWizardReview(_ProposedTenancy)

    End Sub
End Class
