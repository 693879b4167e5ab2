' Lets the user pick a country that has tax regions, then one region or all of them, and lists the
' matching regional tax codes in a grid with a count in the status bar. Picking a country refills
' the region box, and its default entry shows every code in that country. Picking a region rebinds
' the grid to that region's view. The shared view field feeds the grid, the status count and the
' edit form, and its ListChanged event keeps the count current. Add and Select open a regional tax
' form in the same MDI parent.
Imports OTIISSystemLib
Public Class frmSelectRegionalTax

    ''' <summary>
    ''' Held WithEvents so that ListChanged can refresh the status count whenever rows in the bound
    ''' view change.
    ''' </summary>
    Private WithEvents theView As RegionalTaxView
    ''' <summary>
    ''' Holds the countries that have tax regions, in the same order as cboCountry's items, so a
    ''' combo index is also an index into this list.
    ''' </summary>
    Private _CountryList As New ArrayList

    Friend Sub ShowSelectRegionalTax()
        LoadCountry()
        Show()
    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Clear()
        For Each theCountry As Country In theSystem.Countries
            If theCountry.HasTaxRegion Then
                _CountryList.Add(theCountry)
            End If
        Next theCountry
        ' The list is sorted before the combo is filled so both keep the same order; the order
        ' comes from Country's own comparison.
        _CountryList.Sort()
        Dim SelectedIndex = 0
        For Each theCountry As Country In _CountryList
            cboCountry.Items.Add(theCountry.Description)
            ' If the current site's country is not listed, SelectedIndex stays 0 and the first
            ' country is chosen.
            If theCountry.CountryCode = CurrentSite.Country.CountryCode Then SelectedIndex = cboCountry.Items.Count - 1
        Next theCountry
        If cboCountry.Items.Count > 0 Then
            ' Setting the index raises SelectedIndexChanged, which loads the regions and then
            ' fills the grid.
            cboCountry.SelectedIndex = SelectedIndex
        End If
    End Sub

    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex > -1 Then
                Return CType(_CountryList(cboCountry.SelectedIndex), Country)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private Sub LoadTaxRegion()
        cboTaxRegion.Items.Clear()

        If Me.SelectedCountry Is Nothing Then Exit Sub
        cboTaxRegion.Items.Add("- View All - ")
        For Each theTaxRegion As TaxRegion In SelectedCountry.TaxRegions
            cboTaxRegion.Items.Add(theTaxRegion.Description)
        Next theTaxRegion

        ' Index 0 is the View All entry, so the grid first shows every code in the country.
        cboTaxRegion.SelectedIndex = 0
    End Sub

    Private ReadOnly Property SelectedTaxRegion() As TaxRegion
        Get
            If Me.SelectedCountry Is Nothing OrElse cboTaxRegion.SelectedIndex <= 0 Then
                Return Nothing
            Else
                ' The combo is shifted by one for View All, so combo index 3 maps to
                ' TaxRegions(2).
                Return CType(Me.SelectedCountry.TaxRegions(cboTaxRegion.SelectedIndex - 1), TaxRegion)
            End If
        End Get
    End Property

    Private Sub UpdateView()
        If SelectedTaxRegion Is Nothing Then
            theView = SelectedCountry.GetAllRegionalTax
            dgRegionalTaxCode.DataSource = theView
        Else
            theView = SelectedTaxRegion.GetRegionalTaxCode
            dgRegionalTaxCode.DataSource = theView
        End If
        StatusBarPanel1.Text = "No of Regional Tax Code : " & theView.Count
    End Sub

    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Regional Tax Code: " & theView.Count
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            LoadTaxRegion()
        End If
    End Sub

    Private Sub cboTaxRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTaxRegion.SelectedIndexChanged
        If cboTaxRegion.SelectedIndex > -1 Then
            UpdateView()
        End If
    End Sub

    Private Sub dgRegionalTaxCode_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRegionalTaxCode.CurrentCellChanged
        If dgRegionalTaxCode.CurrentRowIndex > -1 Then
            ' Highlights the whole row of the current cell; Select passes this row index to the
            ' view.
            dgRegionalTaxCode.Select(dgRegionalTaxCode.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgRegionalTaxCode.CurrentRowIndex > -1 Then
            Dim theTax As RegionalTax = theView.GetRegionalTax(dgRegionalTaxCode.CurrentRowIndex)
            Dim theForm As New frmRegionalTax
            theForm.MdiParent = MdiParent
            theForm.ShowEdit(SelectedCountry, theTax)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim theForm As New frmRegionalTax
        theForm.MdiParent = MdiParent
        ' Under View All, SelectedTaxRegion is Nothing.
        theForm.ShowAdd(SelectedCountry, SelectedTaxRegion)
    End Sub

End Class
