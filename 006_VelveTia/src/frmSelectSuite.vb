' A form that lets the user narrow down country, city, location and site through four cascading
' combo boxes, then lists that site's suites in a grid and opens a suite form for the chosen row.
' One of three Show methods sets the mode, adjusts buttons and calls LoadForm, which fills the
' combos preselected to CurrentSite's values. Only after that are the country, city and location
' change handlers attached, so that this preselection is not replaced by first-item defaults. The
' site combo's handler is wired by its Handles clause, so the initial site selection already loads
' the suites. The mode later decides which frmSuite method the select button calls.
Imports OTIISSystemLib

Public Class frmSelectSuite

    Private WithEvents theView As SuiteView
    Private CurrentMode As Mode
    Private Enum Mode
        Feasiblity
        EditListPrice
        ListPriceReadOnly
    End Enum

    ''' <summary>
    ''' Combo indices map straight to collection indices because each loader adds items in
    ''' collection order, so the two must stay in step.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex > -1 Then
                Return theSystem.Countries.Item(cboCountry.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedCity() As City
        Get
            If cboCity.SelectedIndex > -1 Then
                ' Reads SelectedCountry, so a city index is only meaningful while the country
                ' combo still holds the country whose cities were loaded.
                Return SelectedCountry.Cities.Item(cboCity.SelectedIndex)
            Else
                Return Nothing
            End If

        End Get
    End Property
    Private ReadOnly Property SelectedLocation() As Location
        Get
            If cboLocation.SelectedIndex > -1 Then
                Return SelectedCity.Locations.Item(cboLocation.SelectedIndex)
            Else
                Return Nothing
            End If

        End Get
    End Property
    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex > -1 Then
                Return SelectedLocation.Sites.Item(cboSite.SelectedIndex)
            Else
                Return Nothing
            End If

        End Get
    End Property
    ''' <summary>
    ''' The bool column is made read-only in every mode; edit mode hides only the add button.
    ''' </summary>
    Friend Sub ShowSuiteListPrice()
        CurrentMode = Mode.EditListPrice
        DataGridBoolColumn3.ReadOnly = True
        btnAdd.Visible = False
        Me.LoadForm()
    End Sub
    ''' <summary>
    ''' Also hides the markup button, so only viewing and copying remain.
    ''' </summary>
    Friend Sub ShowSuiteListPriceReadOnly()
        CurrentMode = Mode.ListPriceReadOnly
        DataGridBoolColumn3.ReadOnly = True
        btnAdd.Visible = False
        btnMarkup.Visible = False
        Me.LoadForm()
    End Sub
    ''' <summary>
    ''' Feasibility mode keeps add and markup but hides copy.
    ''' </summary>
    Friend Sub ShowSuiteFeasibilityPrice()
        DataGridBoolColumn3.ReadOnly = True
        CurrentMode = Mode.Feasiblity
        btnCopy.Visible = False
        Me.LoadForm()
    End Sub
    ''' <summary>
    ''' The order matters, because each initial loader reads the selection made by the loader before
    ''' it.
    ''' </summary>
    Private Sub LoadForm()
        Me.LoadCountry()
        Me.LoadInitialCity()
        Me.LoadInitialLocation()
        Me.LoadInitialSite()

        Me.AddHandlers()
        Me.Show()
        btnSelect.Focus()
    End Sub
    Private Sub AddHandlers()
        AddHandler cboCountry.SelectedIndexChanged, AddressOf cboCountry_SelectedIndexChanged
        AddHandler cboCity.SelectedIndexChanged, AddressOf cboCity_SelectedIndexChanged
        AddHandler cboLocation.SelectedIndexChanged, AddressOf cboLocation_SelectedIndexChanged
        AddHandler cboSite.SelectedIndexChanged, AddressOf cboSite_SelectedIndexChanged
    End Sub
    Private Sub LoadCountry()
        Dim theCountry As Country
        cboCountry.Items.Clear()
        For Each theCountry In theSystem.Countries
            cboCountry.Items.Add(theCountry.Description)
        Next
        ' Selection is by description text. If CurrentSite's country is not in the list, the index
        ' stays -1 and the later loaders leave their combos empty.
        cboCountry.SelectedItem = CurrentSite.Country.Description
    End Sub
    Private Sub LoadInitialCity()
        Dim theCity As City
        cboCity.Items.Clear()
        If SelectedCountry Is Nothing Then Exit Sub
        For Each theCity In SelectedCountry.Cities
            cboCity.Items.Add(theCity.Description)
        Next
        cboCity.SelectedItem = CurrentSite.Location.City.Description
    End Sub
    Private Sub LoadCity()
        Dim theCity As City
        cboCity.Items.Clear()
        If SelectedCountry Is Nothing Then Exit Sub
        For Each theCity In SelectedCountry.Cities
            cboCity.Items.Add(theCity.Description)
        Next
        ' Once handlers are attached, selecting the first city fires the city handler, which
        ' cascades down through location and site to the suite grid.
        If cboCity.Items.Count > 0 Then cboCity.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Matches on LocationCode rather than description, and falls back to the first location when
    ''' no code matches.
    ''' </summary>
    Private Sub LoadInitialLocation()
        Dim theLocation As Location
        Dim Index As Integer
        Dim SelectedIndex As Integer = -1
        cboLocation.Items.Clear()
        If SelectedCity Is Nothing Then Exit Sub
        For Each theLocation In SelectedCity.Locations
            cboLocation.Items.Add(theLocation.Description)
            ' For example, if the third location's code matches, Index is 2 at that point and
            ' becomes the selection.
            If theLocation.LocationCode = CurrentSite.Location.LocationCode Then
                SelectedIndex = Index
            End If
            Index += 1
        Next
        If SelectedIndex > -1 Then
            cboLocation.SelectedIndex = SelectedIndex
        Else
            If cboLocation.Items.Count > 0 Then cboLocation.SelectedIndex = 0
        End If

    End Sub
    Private Sub LoadLocation()
        Dim theLocation As Location
        cboLocation.Items.Clear()
        If SelectedCity Is Nothing Then Exit Sub
        For Each theLocation In SelectedCity.Locations
            cboLocation.Items.Add(theLocation.Description)
        Next
        If cboLocation.Items.Count > 0 Then cboLocation.SelectedIndex = 0

    End Sub
    Private Sub LoadInitialSite()
        Dim theSite As Site
        cboSite.Items.Clear()
        If SelectedLocation Is Nothing Then Exit Sub
        For Each theSite In SelectedLocation.Sites
            cboSite.Items.Add(theSite.SiteName)
        Next
        ' Setting this raises the site handler through its Handles clause, which is what fills the
        ' grid when the form opens.
        cboSite.SelectedItem = CurrentSite.SiteName
    End Sub
    Private Sub LoadSite()
        Dim theSite As Site
        cboSite.Items.Clear()
        If SelectedLocation Is Nothing Then Exit Sub
        For Each theSite In SelectedLocation.Sites
            cboSite.Items.Add(theSite.SiteName)
        Next
        If cboSite.Items.Count > 0 Then cboSite.SelectedIndex = 0

    End Sub
    Private Sub LoadSuite()
        ' The count shows 0 first, so it stays at 0 when no site is selected.
        StatusBarPanel1.Text = "No of SUITE:" & 0
        If SelectedSite Is Nothing Then Exit Sub
        theView = SelectedSite.GetAllSuites()
        ' Unbinding before formatting lets the site's culture be applied to the column styles
        ' before the new view is displayed.
        dgSuite.DataSource = Nothing
        FormatDataGrid()
        dgSuite.DataSource = theView
        StatusBarPanel1.Text = "No of SUITE:" & SelectedSite.SuiteCount
    End Sub
    Private Sub FormatDataGrid()
        Dim theObject As Object
        ' Assumes the grid has at least one table style; only text box columns get the site's
        ' culture for formatting.
        For Each theObject In dgSuite.TableStyles.Item(0).GridColumnStyles
            If TypeOf (theObject) Is DataGridTextBoxColumn Then
                CType(theObject, DataGridTextBoxColumn).FormatInfo = SelectedSite.GetCultureInfoByCultureCode
            End If
        Next theObject
    End Sub
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadCity()
    End Sub
    Private Sub cboCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadLocation()
    End Sub
    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadSite()
    End Sub
    Private Sub cboSite_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        ' Blanked here and filled again by LoadSuite only when a site is selected.
        StatusBarPanel1.Text = String.Empty
        If Not SelectedSite Is Nothing Then LoadSuite()
    End Sub
    Private Sub dgSuite_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSuite.CurrentCellChanged
        ' Selects the whole row whenever the current cell moves, so the highlight matches the row
        ' that btnSelect will open.
        If dgSuite.CurrentRowIndex > -1 Then dgSuite.Select(dgSuite.CurrentRowIndex)
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid. The grid row index is passed to theView.GetSuite,
    ''' so row order must match the view.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgSuite.DoubleClick
        ' With no current row, nothing is opened.
        If dgSuite.CurrentRowIndex <= -1 Then Exit Sub
        Dim theFrmSuite As New frmSuite
        theFrmSuite.MdiParent = Me.MdiParent
        If CurrentMode = Mode.Feasiblity Then
            theFrmSuite.ShowEditWithFeasiblityPrice(theView.GetSuite(dgSuite.CurrentRowIndex))
        ElseIf CurrentMode = Mode.EditListPrice Then
            theFrmSuite.ShowEdit(theView.GetSuite(dgSuite.CurrentRowIndex))
        ElseIf CurrentMode = Mode.ListPriceReadOnly Then
            theFrmSuite.ShowReadOnly(theView.GetSuite(dgSuite.CurrentRowIndex))
        End If


    End Sub

    ''' <summary>
    ''' New suites are added to the site currently chosen in the combos, not to CurrentSite.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If SelectedSite Is Nothing Then Exit Sub
        Dim theFrmSuite As New frmSuite
        theFrmSuite.MdiParent = Me.MdiParent
        theFrmSuite.ShowAdd(SelectedSite)
    End Sub

    Private Sub btnMarkup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarkup.Click
        Dim theForm As New frmSuiteMarkUp
        theForm.ShowSuiteMarkUp(SelectedSite)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Copies the view's data using the grid's first table style, so the copy follows the
        ' displayed column layout.
        Call CopyToClipboard(theView, dgSuite.TableStyles(0))
    End Sub
End Class
