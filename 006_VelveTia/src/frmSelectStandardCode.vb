' Lets the user choose a standard code, language and country, browse the matching standard
' descriptions in a grid, and then open one for editing, add a new one, or delete the selected
' row. ShowStandardDescription fills the three combo boxes from theSystem and then refreshes the
' grid. Each combo change calls UpdateDataGrid, which turns the selected indexes back into objects
' through parallel lists and fetches a new DataView. The select and add buttons pass the current
' objects to frmStandardDescription.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports OTIISDBLib.OTIISDataSet

Public Class frmSelectStandardCode
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the most recently fetched view. It keeps its old value when a fetch is skipped or
    ''' fails, so the grid, the count, selection and removal can still refer to an earlier query.
    ''' </summary>
    Private theView As DataView
    Private _StandardCode As StandardCode
    Private _Language As Language
    Private _Country As Country
    ''' <summary>
    ''' Parallel to cboCountry.Items: combo index i refers to the country at list index i.
    ''' _StandardCodeList works the same way for cboStandardCode.
    ''' </summary>
    Private _CountryList As ArrayList
    Private _IsLoaded As Boolean

    Private _StandardCodeList As ArrayList

    ''' <summary>
    ''' Setting SelectedIndex in each loader raises its change handler. LoadCountry's handler runs
    ''' while the code combo is still empty, so nothing is fetched. LoadLanguage's handler skips
    ''' because it checks the code combo. LoadStandardCode's handler fetches with all three set, and
    ''' the explicit call here fetches again.
    ''' </summary>
    Friend Sub ShowStandardDescription()
        LoadCountry()
        LoadLanguage()
        LoadStandardCode()
        Call Me.UpdateDataGrid()
        Me.Show()
        cboStandardCode.Focus()
    End Sub

    Private Sub LoadStandardCode()

        _StandardCodeList = New ArrayList

        Me.cboStandardCode.Items.Clear()
        Dim index As Integer
        ' Items and list entries are added in the same order, which keeps their indexes aligned
        ' for UpdateDataGrid.
        For index = 0 To theSystem.StandardCodeCount - 1
            Dim theStandardCode As StandardCode
            theStandardCode = theSystem.GetStandardCode(index)
            Me.cboStandardCode.Items.Add(theStandardCode.Code)
            _StandardCodeList.Add(theStandardCode)
        Next

        If Me.cboStandardCode.Items.Count > 0 Then Me.cboStandardCode.SelectedIndex = 0

    End Sub

    Private Sub LoadCountry()
        _CountryList = New ArrayList
        Me.cboCountry.Items.Clear()
        Dim index As Integer
        For index = 0 To theSystem.CountryCount - 1
            Dim theCountry As Country = theSystem.GetCountry(index)
            Dim Idx As Integer
            ' A country is listed once if any of the user's allocated sites shares its code. Exit
            ' For stops a duplicate entry when, for example, two sites are in the same country.
            For Idx = 0 To CurrentUser.AllocatedSiteCount - 1
                If CurrentUser.GetAllocatedSite(Idx).Country.CountryCode = theCountry.CountryCode Then
                    Me.cboCountry.Items.Add(theCountry.Description)
                    _CountryList.Add(theCountry)
                    Exit For
                End If
            Next
        Next
        If Me.cboCountry.Items.Count > 0 Then Me.cboCountry.SelectedIndex = 0
    End Sub

    Private Sub LoadLanguage()

        Me.cboLanguage.Items.Clear()
        ' UpdateDataGrid assumes that the combo index equals the position in theSystem.Languages.
        For Each theLanguage As Language In theSystem.Languages
            Me.cboLanguage.Items.Add(theLanguage.LanguageName)
        Next

        If Me.cboLanguage.Items.Count > 0 Then Me.cboLanguage.SelectedIndex = 0

    End Sub

    Private Sub cboStandardCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStandardCode.SelectedIndexChanged
        If Me.cboStandardCode.SelectedIndex > -1 Then
            Call Me.UpdateDataGrid()
        End If
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguage.SelectedIndexChanged
        ' Tests the standard code selection, not the language selection, so a language change
        ' refreshes only once a code is selected.
        If Me.cboStandardCode.SelectedIndex > -1 Then
            Call Me.UpdateDataGrid()
        End If
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If Me.cboCountry.SelectedIndex > -1 Then
            Call Me.UpdateDataGrid()
        End If
    End Sub

    Private Sub UpdateDataGrid()

        ' Each field is overwritten only when its combo has a selection, so an empty combo leaves
        ' the previous object in place.
        If Me.cboStandardCode.SelectedIndex > -1 Then
            _StandardCode = _StandardCodeList.Item(Me.cboStandardCode.SelectedIndex)
        End If

        If Me.cboLanguage.SelectedIndex > -1 Then
            _Language = theSystem.Languages(Me.cboLanguage.SelectedIndex)
        End If

        If Me.cboCountry.SelectedIndex > -1 Then
            _Country = _CountryList.Item(Me.cboCountry.SelectedIndex)
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            If Not _StandardCode Is Nothing Then
                ' When the country or language is missing, no fetch happens but the grid is still
                ' rebound to the previous theView.
                If Not _Country Is Nothing AndAlso Not _Language Is Nothing Then
                    theView = theSystem.GetAllStandardDescription(_StandardCode.Code, _Language.LanguageID, _Country.CountryCode)
                End If
                Me.dgStandardDesc.DataSource = theView
            End If
        Catch ex1 As Net.WebException

            OTIISMessageBox.Show(ex1.Message, "Network Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        Finally
            Me.Cursor = Cursors.Default
        End Try

        ' The count reflects whatever theView holds, including a view left over from an earlier
        ' fetch.
        If Not theView Is Nothing Then
            StatusBarPanel1.Text = "No of Standared Description: " & theView.Count
        Else
            StatusBarPanel1.Text = "No of Standared Description: 0"
        End If
    End Sub

    Private Sub dgStandardDesc_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgStandardDesc.CurrentCellChanged
        ' Highlights the whole row of the current cell.
        If Me.dgStandardDesc.CurrentRowIndex > -1 Then
            Me.dgStandardDesc.Select(Me.dgStandardDesc.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Also runs on a grid double-click. The emptiness check uses the code object's description
    ''' count rather than the view's row count.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgStandardDesc.DoubleClick

        If _StandardCode Is Nothing Then
            StatusBarPanel1.Text = "Standard Code was not found in the system"
            Exit Sub
        End If

        If _StandardCode.StandardDescriptionCount = 0 Then
            StatusBarPanel1.Text = "No record was found in the system"
            Exit Sub
        End If

        If Me.dgStandardDesc.CurrentRowIndex > -1 Then
            Dim theStandardDescription As StandardDescription
            ' The grid's current row index is used directly as the index into theView, and that
            ' row is wrapped for the edit form.
            theStandardDescription = New StandardDescription(CType(theView(dgStandardDesc.CurrentRowIndex).Row, OTIISDataSet.tblStandardDescriptionRow))
            Dim theStandardDescriptionForm As New frmStandardDescription
            theStandardDescriptionForm.MdiParent = Me.MdiParent
            theStandardDescriptionForm.ShowEdit(theStandardDescription)
        Else
            StatusBarPanel1.Text = "No record has been selected"
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        If _StandardCode Is Nothing Then
            StatusBarPanel1.Text = "Standard Code was not found in the system"
            Exit Sub
        End If

        If _Language Is Nothing Then
            StatusBarPanel1.Text = "Language was not found in the system"
            Exit Sub
        End If

        If _Country Is Nothing Then
            StatusBarPanel1.Text = "Country was not found in the system"
            Exit Sub
        End If

        Dim theNewStandardDescription As New frmStandardDescription
        theNewStandardDescription.MdiParent = Me.MdiParent
        theNewStandardDescription.ShowAdd(_StandardCode, _Language, _Country)

    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If OTIISMessageBox.Show("Are you sure you wish to remove this standard description?", "Remove Description", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' This check runs after the confirmation, so the user is asked first even when nothing
            ' is selected.
            If theView Is Nothing OrElse dgStandardDesc.CurrentRowIndex < 0 Then
                StatusBarPanel1.Text = "No record has been selected"
                Exit Sub
            End If
            Dim selectedRow As DataRow = theView(dgStandardDesc.CurrentRowIndex).Row
            ' Delete marks the row in its DataTable, and this method makes no further call to
            ' persist the change.
            selectedRow.Delete()
        End If
    End Sub
End Class
