' Lists site content records in a grid filtered by language, country and a typed criterion, and
' opens an editor form for a chosen or new record. ShowSiteContent fills both combo boxes, then
' attaches their change handlers, then loads the grid. Each filter change or search reloads the
' shared theView field. The select button reads its row from theView by the grid's current row
' index.
Imports OTIISSystemLib

Public Class frmSelectSiteContent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the most recently loaded view and is also bound as the grid's data source.
    ''' </summary>
    Dim theView As DataView

    Private ReadOnly Property SelectedLangauge() As Language
        Get
            If cboLanguage.SelectedIndex > -1 Then
                Return theSystem.Languages.Item(cboLanguage.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedCountry() As Country
        Get
            ' Index 0 is the "- View All - " entry, so countries are offset by one: index 3 maps
            ' to Countries item 2, and index 0 returns Nothing.
            If cboCountry.SelectedIndex > 0 Then
                Return theSystem.Countries.Item(cboCountry.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

#Region " Code for View Current Site Content "
    Friend Sub ShowSiteContent()
        Me.txtCriteria.Text = String.Empty
        Me.LoadLanguage()
        Me.LoadCountry()

        ' Handlers are attached only after both combos are filled, so setting SelectedIndex during
        ' loading does not trigger reloads.
        AddHandler Me.cboCountry.SelectedIndexChanged, AddressOf Me.cboCountry_SelectedIndexChanged
        AddHandler Me.cboLanguage.SelectedIndexChanged, AddressOf Me.cboLanguage_SelectedIndexChanged

        Me.LoadSiteContent()

        Me.Show()
    End Sub

    Private Sub LoadLanguage()
        Me.cboLanguage.Items.Clear()
        Dim aLanguage As Language
        For Each aLanguage In theSystem.Languages
            Me.cboLanguage.Items.Add(aLanguage.LanguageName)
        Next
        ' Setting index 0 throws if theSystem has no languages.
        Me.cboLanguage.SelectedIndex = 0
    End Sub

    Private Sub LoadCountry()
        Dim intLoop As Integer
        Dim intSelectedIndex As Integer = -1

        Me.cboCountry.Items.Clear()
        Me.cboCountry.Items.Add("- View All - ")

        Dim aCountry As Country
        For Each aCountry In theSystem.Countries
            Me.cboCountry.Items.Add(aCountry.Description)
            ' intLoop counts from 0, and the +1 skips the View All entry: a match at intLoop 2
            ' selects index 3. With no match, View All is selected.
            If aCountry.CountryCode = CurrentSite.Country.CountryCode Then intSelectedIndex = intLoop + 1
            intLoop += 1
        Next

        If intSelectedIndex > -1 Then
            Me.cboCountry.SelectedIndex = intSelectedIndex
        Else
            If Me.cboCountry.Items.Count > 0 Then Me.cboCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadSiteContent()
        ' Dereferences SelectedLangauge, so this requires a language to be selected.
        theView = theSystem.GetAllSiteContents(Me.SelectedLangauge.LanguageID, SelectedCountry, Me.txtCriteria.Text.Trim)
        Me.dgSiteContent.DataSource = theView
        Me.StatusBarPanel1.Text = "No of Data:" & theView.Count
    End Sub

    Private Sub cboLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Me.cboLanguage.SelectedIndex <= -1 Then Exit Sub
        Me.LoadSiteContent()
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Me.cboCountry.SelectedIndex <= -1 Then Exit Sub

        Me.LoadSiteContent()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect.Click, dgSiteContent.DoubleClick
        ' CurrentRowIndex is -1 when the grid has no current row.
        If Not Me.dgSiteContent.CurrentRowIndex > -1 Then Exit Sub

        Dim frmSiteContent As New frmSiteContent
        frmSiteContent.MdiParent = Me.MdiParent
        ' The grid row index is used directly as an index into theView.
        frmSiteContent.ShowEdit(New SiteContent(CType(theView(Me.dgSiteContent.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblSiteContentRow)), Me.SelectedLangauge)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        Dim frmSiteContent As New frmSiteContent
        frmSiteContent.MdiParent = Me.MdiParent
        ' Country is Nothing when View All is selected.
        frmSiteContent.ShowAdd(SelectedCountry, SelectedLangauge)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click
        Me.LoadSiteContent()
    End Sub
#End Region


End Class
