' Lets a user pick an enquiry book and a document template, then submits a request to generate
' that document. ShowDocuments clears the inputs and fills the language and category lists. A
' selection change in either list rebuilds the template DataView that is bound to dgDocument. The
' enquiry book comes either from the search dialog or from validating the typed reference number,
' and both paths store it in _EnquiryBook. On request, ValidateEntry reloads the book from the
' typed reference and builds _Doc from the selected grid row before DocGenSystem.RequestDocument
' is called.
Imports OTIISSystemLib
Public Class frmRequestEnquiryDocument
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Template view bound to dgDocument; ValidateEntry reads the row at the grid's CurrentRowIndex
    ''' from it, so it must stay the view the grid shows.
    ''' </summary>
    Dim theView As DataView
    Dim _Language As Language
    Dim _Category As DocGenLib.Category
    Dim _Doc As DocGenLib.DocTemplate
    ''' <summary>
    ''' Set by the search dialogs or by validation, but always reloaded from the typed reference
    ''' number in ValidateEntry before a request.
    ''' </summary>
    Dim _EnquiryBook As EnquiryBook

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Languages are loaded before categories; setting SelectedIndex in each loader raises
    ''' SelectedIndexChanged, so LoadView runs and the grid ends up filtered by the first language
    ''' and first category.
    ''' </summary>
    Friend Sub ShowDocuments()
        txtEnquiryRefNo.Text = ""
        txtClientName.Text = ""
        LoadLanguage()
        LoadCategoryList()
        txtFreeText.Text = ""
        StatusBarPanel1.Text = "Please select a document to be generated"
        StatusBarPanel2.Text = "O.T.I.I.S -Auto Document Generation-"
        Me.Show()
        txtEnquiryRefNo.Focus()
    End Sub

    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        For Each myLanguage As Language In theSystem.Languages
            cboLanguage.Items.Add(myLanguage.LanguageName)
        Next
        ' Clearing the items resets the selection to -1, so setting index 0 here always raises the
        ' change event when at least one language exists.
        If cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
            _Language = theSystem.Languages(0)
        End If
    End Sub

    Private Sub LoadCategoryList()
        Dim myCategory As DocGenLib.Category
        cboCategory.Items.Clear()
        ' Only the first three categories are listed; with five categories, indexes 0 to 2 are
        ' added and the loop exits at i = 3. Because items are added in order, a combo index
        ' equals the category index that LoadView passes to GetCategory.
        For i As Integer = 0 To DocGenSystem.CategoryCount - 1
            myCategory = DocGenSystem.GetCategory(i)
            If i + 1 <= 3 Then
                cboCategory.Items.Add(myCategory.Description)
            Else
                Exit For
            End If

        Next
        If cboCategory.Items.Count > 0 Then
            cboCategory.SelectedIndex = 0
            _Category = DocGenSystem.GetCategory(0)
        End If
    End Sub
    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged
        LoadView()
    End Sub
    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        LoadView()
    End Sub

    ''' <summary>
    ''' Picks one of four GetAllDocTemplates overloads, depending on whether the category and
    ''' language lookups returned Nothing. Every branch except the unfiltered one limits templates
    ''' to the EnquiryBook request type and the current site's country.
    ''' </summary>
    Private Sub LoadView()
        ' The previous view is disposed before a new one replaces it as the grid's data source.
        If Not theView Is Nothing Then
            theView.Dispose()
        End If

        _Category = DocGenSystem.GetCategory(cboCategory.SelectedIndex)
        _Language = theSystem.Languages(cboLanguage.SelectedIndex)
        If _Category Is Nothing Then
            If _Language Is Nothing Then
                theView = DocGenSystem.GetAllDocTemplates()
            Else
                theView = DocGenSystem.GetAllDocTemplates(_Language.LanguageCode, DocGenLib.DocGenRequestType.EnquiryBook, CurrentSite.Country.CountryCode)
            End If
        Else
            If _Language Is Nothing Then
                theView = DocGenSystem.GetAllDocTemplates(CInt(_Category.CategoryID), DocGenLib.DocGenRequestType.EnquiryBook, CurrentSite.Country.CountryCode)
            Else
                theView = DocGenSystem.GetAllDocTemplates(CInt(_Category.CategoryID), _Language.LanguageCode, DocGenLib.DocGenRequestType.EnquiryBook, CurrentSite.Country.CountryCode)
            End If
        End If
        dgDocument.DataSource = theView
    End Sub
    Private Sub dgDocument_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDocument.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row. Otherwise the whole row is
        ' highlighted, so the visible selection matches the row ValidateEntry will read.
        If dgDocument.CurrentRowIndex > -1 Then
            dgDocument.Select(dgDocument.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSearchEnquiryRefNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim theForm As New frmSearchEnquiry
        theForm.ShowAllEnquiryDialog()
        ' A result is accepted only when the dialog returns OK and the chosen book has a positive
        ' reference number.
        If theForm.DialogResult = Windows.Forms.DialogResult.OK AndAlso theForm.EnquiryBook.EnquiryRefNo > 0 Then
            Me.txtEnquiryRefNo.Text = theForm.EnquiryBook.EnquiryRefNo
            Me.txtClientName.Text = theForm.EnquiryBook.CompanyName
            Me._EnquiryBook = theForm.EnquiryBook
        End If
        txtEnquiryRefNo.Focus()
    End Sub

    Private Sub btnSearchEnquiry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchEnquiry.Click
        Dim theForm As New frmSearchEnquiry
        ' The typed client name is passed to the search dialog, and the OK result is accepted
        ' without a reference number check.
        theForm.ShowAllEnquiryDialog(Me.txtClientName.Text)
        If theForm.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.txtEnquiryRefNo.Text = theForm.EnquiryBook.EnquiryRefNo
            Me.txtClientName.Text = theForm.EnquiryBook.CompanyName
            Me._EnquiryBook = theForm.EnquiryBook
        End If
        txtClientName.Focus()
    End Sub

    Private Sub txtEnquiryRefNo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEnquiryRefNo.Validated
        Me.txtEnquiryRefNo.Text = Me.txtEnquiryRefNo.Text.ToUpper()
    End Sub

    Private Sub txtEnquiryRefNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEnquiryRefNo.KeyDown
        ' Alt+Z and F5 both open the reference-number search from this box.
        If e.KeyCode = Keys.Z And e.Alt = True Then
            btnSearchEnquiryRefNo_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchEnquiryRefNo_Click(sender, e)
        End If
    End Sub

    Private Sub txtClientName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClientName.KeyDown
        If e.KeyCode = Keys.Z And e.Alt = True Then
            btnSearchEnquiry_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchEnquiry_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Shared by both text boxes, but it always checks the reference number box. An empty box
    ''' passes. Non-numeric text or a value of zero or below, such as "0" or "-3", cancels
    ''' validation so focus stays in the control.
    ''' </summary>
    Private Sub txtEnquiryRefNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEnquiryRefNo.Validating, txtClientName.Validating
        If Me.txtEnquiryRefNo.Text.Trim.Length = 0 Then
            Exit Sub
        End If
        If Not IsNumeric(Me.txtEnquiryRefNo.Text.Trim) Then
            Me.StatusBar1.Panels(0).Text = "Enquiry Book not found in the system"
            Me.txtEnquiryRefNo.SelectAll()
            e.Cancel() = True
            Exit Sub
        End If

        If Val(Me.txtEnquiryRefNo.Text.Trim) <= 0 Then
            Me.StatusBar1.Panels(0).Text = "Enquiry Book not found in the system"
            Me.txtEnquiryRefNo.SelectAll()
            e.Cancel() = True
            Exit Sub
        End If


        ' The reference text is looked up at the current site; when the lookup succeeds, the
        ' client name box is filled from that book's company name.
        _EnquiryBook = CurrentSite.GetEnquiryBook(Me.txtEnquiryRefNo.Text.Trim)
        If _EnquiryBook Is Nothing Then
            Me.StatusBar1.Panels(0).Text = "Enquiry Book not found in the system"
            Me.txtEnquiryRefNo.SelectAll()
            e.Cancel() = True
            Exit Sub
        End If

        Me.txtClientName.Text = _EnquiryBook.CompanyName
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also runs on a grid double-click, so double-clicking a template submits it.
    ''' </summary>
    Private Sub btnRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequest.Click, dgDocument.DoubleClick
        If Not ValidateEntry() Then Exit Sub
        Try
            ' The returned request number is shown to the user; any exception from the request is
            ' shown in full in an error box instead.
            Dim documentID As String = DocGenSystem.RequestDocument(_Doc.DocumentID, Globals.CurrentUser.Username, _EnquiryBook.EnquiryRefNo, _
                                        txtFreeText.Text, OTIISServerTime(), _EnquiryBook.CompanyName)

            OTIISMessageBox.Show("Request has been successfully submitted." & vbCrLf & _
                                    "AUTO DOCUMENT GENERATION " & vbCrLf & _
                                    "Your Request No is : " & documentID, _
                                    "REQUEST DOCUMENT GENERATION", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            OTIISMessageBox.Show(ex.ToString, _
                                    "Error in requesting auto document generation", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order: a grid row must be selected, then the enquiry book must exist, then the
    ''' logo prompt, then the template is built. The first failure writes to the status bar and
    ''' returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If dgDocument.CurrentRowIndex = -1 Then
            StatusBarPanel1.Text = "No document has been selected"
            Return False
        End If

        ' The book is fetched again from the typed text, so a reference edited after a search
        ' overrides the searched book.
        Me._EnquiryBook = CurrentSite.GetEnquiryBook(Me.txtEnquiryRefNo.Text.Trim)
        If _EnquiryBook Is Nothing Then
            StatusBarPanel1.Text = "Enquiry Book not found in the system"
            Me.txtEnquiryRefNo.SelectAll()
            Me.txtEnquiryRefNo.Focus()
            Return False
        End If

        If Me._EnquiryBook.CompanyLogo Is Nothing Then
            ' The default button is No, so pressing Enter at this prompt cancels the request.
            If OTIISMessageBox.Show("Company Logo (image file) has not been uploaded for this enquiry." & vbCrLf & _
                                    "The document may not be generated correctly if the file is not provided. " & vbCrLf & _
                                    "Do you want to proceed anyway?", "Company Logo not found", _
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Return False
            End If
        End If

        ' The template is built from the DataView row at the grid's current index, which assumes
        ' the grid still shows theView in its own order.
        _Doc = New DocGenLib.DocTemplate(theView.Item(dgDocument.CurrentRowIndex).Row)
        If _Doc Is Nothing Then
            StatusBarPanel1.Text = "Document not found in the system"
            Return False
        End If

        Return True
    End Function

    Private Sub txtEnquiryRefNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEnquiryRefNo.KeyPress
        ' When the shared key check marks the key as handled, the status bar asks the user to
        ' enter a number.
        ValidateIntegerKeyPress(sender, e)
        If e.Handled = True Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub
End Class
