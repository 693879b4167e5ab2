' Provides a window for adding a city to a country or for editing an existing city's description
' and tax region. ShowAdd or ShowEdit sets the mode and the city or country to work on, then fills
' the country list. Selecting a country fires the index-change handler, which refills the tax
' region list from that country. The OK handler validates the entry, then either asks the selected
' country to add a city or writes the changes back onto the edited city, and closes the form.
' Combo indexes map directly onto theSystem.Countries and the country's TaxRegions, so both lists
' must be filled in collection order.
Imports OTIISSystemLib

Public Class frmCity

#Region "Enumeration"

    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

#Region "Variable"

    Private CurrentMode As Mode
    Private _City As City
    Private _Country As Country
    Private _TaxRegion As TaxRegion

#End Region

#Region "Property"

    ''' <summary>
    ''' Relies on cboCountry holding theSystem.Countries in the same order, which is how LoadCountry
    ''' fills it.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex <= -1 Then
                Return Nothing
            Else
                Return theSystem.Countries(cboCountry.SelectedIndex)
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedTaxRegion() As TaxRegion
        Get
            ' Index 0 is the "-Please Select-" placeholder and -1 means the list was emptied, so
            ' both return Nothing. A real entry at combo index 2 maps to TaxRegions(1).
            If cboTaxRegion.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return SelectedCountry.TaxRegions(cboTaxRegion.SelectedIndex - 1)
            End If
        End Get
    End Property

#End Region

#Region "Procedures"

    Friend Sub ShowAdd(ByVal Country As Country)
        _Country = Country
        ' Mode must be set before LoadCountry, because both LoadCountry and the LoadTaxRegion call
        ' that its country selection fires branch on it.
        CurrentMode = Mode.Add
        LoadCountry()
        txtDescription.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal City As City)
        _City = City
        CurrentMode = Mode.Edit
        LoadCountry()
        txtDescription.Text = _City.Description
        StatusBarPanel1.Text = String.Empty
        Me.Show()
    End Sub

    Private Sub LoadCountry()
        cboCountry.Items.Clear()

        For Each Country As Country In theSystem.Countries
            cboCountry.Items.Add(Country.Description)
        Next

        If CurrentMode = Mode.Add Then
            If _Country IsNot Nothing Then
                ' Setting the selection fires cboCountry_SelectedIndexChanged, which loads the tax
                ' regions for that country.
                cboCountry.SelectedItem = _Country.Description
            ElseIf cboCountry.Items.Count > 0 Then
                cboCountry.SelectedIndex = 0
            End If
        Else
            cboCountry.SelectedItem = _City.Country.Description
            ' The country is locked in Edit mode, so a city cannot be moved to another country
            ' from this form.
            cboCountry.Enabled = False
        End If
    End Sub

    Private Sub LoadTaxRegion()
        cboTaxRegion.Items.Clear()
        cboTaxRegion.Items.Add("-Please Select-")

        For Each TaxRegion As TaxRegion In SelectedCountry.TaxRegions
            cboTaxRegion.Items.Add(TaxRegion.Description)
        Next

        If CurrentMode = Mode.Add Then
            ' More than one item means the country has at least one region besides the
            ' placeholder. Otherwise the list is emptied, which leaves SelectedIndex at -1, and
            ' hidden.
            If cboTaxRegion.Items.Count > 1 Then
                cboTaxRegion.SelectedIndex = 0
                ShowTaxRegion()
            Else
                cboTaxRegion.Items.Clear()
                HideTaxRegion()
            End If
        Else
            If cboTaxRegion.Items.Count > 1 Then
                If _City.TaxRegion IsNot Nothing Then
                    cboTaxRegion.SelectedItem = _City.TaxRegion.Description
                Else
                    cboTaxRegion.SelectedIndex = 0
                End If
                ShowTaxRegion()
            Else
                cboTaxRegion.Items.Clear()
                HideTaxRegion()
            End If
        End If

    End Sub

    Private Sub ShowTaxRegion()
        cboTaxRegion.Visible = True
        lblTaxRegion.Visible = True
    End Sub

    Private Sub HideTaxRegion()
        cboTaxRegion.Visible = False
        lblTaxRegion.Visible = False

    End Sub

#End Region

#Region "Events"

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        LoadTaxRegion()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then
            Exit Sub
        End If

        If CurrentMode = Mode.Add Then
            ' SelectedIndex is -1 only when the list was emptied for a country without regions.
            ' Otherwise ValidateEntry has already required a real region.
            If cboTaxRegion.SelectedIndex >= 0 Then
                SelectedCountry.AddCity(txtDescription.Text, SelectedTaxRegion.TaxRegionCode)
            Else
                SelectedCountry.AddCity(txtDescription.Text)
            End If
        ElseIf CurrentMode = Mode.Edit Then
            If cboTaxRegion.SelectedIndex >= 0 Then
                _City.TaxRegionCode = SelectedTaxRegion.TaxRegionCode
            End If

            _City.Description = txtDescription.Text
        End If

        Me.Close()
        Me.Dispose()
    End Sub

#End Region

#Region "Functions"

    Private Function ValidateEntry() As Boolean
        ' Only checked in Add mode, because Edit mode preselects and locks the city's own country.
        If CurrentMode = Mode.Add Then
            If SelectedCountry Is Nothing Then
                StatusBarPanel1.Text = "Please select country"
                cboCountry.Focus()
                Return False
            End If
        End If

        If txtDescription.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Please entery description"
            txtDescription.Focus()
            Return False
        End If

        ' A tax region is required only when the selected country has any.
        If cboTaxRegion.Items.Count > 1 Then
            If SelectedTaxRegion Is Nothing Then
                StatusBarPanel1.Text = "Please select a tax region"
                cboTaxRegion.Focus()
                Return False
            End If
        End If

        Return True
    End Function

#End Region

End Class
