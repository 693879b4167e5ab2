' Lets a user choose a document template, language and site, then submit a site-document
' generation request. ShowDocuments fills the language and site combos and then shows the form.
' Choosing a language, including the first selection made in LoadLanguage, runs LoadView, which
' rebinds the template grid. The request button or a double-click on the grid runs ValidateEntry,
' which builds _Doc from the selected row. The request is then sent for the site at the same index
' in _SiteList as the one selected in cboSite.
Imports DocGenLib
Imports OTIISSystemLib

Public Class frmRequestSiteDocument
    Inherits System.Windows.Forms.Form


#Region "Local Veriables"
    ''' <summary>
    ''' Template view bound to dgDocument. LoadView disposes it and replaces it, and ValidateEntry
    ''' reads rows from it by grid row index.
    ''' </summary>
    Private theView As DataView
    Private _Language As Language
    Private _Category As Category
    Private _Doc As DocGenLib.DocTemplate
    Private _Client As Client
    ''' <summary>
    ''' Sorted allocated sites, held in the same order as cboSite's items so a combo index also
    ''' indexes this list.
    ''' </summary>
    Private _SiteList As ArrayList
#End Region 'Local Veriable

#Region "Functions"
    Friend Sub ShowDocuments()

        Call LoadLanguage()
        Call LoadSiteList()
        Me.txtFreeText.Text = ""
        Me.StatusBarPanel1.Text = "Please select a document to be generated"
        Me.StatusBarPanel2.Text = "O.T.I.I.S -Auto Document Generation-"


        Me.Show()
    End Sub

    Private Sub LoadLanguage()

        Me.cboLanguage.Items.Clear()
        For Each _Language As Language In theSystem.Languages
            Me.cboLanguage.Items.Add(_Language.LanguageName)
        Next
        If (Me.cboLanguage.Items.Count > 0) Then
            Me.cboLanguage.SelectedIndex = 0
            _Language = CType(theSystem.Languages(0), Language)
        End If

    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        Call LoadView()
    End Sub

    Private Function GetSite() As Site
        ' Works only while _SiteList and cboSite stay index-aligned. ValidateEntry rejects
        ' SelectedIndex -1 before this is called from a request.
        Return _SiteList(cboSite.SelectedIndex)
    End Function

    Private Sub LoadSiteList()

        Call LoadAvailbleSiteList()
        cboSite.Items.Clear()

        Dim i As Integer
        Dim _Site As Site
        Dim SiteIndex As Integer = -1
        For i = 0 To _SiteList.Count - 1
            _Site = CType(_SiteList(i), Site)
            cboSite.Items.Add(_Site.SiteName)
            ' Preselects the user's current site. If it is not in the list, the first site is
            ' selected, and with no sites the combo is disabled.
            If (CurrentSite.SiteID = _Site.SiteID) Then
                SiteIndex = i
            End If
        Next

        If (SiteIndex > -1) Then
            cboSite.SelectedIndex = SiteIndex
        ElseIf (cboSite.Items.Count > 0) Then
            cboSite.SelectedIndex = 0
        Else
            cboSite.Enabled = False
        End If

    End Sub

    Private Sub LoadAvailbleSiteList()

        _SiteList = New ArrayList

        Dim i As Integer
        For i = 0 To CurrentUser.AllocatedSiteCount - 1
            Dim _Site As Site = CurrentUser.GetAllocatedSite(i)
            'only add active site to the list
            'Replace the 'activesiteonly' checking to 'same accounting office' checking
            'because for GST it requires auto gen to generate gst BAS covering services of TSO
            'other sites.
            If (_Site.ActiveSite) And (_Site.Country.CountryCode = CurrentSite.Country.CountryCode) Then
                _SiteList.Add(_Site)
            End If
        Next

        ' Sorting happens before cboSite is filled, so the combo order matches the list order.
        _SiteList.Sort()

    End Sub

    Private Sub LoadView()

        If theView IsNot Nothing Then
            theView.Dispose()
        End If

        ' The combo was filled from theSystem.Languages in order, so its selected index maps
        ' straight into that collection.
        _Language = CType(theSystem.Languages(cboLanguage.SelectedIndex), Language)
        If (_Language Is Nothing) Then
            theView = DocGenSystem.GetAllDocTemplates
        Else
            ' Templates are filtered by language code, by the site-document request type and by
            ' the current site's country.
            theView = DocGenSystem.GetAllDocTemplates(_Language.LanguageCode, DocGenLib.DocGenRequestType.SiteDocument, CurrentSite.Country.CountryCode)
        End If

        Me.dgDocument.DataSource = theView
        Me.StatusBarPanel1.Text = "No of Documents:" & theView.Count
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        ' Close alone would leave the form undisposed, so it is disposed right after closing.
        Me.Dispose()

    End Sub

    Private Sub dgDocument_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDocument.CurrentCellChanged

        ' Selects the whole current row so the highlighted row matches the one ValidateEntry will
        ' read.
        If (dgDocument.CurrentRowIndex > -1) Then dgDocument.Select(dgDocument.CurrentRowIndex)
    End Sub

    ''' <summary>
    ''' Handles both the button and a double-click on the grid, so both paths validate the same way.
    ''' </summary>
    Private Sub btnRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequest.Click, dgDocument.DoubleClick
        If (ValidateEntry()) Then
            Try
                ' The request is stamped with the server's time, and the returned request number
                ' is shown to the user.
                Dim _RequestNo As String = DocGenSystem.RequestDocument(_Doc.DocumentID, CurrentUser.Username, Me.GetSite.SiteID, Me.txtFreeText.Text, OTIISSystemLib.Globals.OTIISServerTime)
                OTIISMessageBox.Show _
                    ("Request has been successfully submitted." & vbCrLf & _
                    "AUTO DOCUMENT GENERATION " & vbCrLf & _
                    "Your Request No is : " & _RequestNo, "REQUEST DOCUMENT GENERATION", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)

            Catch ex As Exception
                ' The full exception is logged while the user sees only a general message. The
                ' form stays open so the request can be retried.
                Call LogErr(ex.ToString)
                OTIISMessageBox.Show("Error in requesting auto document generation." & vbCrLf & "Please report this error to O.T.I.I.S support team.", "Error in DocGen", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Stop, Windows.Forms.MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    Private Function ValidateEntry() As Boolean


        If (Me.dgDocument.CurrentRowIndex = -1) Then
            Me.StatusBarPanel1.Text = "No document has been selected"
            Return False
        End If
        ' Wraps the typed table row behind the selected view row, found by the grid's current row
        ' index.
        _Doc = New DocGenLib.DocTemplate(CType(Me.theView.Item(Me.dgDocument.CurrentRowIndex).Row, DocGenDBLib.DocGenData.DocTemplate_tblRow))
        If _Doc Is Nothing Then
            Me.StatusBarPanel1.Text = "Document not found in the system"
            Return False
        End If
        If (Me.cboSite.SelectedIndex = -1) Then
            Me.StatusBarPanel1.Text = "No site has been selected"
            Return False
        End If


        Return True

    End Function

#End Region


End Class
