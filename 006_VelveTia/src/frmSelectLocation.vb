' Lets the user narrow locations by country, city and a text criterion, lists the matches in a
' grid and opens the chosen one in another form. Each public entry point sets the mode, clears the
' criterion, fills the country list and then the city list before showing the form. Country and
' city selections cascade: a country change reloads cities, and a city change rebuilds the grid's
' DataView. The mode chosen at entry decides whether a picked row opens a location editor or a
' local-market form.
Imports OTIISSystemLib
Public Class frmSelectLocation
    Inherits System.Windows.Forms.Form
    Private Enum Mode
        All
        LocalMarket
    End Enum
    ''' <summary>
    ''' Set only by the two Show methods; btnSelect_Click reads it to choose which form to open.
    ''' </summary>
    Private CurrentMode As Mode
    Friend Sub ShowAllLocation()
        CurrentMode = Mode.All
        txtCriteria.Text = String.Empty
        LoadCountry()
        LoadCity()
        Me.Show()
    End Sub
    Friend Sub ShowAllLocalMarket()
        CurrentMode = Mode.LocalMarket
        txtCriteria.Text = String.Empty
        LoadCountry()
        LoadCity()
        Me.Show()
    End Sub
    Private WithEvents theView As DataView
    ''' <summary>
    ''' Maps the combo position straight into theSystem.Countries, so the combo must be filled from
    ''' that collection in the same order, as LoadCountry does.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex <= -1 Then
                Return Nothing
            Else
                Return theSystem.Countries.Item(cboCountry.SelectedIndex)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Preselects the current site's country, else the first entry; setting SelectedIndex raises
    ''' cboCountry_SelectedIndexChanged, which loads the cities.
    ''' </summary>
    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        Dim aData As Country
        Dim anIndex, countryIndex As Integer
        countryIndex = -1
        For Each aData In theSystem.Countries
            cboCountry.Items.Add(aData.Description)
            If aData.CountryCode = CurrentSite.Country.CountryCode Then
                countryIndex = anIndex
            End If
            anIndex += 1
        Next
        If countryIndex > -1 Then
            cboCountry.SelectedIndex = countryIndex
        ElseIf cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        End If
    End Sub
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            LoadCity()
        End If
    End Sub
    ''' <summary>
    ''' Item 0 is the "View All" entry, so each city sits one position above its index in Cities; if
    ''' the site's city is at index 2, cityIndex becomes 3.
    ''' </summary>
    Private Sub LoadCity()
        cboCity.Items.Clear()
        If SelectedCountry Is Nothing Then Exit Sub
        cboCity.Items.Add("- View All - ")
        Dim anIndex, cityIndex As Integer
        cityIndex = -1
        Dim aData As City
        For Each aData In SelectedCountry.Cities
            cboCity.Items.Add(aData.Description)
            If aData.CityCode = CurrentSite.Location.City.CityCode Then
                cityIndex = anIndex + 1
            End If
            anIndex += 1
        Next
        If cityIndex > -1 Then
            cboCity.SelectedIndex = cityIndex
        ElseIf cboCity.Items.Count > 0 Then
            cboCity.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Index 0 ("View All") or no selection yields Nothing, which makes UpdateView fall back to the
    ''' whole country.
    ''' </summary>
    Private ReadOnly Property SelectedCity() As City
        Get
            If SelectedCountry Is Nothing OrElse cboCity.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return SelectedCountry.Cities.Item(cboCity.SelectedIndex - 1)
            End If
        End Get
    End Property
    Private Sub cboCity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        If cboCity.SelectedIndex > -1 Then
            UpdateView()
        End If
    End Sub
    ''' <summary>
    ''' Uses the narrowest scope chosen: the city, then the country, then the whole system, each
    ''' filtered by txtCriteria.
    ''' </summary>
    Private Sub UpdateView()
        If SelectedCity IsNot Nothing Then
            theView = SelectedCity.GetAllLocations(txtCriteria.Text)
            dgLocation.DataSource = theView
        ElseIf SelectedCountry IsNot Nothing Then
            theView = SelectedCountry.GetAllLocations(txtCriteria.Text)
            dgLocation.DataSource = theView
        Else
            theView = theSystem.GetAllLocations(txtCriteria.Text)
            dgLocation.DataSource = theView
        End If
        StatusBarPanel1.Text = "No of Location: " & theView.Count
    End Sub
    ''' <summary>
    ''' Keeps the status count in step when rows in the current view are added, removed or filtered.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Location: " & theView.Count
    End Sub
    Private Sub dgLocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgLocation.CurrentCellChanged
        ' Highlights the whole row rather than a single cell.
        If dgLocation.CurrentRowIndex > -1 Then
            dgLocation.Select(dgLocation.CurrentRowIndex)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Also wired to grid double-click; the grid row index is used to read the matching row of
    ''' theView, whose underlying table row is wrapped in a Location.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgLocation.DoubleClick
        If dgLocation.CurrentRowIndex <= -1 Then Exit Sub
        If CurrentMode = Mode.All Then
            Dim aForm As New frmLocation With {.MdiParent = Me.MdiParent}
            aForm.ShowEdit(New OTIISSystemLib.Location(CType(theView.Item(dgLocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblLocationRow)))
        ElseIf CurrentMode = Mode.LocalMarket Then
            Dim aForm As New frmLocalMarket With {.MdiParent = Me.MdiParent}
            aForm.ShowOfficeMarket(New OTIISSystemLib.Location(CType(theView.Item(dgLocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblLocationRow)))
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        UpdateView()
    End Sub

    ''' <summary>
    ''' Opens a blank location editor under the same MDI parent.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim aForm As New frmLocation With {.MdiParent = Me.MdiParent}
        aForm.ShowAdd()
    End Sub

End Class
