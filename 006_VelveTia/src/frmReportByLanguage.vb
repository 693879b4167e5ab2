' Modal dialog for picking a language, used in two ways. ShowLanguage opens it in LanguageOnly
' mode, where the caller reads the choice afterwards through SelectedLanguage;
' ShowReportByLanguage opens it in ReportRequest mode with a document template and a caller-owned
' parameter list. On OK in ReportRequest mode, a language ID parameter and a country code
' parameter are appended for each matching template parameter name. Language lookups go through
' theSystem.Languages by combo index, which depends on the combo being filled in that collection's
' enumeration order.
Imports DocGenLib
Imports System.Web.Services.Protocols
Imports System.Collections
Imports SASPExceptionLib
Imports Xceed.Grid


Public Class frmReportByLanguage
    Private Enum Mode
        LanguageOnly
        ReportRequest
    End Enum

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Class Member Declarations"
    Private _Report As DocGenLib.DocTemplate
    Private _DocParamArr As ArrayList
    Private _LanguageList As ArrayList
    ''' <summary>
    ''' Decides whether OK only closes the form or also writes report parameters.
    ''' </summary>
    Private CurrentMode As Mode
#End Region

#Region "Class Properties"
    Friend ReadOnly Property SelectedLanguage() As OTIISSystemLib.Language
        Get
            ' Returns Nothing when no item is selected; otherwise maps the combo index straight
            ' into theSystem.Languages, so the result is only meaningful after LoadLangauge has
            ' run.
            If Me.cboLanguage.SelectedIndex <= -1 Then
                Return Nothing
            Else
                Return theSystem.Languages.Item(Me.cboLanguage.SelectedIndex)
            End If
        End Get
    End Property
#End Region

#Region "Members"
    Friend Sub ShowLanguage()
        ' _Report and _DocParamArr stay unset in this mode, which is why btnOK must skip the
        ' parameter methods.
        CurrentMode = Mode.LanguageOnly
        LoadLangauge()

        Me.Text = "O.T.I.I.S - Select Language -"
        Me.StatusBarPanel1.Text = String.Empty
        Me.ShowDialog()
    End Sub
    Friend Sub ShowReportByLanguage(ByVal Arr As ArrayList, ByVal Report As DocGenLib.DocTemplate)
        CurrentMode = Mode.ReportRequest
        _Report = Report
        _DocParamArr = Arr
        LoadLangauge()

        Me.Text = "O.T.I.I.S - " & _Report.DocumentTitle & " -"
        Me.StatusBarPanel1.Text = String.Empty
        Me.ShowDialog()
    End Sub
    Private Sub LoadLangauge()
        Dim tmpLanguage As OTIISSystemLib.Language
        Me.cboLanguage.Items.Clear()
        _LanguageList = New ArrayList

        ' Combo items are added in enumeration order, so combo item i corresponds to
        ' theSystem.Languages item i.
        For Each tmpLanguage In theSystem.Languages
            _LanguageList.Add(tmpLanguage)
            Me.cboLanguage.Items.Add(tmpLanguage.LanguageName)
        Next

        ' The first language is preselected, so ValidateEntry fails only when the system has no
        ' languages.
        If Me.cboLanguage.Items.Count > 0 Then
            Me.cboLanguage.SelectedIndex = 0
        End If
    End Sub
    Private Sub SetLanguageIDParam()
        Dim i As Int32
        Dim theDocParamInfo As DocGenLib.DocParamInfo
        Dim tmpParam As DocGenLib.DocGenWebReference.DGParameter

        With _Report
            For i = 0 To .DocParamInfoCount - 1
                theDocParamInfo = .GetDocParamInfo(i)
                ' The match ignores case, and the template's own spelling of the name is sent;
                ' with no matching parameter nothing is added.
                If theDocParamInfo.ParamName.ToUpper = "@languageID".ToUpper Then
                    '=== add parameter to array ============================
                    tmpParam = New DocGenLib.DocGenWebReference.DGParameter
                    tmpParam.Param = theDocParamInfo.ParamName
                    ' LanguageID is converted to Integer before String so the parameter carries
                    ' plain decimal text.
                    tmpParam.ParamValue = CStr(CInt(theSystem.Languages.Item(Me.cboLanguage.SelectedIndex).LanguageID))
                    _DocParamArr.Add(tmpParam)
                End If
            Next
        End With
    End Sub
    Private Sub SetCountryCodeParam()
        Dim i As Int32
        Dim theDocParamInfo As DocGenLib.DocParamInfo
        Dim tmpParam As DocGenLib.DocGenWebReference.DGParameter

        With _Report
            For i = 0 To .DocParamInfoCount - 1
                theDocParamInfo = .GetDocParamInfo(i)
                If theDocParamInfo.ParamName.ToUpper = "@CountryCode".ToUpper Then
                    '=== add parameter to array ============================
                    tmpParam = New DocGenLib.DocGenWebReference.DGParameter
                    tmpParam.Param = theDocParamInfo.ParamName
                    ' The country code comes from the current site, not from any choice made on
                    ' this form.
                    tmpParam.ParamValue = CurrentSite.Country.CountryCode
                    _DocParamArr.Add(tmpParam)
                End If
            Next
        End With
    End Sub
#End Region

#Region "UI Events"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            If CurrentMode = Mode.LanguageOnly Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Else
                ' Language is added before country code, so they follow in that order after
                ' whatever the caller's list already holds.
                SetLanguageIDParam()
                SetCountryCodeParam()
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub
#End Region

#Region "Support Methods"
    Private Function ValidateEntry() As Boolean
        If Me.cboLanguage.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "Please select language"
            cboLanguage.Focus()
            Return False
        End If
        Return True
    End Function
#End Region
End Class
