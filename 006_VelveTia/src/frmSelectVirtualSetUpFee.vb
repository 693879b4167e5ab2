' Lets the user browse set-up fees by service type, country and city, then open a chosen row in
' another form. ShowVirtualSetUpFee fills the type box and then the country box. Choosing a
' country rebuilds the city box, and each type or city change rebuilds the grid through LoadView.
' The sorted _CountryList and _CityList hold the objects behind the combo entries, so combo
' positions map back to them by index. The grid shows theView, which btnSelect reads by row index.
Imports OTIISSystemLib

Public Class frmSelectVirtualSetUpFee
    Private theView As SetUpFeeItemView
    Private _CityList As ArrayList
    Private _CountryList As ArrayList

    ''' <summary>
    ''' Combo index 0 is the "- View All - " entry, so index n maps to _CityList(n - 1). For
    ''' example, index 3 gives the third sorted city, and index 0 gives Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedCity() As City
        Get
            If Me.cboCity.SelectedIndex > 0 Then
                Return CType(Me._CityList(Me.cboCity.SelectedIndex - 1), City)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' The country combo has no extra entry, so its index maps straight into _CountryList.
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If Me.cboCountry.SelectedIndex > -1 Then
                Return CType(Me._CountryList(Me.cboCountry.SelectedIndex), Country)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Friend Sub ShowVirtualSetUpFee()
        Try
            ' The wait cursor is set on the MDI parent, so MdiParent must be set before this call;
            ' Finally restores it even if loading throws.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            ' The type box is filled first, and its selection fires LoadView, which does nothing
            ' yet because no city is selected. Loading countries then selects the first one, which
            ' cascades through LoadCity into the first real LoadView.
            LoadServiceType()
            'Load country
            LoadCountry()
            Me.Show()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadView()
        ' Both boxes need a selection; this skips change events raised while the boxes are cleared
        ' or refilled.
        If cboCity.SelectedIndex <> -1 AndAlso cboType.SelectedIndex <> -1 Then
            ' Index 0 is "Virtual Office" as added by LoadServiceType; any other index loads
            ' coworking fees.
            If Me.cboType.SelectedIndex = 0 Then
                Me.theView = theSystem.GetAllVirtualOfficeSetUpFees
            Else
                Me.theView = theSystem.GetAllCoworkingSetUpFees
            End If

            ' The filters are set before LoadFilter applies them; a Nothing city comes from the "-
            ' View All - " entry.
            Me.theView.SelectedCountry = Me.SelectedCountry
            Me.theView.SelectedCity = Me.SelectedCity
            Me.theView.LoadFilter()
            dgVirtualSetUpFeeItem.DataSource = theView
            StatusBar1.Text = "No of Data:" & theView.Count
        End If
    End Sub
    Private Sub LoadServiceType()
        cboType.Items.Clear()
        cboType.Items.Add("Virtual Office")
        cboType.Items.Add("Coworking")
        cboType.SelectedIndex = 0
    End Sub
    Private Sub cboType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        LoadView()
    End Sub

    '--------------------------------------------------------
    'Purpose : to load city
    '--------------------------------------------------------
    Private Sub LoadCity()
        Dim City As City

        Me._CityList = New ArrayList
        For Each City In Me.SelectedCountry.Cities
            Me._CityList.Add(City)
        Next
        ' Sorting fixes the order in which entries are added to the combo, and SelectedCity relies
        ' on that order.
        Me._CityList.Sort()
        Me.cboCity.Items.Clear()
        Me.cboCity.Items.Add("- View All - ")

        For Each City In Me._CityList
            Me.cboCity.Items.Add(City.Description)
        Next
        ' Selecting the View All entry raises cboCity's change event, which reloads the grid for
        ' the new country.
        Me.cboCity.SelectedIndex = 0
    End Sub

    Private Sub cboCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        LoadView()
    End Sub

    '--------------------------------------------------------
    'Purpose : to load country
    '--------------------------------------------------------
    Private Sub LoadCountry()
        Dim Country As Country
        Dim intCtr As Integer

        _CountryList = New ArrayList
        For Each Country In theSystem.Countries
            _CountryList.Add(Country)
        Next
        Me._CountryList.Sort()
        Me.cboCountry.Items.Clear()

        For intCtr = 0 To Me._CountryList.Count - 1
            Me.cboCountry.Items.Add(CType(Me._CountryList(intCtr), Country).Description)
        Next
        Me.cboCountry.SelectedIndex = 0
    End Sub
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        ' Clearing the items can leave the index at -1, and the guard keeps LoadCity from reading
        ' a Nothing country.
        If cboCountry.SelectedIndex > -1 Then
            LoadCity()
        End If
    End Sub

    Private Sub dgVirtualSetUpFeeItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVirtualSetUpFeeItem.CurrentCellChanged
        ' Selects the whole row of the current cell, so the row that btnSelect will use is
        ' highlighted.
        If dgVirtualSetUpFeeItem.CurrentRowIndex > -1 Then dgVirtualSetUpFeeItem.Select(dgVirtualSetUpFeeItem.CurrentRowIndex)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Me.dgVirtualSetUpFeeItem.CurrentRowIndex > -1 Then
            Dim frmVirtualSetUpFee As New frmVirtualSetUpFee
            frmVirtualSetUpFee.MdiParent = Me.MdiParent
            ' The current row index picks the site from theView, and the fee type follows the type
            ' box. IIf returns Object, so CType converts the result back to the enum.
            frmVirtualSetUpFee.ShowVirtualOfficeSetUp(Me.theView.GetSite(Me.dgVirtualSetUpFeeItem.CurrentRowIndex), CType(IIf(cboType.SelectedIndex = 0, OTIISSystemLib.OTIISSetUpFeeType.VirtualOfficeSetUpFee, OTIISSystemLib.OTIISSetUpFeeType.CoworkingSetUpFee), OTIISSystemLib.OTIISSetUpFeeType))
        End If
    End Sub
End Class
