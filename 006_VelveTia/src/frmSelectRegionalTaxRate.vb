' Lets the user browse regional tax rates through three linked combo boxes (country, then tax
' region, then tax) and opens frmRegionalTaxRate to add or edit a rate. Setting each combo's
' SelectedIndex fires its SelectedIndexChanged handler, which fills the next combo, so one call to
' ShowSelectRegionalTaxRate drives the chain from LoadCountry down to binding the grid. Each combo
' index maps to a list position: countries through _CountryList, regions through
' SelectedCountry.TaxRegions, and taxes through SelectedTaxRegion.RegionalTaxs shifted by one.
Imports OTIISSystemLib

Public Class frmSelectRegionalTaxRate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the countries in the same order as cboCountry's items, so a combo index maps straight
    ''' to a Country.
    ''' </summary>
    Dim _CountryList As New ArrayList
    Private WithEvents theView As RegionalTaxRateView

    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex < 0 Then
                Return Nothing
            End If
            Return _CountryList.Item(cboCountry.SelectedIndex)
        End Get
    End Property

    Private ReadOnly Property SelectedTaxRegion() As TaxRegion
        Get
            If cboTaxRegion.SelectedIndex < 0 Then
                Return Nothing
            End If
            ' Relies on cboTaxRegion having been filled from this same TaxRegions collection in
            ' the same order.
            Return SelectedCountry.TaxRegions(cboTaxRegion.SelectedIndex)
        End Get
    End Property

    Private ReadOnly Property SelectedRegionalTax() As RegionalTax
        Get
            ' Index 0 is the "- View All -" or "No tax code found" entry, so it yields Nothing and
            ' later entries shift down by one; for example, index 2 returns RegionalTaxs(1).
            If cboTax.SelectedIndex <= 0 Then
                Return Nothing
            End If
            Return SelectedTaxRegion.RegionalTaxs(cboTax.SelectedIndex - 1)
        End Get
    End Property

    Friend Sub ShowSelectRegionalTaxRate()
        LoadCountry()
        Me.Show()
    End Sub

    'Load the list of country into the combobox
    Private Sub LoadCountry()
        Dim intSelectedIndex
        Dim objCountry As Country

        cboCountry.Items.Clear()

        'Load those countires with regional tax
        For Each objCountry In theSystem.Countries
            If objCountry.HasTaxRegion = True Then
                _CountryList.Add(objCountry)
            End If
        Next

        ' Sorted before the combo is filled so that item positions and list positions stay
        ' identical.
        _CountryList.Sort()

        ' Stays at the first country when the current site's country has no tax regions.
        intSelectedIndex = 0

        For Each objCountry In _CountryList
            cboCountry.Items.Add(objCountry.Description)
            If objCountry.CountryCode = CurrentSite.Country.CountryCode Then
                intSelectedIndex = cboCountry.Items.Count - 1
            End If
        Next
        If cboCountry.Items.Count > 0 Then
            ' This assignment raises cboCountry_SelectedIndexChanged, which goes on to fill the
            ' regions, the taxes and the grid.
            cboCountry.SelectedIndex = intSelectedIndex
        End If
    End Sub

    Private Sub LoadRegion()
        Dim objTaxRegion As TaxRegion

        cboTaxRegion.Items.Clear()

        If SelectedCountry Is Nothing Then
            Return
        End If
        For Each objTaxRegion In SelectedCountry.TaxRegions
            cboTaxRegion.Items.Add(objTaxRegion.Description)
        Next
        ' Raises cboTaxRegion_SelectedIndexChanged, which fills the tax combo.
        cboTaxRegion.SelectedIndex = 0
    End Sub

    Private Sub LoadTax()
        Dim objTax As RegionalTax

        cboTax.Items.Clear()

        If SelectedTaxRegion Is Nothing Then
            Return
        End If

        If SelectedTaxRegion.RegionalTaxs.Count > 0 Then
            cboTax.Items.Add("- View All - ")

            For Each objTax In SelectedTaxRegion.RegionalTaxs
                cboTax.Items.Add(objTax.Name)
            Next

            ' Raises cboTax_SelectedIndexChanged with the "View All" entry selected, so the grid
            ' first shows every rate in the region.
            cboTax.SelectedIndex = 0

            cboTax.Enabled = True
            btnAdd.Enabled = True
        Else
            ' The placeholder keeps index 0 occupied, so the offset in SelectedRegionalTax still
            ' holds.
            cboTax.Items.Add("No tax code found")
            cboTax.SelectedIndex = 0
            cboTax.Enabled = False
            btnAdd.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' theView is declared WithEvents, so assigning a new view rewires this handler and the count
    ''' keeps tracking that view's list changes.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Regional Tax Rate : " & theView.Count
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            LoadRegion()
        End If
    End Sub

    Private Sub cboTaxRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTaxRegion.SelectedIndexChanged
        If cboTaxRegion.SelectedIndex > -1 Then
            LoadTax()
        End If
    End Sub

    Private Sub cboTax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTax.SelectedIndexChanged
        If cboTax.SelectedIndex > -1 Then
            ' Nothing here means the "View All" entry (index 0) is selected, so the grid is bound
            ' to the whole region's rates.
            If SelectedRegionalTax Is Nothing = False Then
                theView = SelectedRegionalTax.GetRegionalTaxRate()
                dgTaxRate.DataSource = theView
            Else
                theView = SelectedTaxRegion.GetAllRegionalTaxRate()
                dgTaxRate.DataSource = theView
            End If
            StatusBarPanel1.Text = "No of Regional Tax Rate : " & theView.Count
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim theFrmRegionalTaxRate As frmRegionalTaxRate

        If SelectedTaxRegion.RegionalTaxs.Count < 1 Then
            StatusBarPanel1.Text = "Please enter RegionalTaxCode"
            Return
        End If

        theFrmRegionalTaxRate = New frmRegionalTaxRate
        theFrmRegionalTaxRate.MdiParent = Me.MdiParent
        ' SelectedRegionalTax is Nothing while "View All" is selected, so the add form then
        ' receives no specific tax.
        theFrmRegionalTaxRate.ShowAdd(SelectedCountry, SelectedTaxRegion, SelectedRegionalTax)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid, so both actions open the current row for editing.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgTaxRate.DoubleClick, btnSelect.Click
        Dim theFrmRegionalTaxRate As frmRegionalTaxRate
        Dim objRegionalTaxRate As RegionalTaxRate

        If dgTaxRate.CurrentRowIndex <= -1 Then
            Return
        End If

        If cboCountry.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "No Tax Rate Data found"
            Return
        End If

        If cboTax.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = "No Tax Rate Data found"
            Return
        End If

        ' Uses the grid's current row number as a position in theView, which is the grid's data
        ' source.
        objRegionalTaxRate = theView.GetRegionalTaxRate(dgTaxRate.CurrentRowIndex)
        theFrmRegionalTaxRate = New frmRegionalTaxRate
        theFrmRegionalTaxRate.MdiParent = Me.MdiParent
        theFrmRegionalTaxRate.ShowEdit(SelectedCountry, SelectedTaxRegion, objRegionalTaxRate)
    End Sub
End Class
