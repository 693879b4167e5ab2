' Lets a user choose a language, a category and a document template, pick a client, and submit an
' automatic document generation request. ShowDocuments clears the client fields and fills both
' combo boxes. Their SelectedIndexChanged handlers store the chosen language or category and call
' LoadView, which rebuilds the template grid's DataView. The client is resolved from its code when
' the text box is validated or picked through the search dialog. On request, ValidateEntry
' resolves the client again and builds the template from the selected grid row before
' DocGenSystem.RequestDocument is called.
Imports DocGenLib
Imports OTIISSystemLib
Imports OTIISDBLib

Public Class frmRequestDocument

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The DataView bound to dgDocument. Grid row indexes are used to index it in ValidateEntry.
    ''' </summary>
    Private theView As DataView
    Private _Language As OTIISSystemLib.Language
    Private _Category As Category
    Private _Doc As DocTemplate
    Private _Client As OTIISSystemLib.Client

    Private _SiteList As ArrayList

#Region " Display "

    ''' <summary>
    ''' Entry point for showing the form. Filling the combo boxes raises their SelectedIndexChanged
    ''' events, so the grid is loaded before the form appears.
    ''' </summary>
    Friend Sub ShowDocuments()

        Me.txtClient.Text = String.Empty
        Me.txtClientName.Text = String.Empty

        Call LoadLanguage()
        Call LoadCategoryList()
        Me.txtFreeText.Text = String.Empty
        Me.StatusBarPanel1.Text = "Please select a document to be generated"
        Me.StatusBar1.Panels(1).Text = "O.T.I.I.S -Auto Document Generation-"

        Me.Show()
        txtClient.Focus()

    End Sub

    ''' <summary>
    ''' Combo box positions match theSystem.Languages positions because the names are added in
    ''' collection order. The language handler relies on this when it indexes the collection with
    ''' SelectedIndex.
    ''' </summary>
    Private Sub LoadLanguage()

        Dim theLanguage As OTIISSystemLib.Language
        Me.cboLanguage.Items.Clear()

        For Each theLanguage In theSystem.Languages
            Me.cboLanguage.Items.Add(theLanguage.LanguageName)
        Next theLanguage

        If Me.cboLanguage.Items.Count > 0 Then
            Me.cboLanguage.SelectedIndex = 0
            Me._Language = theSystem.Languages.Item(0)
        End If

    End Sub

    ''' <summary>
    ''' Only the first three categories are listed. For example, with CategoryCount = 5, indexes 0,
    ''' 1 and 2 are added, and the loop exits when iLoop reaches 3.
    ''' </summary>
    Private Sub LoadCategoryList()

        Dim iLoop As Integer
        Dim theCategory As Category
        Me.cboCategory.Items.Clear()
        For iLoop = 0 To DocGenSystem.CategoryCount - 1
            theCategory = DocGenSystem.GetCategory(iLoop)
            ' The category is fetched before this check, so GetCategory also runs once for index 3
            ' when at least four categories exist.
            If iLoop + 1 > 3 Then
                Exit For
            Else
                Me.cboCategory.Items.Add(theCategory.Description)
            End If
        Next

        If Me.cboCategory.Items.Count > 0 Then
            Me.cboCategory.SelectedIndex = 0
            Me._Category = DocGenSystem.GetCategory(0)
        End If

    End Sub

    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged

        ' Combo index equals category index because categories are added in order from 0.
        Me._Category = DocGenSystem.GetCategory(Me.cboCategory.SelectedIndex)

        Call LoadView()

    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged

        Me._Language = theSystem.Languages.Item(Me.cboLanguage.SelectedIndex)

        Call LoadView()

    End Sub

    ''' <summary>
    ''' Disposes the previous view, then picks a GetAllDocTemplates overload by which filters are
    ''' set. Every filtered overload limits results to AutoOnly templates for the current site's
    ''' country. Only the no-filter branch omits those arguments.
    ''' </summary>
    Private Sub LoadView()

        If Not theView Is Nothing Then theView.Dispose()

        If Me._Category Is Nothing Then

            If Me._Language Is Nothing Then
                theView = DocGenSystem.GetAllDocTemplates()
            Else
                theView = DocGenSystem.GetAllDocTemplates(Me._Language.LanguageCode, DocGenLib.DocGenRequestType.AutoOnly, CurrentSite.Country.CountryCode)

            End If

        Else

            If Me._Language Is Nothing Then
                theView = DocGenSystem.GetAllDocTemplates(Me._Category.CategoryID, DocGenLib.DocGenRequestType.AutoOnly, CurrentSite.Country.CountryCode)
            Else
                theView = DocGenSystem.GetAllDocTemplates(Me._Category.CategoryID, Me._Language.LanguageCode, DocGenLib.DocGenRequestType.AutoOnly, CurrentSite.Country.CountryCode)
            End If

        End If

        Me.dgDocument.DataSource = theView

    End Sub

    ''' <summary>
    ''' Selects the whole row of the current cell so the chosen template is visibly highlighted.
    ''' </summary>
    Private Sub dgDocument_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDocument.CurrentCellChanged
        If Me.dgDocument.CurrentRowIndex > -1 Then
            Me.dgDocument.Select(Me.dgDocument.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click

        Dim theForm As New frmSelectClient
        ' The trimmed client text is passed to the search dialog, which is shown before its
        ' DialogResult is read.
        theForm.ShowAllClientsDialog(Me.txtClient.Text.Trim)

        If theForm.DialogResult = Windows.Forms.DialogResult.OK Then
            Me._Client = theForm.Client
            Me.txtClient.Text = theForm.Client.ClientCode
            Me.txtClientName.Text = theForm.Client.CompanyName
        End If
        theForm.Dispose()
        Me.txtClient.Focus()


    End Sub

    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        Me.txtClient.Text = Me.txtClient.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Alt+Z and F5 both open the client search, the same as clicking the search button.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown

        If e.KeyCode = Keys.Z And e.Alt = True Then
            Call btnSearchClient_Click(sender, e)
        End If

        If e.KeyCode = Keys.F5 Then
            Call btnSearchClient_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' An empty code skips the lookup and leaves _Client as it was. An unknown code sets e.Cancel,
    ''' which keeps focus in the text box until the user enters a valid code.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating

        If Me.txtClient.Text.Trim.Length <> 0 Then
            Me._Client = CurrentSite.GetClientByCode(Me.txtClient.Text.Trim)
            If Me._Client Is Nothing = True Then
                Me.StatusBarPanel1.Text = "Client not found in the system"
                Me.txtClient.SelectAll()
                e.Cancel = True
                Exit Sub
            Else
                Me.txtClientName.Text = Me._Client.CompanyName
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Close is followed by Dispose, so the form cannot be shown again after Cancel.
        Me.Close()
        Me.Dispose()

    End Sub

#End Region

#Region " Request "

    ''' <summary>
    ''' Also handles a double-click on the grid, so double-clicking a template submits the request
    ''' directly.
    ''' </summary>
    Private Sub btnRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequest.Click, dgDocument.DoubleClick

        If Me.ValidateEntry = True Then
            Try
                ' The server time and the client's company name are passed along with the
                ' template, user, client and free text. The returned ID is shown to the user as
                ' the request number.
                Dim DocumentGenerationID As String = DocGenSystem.RequestDocument(Me._Doc.DocumentID, CurrentUser.Username, Me._Client.ClientID, Me.txtFreeText.Text, OTIISServerTime, Me._Client.CompanyName)
                OTIISMessageBox.Show("Request has been successfully submitted." & Chr(13) & Chr(10) & "AUTO DOCUMENT GENERATION " & Chr(13) & Chr(10) & "Your Request No is : " & DocumentGenerationID, "REQUEST DOCUMENT GENERATION", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                ' Any failure is logged in full, and the user sees a generic message while the
                ' form stays open.
                LogErr(ex.ToString)
                Call OTIISMessageBox.Show("Error in requesting auto document generation." & Chr(13) & Chr(10) & "Please report this error to O.T.I.I.S support team.", "Error in DocGen", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: a row must be selected, then the client code must resolve. Only
    ''' then is the template built, so _Client and _Doc are both set when this returns True.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If Me.dgDocument.CurrentRowIndex = -1 Then
            Me.StatusBarPanel1.Text = "No document has been selected"
            Return False
        Else

            ' The client is looked up again here, because validation may not have run on txtClient
            ' before a grid double-click.
            Me._Client = CurrentSite.GetClientByCode(Me.txtClient.Text.Trim)
            If Me._Client Is Nothing = True Then
                Me.StatusBarPanel1.Text = "Client not found in the system"
                Me.txtClient.SelectAll()
                Me.txtClient.Focus()
                Return False
            Else

                ' Wraps the typed data row behind the view row at the grid's current index in a
                ' new DocTemplate.
                Me._Doc = New DocTemplate(CType(Me.theView.Item(Me.dgDocument.CurrentRowIndex).Row, DocGenDBLib.DocGenData.DocTemplate_tblRow))

                If Me._Doc Is Nothing = True Then
                    Me.StatusBarPanel1.Text = "Document not found in the system"
                    Return False
                Else
                    Return True
                End If

            End If


        End If
    End Function

#End Region

End Class
