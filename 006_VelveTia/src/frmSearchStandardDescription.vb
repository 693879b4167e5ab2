' Modal picker that loads every standard description into a DataView bound to a grid, then narrows
' it with a RowFilter built from description text, the chosen language, the current site's country
' and a standard-code prefix. Callers open it through either ShowStandardDescription overload,
' which loads the view, fills the language combo, sets _IsLoaded, applies the filter and then
' blocks in ShowDialog. OK or a grid double-click wraps the selected view row in a
' StandardDescription for the read-only property and closes with DialogResult OK; Cancel closes
' with DialogResult Cancel.
Imports OTIISSystemLib
Imports VelveTia.Globals

Public Class frmSearchStandardDescription

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private theView As DataView
    Private _Language As Language
    ''' <summary>
    ''' Stays False until the first LoadLanguage finishes, so the index changes made while the combo
    ''' is being filled do not run SetUpCriteria; nothing sets it back to False.
    ''' </summary>
    Private _IsLoaded As Boolean
    Private _StandardCode As StandardCode

    Private _StandardDescription As StandardDescription

    Friend ReadOnly Property StandardDescription() As StandardDescription
        Get
            Return _StandardDescription
        End Get
    End Property

    ''' <summary>
    ''' Opens with the given language preselected and an empty code prefix; the statements after
    ''' ShowDialog run only once the dialog has closed.
    ''' </summary>
    Friend Sub ShowStandardDescription(ByVal DefaultLanguage As Language)

        _Language = DefaultLanguage

        txtStandardCode.Text = ""
        StatusBarPanel1.Text = ""

        'Get all standard description
        Try
            Me.Cursor = Cursors.WaitCursor
            theView = theSystem.GetAllStandardDescription
        Finally
            Me.Cursor = Cursors.Default
        End Try
        dgStandardDescription.DataSource = theView

        'Load Language
        Me.LoadLanguage()
        _IsLoaded = True

        txtCriteria.Text = ""
        SetUpCriteria()
        Me.ShowDialog()

        txtStandardCode.Focus()

    End Sub

    ''' <summary>
    ''' Opens with a code prefix. _Language is not assigned here, so LoadLanguage preselects
    ''' whatever language this instance already held, or index 0.
    ''' </summary>
    Friend Sub ShowStandardDescription(ByVal StandardCode As String)

        Try
            Me.Cursor = Cursors.WaitCursor
            theView = theSystem.GetAllStandardDescription
        Finally
            Me.Cursor = Cursors.Default
        End Try
        dgStandardDescription.DataSource = theView

        txtStandardCode.Text = StandardCode

        Me.LoadLanguage()
        txtCriteria.Text = ""
        _IsLoaded = True
        SetUpCriteria()
        Me.ShowDialog()
        txtStandardCode.SelectAll()
        txtStandardCode.Focus()

    End Sub


    Private Sub LoadLanguage()

        'Set Language
        Dim L As Language
        Dim i As Integer
        ' -1 means no language in theSystem.Languages matched _Language, which leads to the
        ' fallback to the first entry.
        Dim DefaultLanIndex As Integer = -1

        cboLanguage.Items.Clear()
        For Each L In theSystem.Languages
            cboLanguage.Items.Add(L.LanguageName)
            If Not _Language Is Nothing Then
                If _Language.LanguageID = L.LanguageID Then
                    ' i is the position in theSystem.Languages, which equals the combo index
                    ' because items are added in that same order; SetUpCriteria relies on this
                    ' mapping.
                    DefaultLanIndex = i
                End If
            End If
            i += 1
        Next

        'Set default
        If cboLanguage.Items.Count > 0 Then
            If DefaultLanIndex > -1 Then
                cboLanguage.SelectedIndex = DefaultLanIndex
            Else
                cboLanguage.SelectedIndex = 0
            End If
        End If

    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        If _IsLoaded Then
            SetUpCriteria()
        End If
    End Sub

    Private Sub SetUpCriteria()
        Dim theLanguage As Language = Nothing
        If cboLanguage.SelectedIndex > -1 Then
            theLanguage = CType(theSystem.Languages(cboLanguage.SelectedIndex), Language)
        End If

        If Not theLanguage Is Nothing Then
            ' Single quotes are doubled so the text stays inside the filter literal, and the
            ' trailing % makes each Like a prefix match; for example a code of A1 yields
            ' StandardCode Like 'A1%'.
            theView.RowFilter = "StandardDesc Like '" & EscapeLikeValue(Replace(txtCriteria.Text, "'", "''")) & "%' AND " & _
            "LanguageID=" & theLanguage.LanguageID & " AND CountryCode='" & _
             Replace(CurrentSite.Country.CountryCode, "'", "''") & "' AND " & _
            "StandardCode Like '" & Replace(txtStandardCode.Text.Trim, "'", "''") & "%'"
        Else
            ' With no language selected (an empty combo), neither language nor country restricts
            ' the rows.
            theView.RowFilter = "StandardDesc Like '" & EscapeLikeValue(Replace(txtCriteria.Text, "'", "''")) & "%' AND " & _
                        "StandardCode Like '" & Replace(txtStandardCode.Text.Trim, "'", "''") & "%'"
        End If
        ' theView.Count is the number of rows left after the filter.
        StatusBar1.Panels(0).Text = "No of Standard Description:" & theView.Count
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SetUpCriteria()
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            SetUpCriteria()
        End If
    End Sub

    Private Sub dgStandardDescription_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgStandardDescription.CurrentCellChanged
        ' Selecting the whole current row makes the highlighted row the one btnOK_Click reads.
        If dgStandardDescription.CurrentRowIndex > -1 Then
            dgStandardDescription.Select(dgStandardDescription.CurrentRowIndex)
        End If
    End Sub

    Private Sub txtStandardCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtStandardCode.Validating

        ' An empty code is accepted so focus can leave the box without a lookup.
        If txtStandardCode.Text.Trim.Length = 0 Then
            e.Cancel = False
            Exit Sub
        End If

        ' An unknown code cancels validation, which keeps focus in the box until it is corrected
        ' or cleared.
        If theSystem.GetStandardCode(txtStandardCode.Text.Trim) Is Nothing Then
            StatusBar1.Panels(0).Text = "Standard Code was not found in the system"
            txtStandardCode.SelectAll()
            txtStandardCode.Focus()
            e.Cancel = True
        End If
    End Sub


    Private Sub btnStandardCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStandardCode.Click


        Dim theSearch As New frmSearch()

        If txtStandardCode.Text.Trim.Length > 0 Then
            ' A code that already exists opens the full list; otherwise the typed text is passed
            ' to ShowAllStandardCodes.
            If Not theSystem.GetStandardCode(txtStandardCode.Text) Is Nothing Then
                theSearch.ShowAllStandardCodes()
            Else
                theSearch.ShowAllStandardCodes(txtStandardCode.Text.Trim)
            End If
        Else
            theSearch.ShowAllStandardCodes()
        End If

        ' The result is read after ShowAllStandardCodes returns; on OK the chosen code replaces
        ' the text and the grid is filtered again.
        If theSearch.DialogResult = DialogResult.OK Then
            txtStandardCode.Text = theSearch.StandardCode.Code
            SetUpCriteria()
        End If
        theSearch.Dispose()

    End Sub

    Private Sub txtStandardCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStandardCode.KeyDown
        ' Alt+Z and F5 both run the same search as the button.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnStandardCode_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnStandardCode_Click(sender, e)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, dgStandardDescription.DoubleClick
        If ValidateEntry() Then
            ' CurrentRowIndex is a position in the filtered view, so the row is read through
            ' theView, not the underlying table.
            _StandardDescription = New StandardDescription(CType(theView(dgStandardDescription.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblStandardDescriptionRow))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Function ValidateEntry() As Boolean
        'Make sure there is at least one row is selected
        If dgStandardDescription.CurrentRowIndex = -1 OrElse dgStandardDescription.CurrentRowIndex >= theView.Count Then
            StatusBar1.Panels(0).Text = "no standard description is selected"
            dgStandardDescription.Focus()
            Return False
        End If

        Return True
    End Function


End Class
