' Shows a window for choosing a tax code and rate per item within a country's tax regions, and
' saves the choices. A country combo fills the tax-region combo, and changing region, activity
' group or item rebuilds a filter on a RegionalItemTaxView bound to an Xceed grid. Moving to a row
' fills the tax-name drop-down with that row's region taxes, and picking a name fills the hidden
' tax code and the rate. The view must exist before the country combo is loaded, because its
' selection events refresh the grid at once. OK commits the current row edit before writing the
' view back.
Imports OTIISSystemLib
Imports ValbeRel
Imports Xceed.Grid
Imports Xceed.Editors

Public Class frmSetRegionalTaxRateForItems
    ''' <summary>
    ''' Bound to the grid and filtered in UpdateView; edits made in the grid are saved from here in
    ''' btnOK_Click.
    ''' </summary>
    Private WithEvents theView As RegionalItemTaxView
    ''' <summary>
    ''' Countries that have tax regions, sorted; positions match cboCountry items because both are
    ''' filled in the same loop order.
    ''' </summary>
    Private _CountryList As New ArrayList
    ''' <summary>
    ''' These names serve both as column keys of the grid and view and as field names in the filter
    ''' query.
    ''' </summary>
    Private Const TaxRegionDescription As String = "TaxRegionDescription"
    Private Const ItemCode As String = "ItemCode"
    Private Const ItemName As String = "ItemName"
    Private Const TaxCode As String = "TaxCode"
    Private Const TaxCodeName As String = "TaxCodeName"
    Private Const TaxRate As String = "TaxRate"
    Private Const TaxRegionCode As String = "TaxRegionCode"
    Private Const CountryCode As String = "CountryCode"
    Private Const ActivityCode As String = "ActivityCode"

    ''' <summary>
    ''' Maps the combo position to the Country at the same position in _CountryList; returns Nothing
    ''' when nothing is selected (index -1).
    ''' </summary>
    Private ReadOnly Property SelectedCountry() As Country
        Get
            If cboCountry.SelectedIndex < 0 Then
                SelectedCountry = Nothing
            Else
                SelectedCountry = _CountryList(cboCountry.SelectedIndex)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Regions are indexed in the same order LoadRegion added their descriptions to cboTaxRegion.
    ''' </summary>
    Private ReadOnly Property SelectedTaxRegion() As TaxRegion
        Get
            If cboTaxRegion.SelectedIndex < 0 Then
                Return Nothing
            Else
                Return SelectedCountry.TaxRegions(cboTaxRegion.SelectedIndex)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Index 0 is the "- View All -" entry, so 0 or no selection means no filter, and other indexes
    ''' shift down by one, e.g. combo index 3 gives ActivityGroups(2).
    ''' </summary>
    Private ReadOnly Property SelectedActivityGroup() As ActivityGroup
        Get
            If cboActivityGroup.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return theSystem.ActivityGroups(cboActivityGroup.SelectedIndex - 1)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Runs from UpdateView before each grid rebuild, so the Xceed grid, editor and validation
    ''' components are licensed before they are used.
    ''' </summary>
    Private Sub LoadLicenseKey()
        Xceed.Grid.Licenser.LicenseKey = "XCEED-GRID-LICENSE-KEY"
        Xceed.Editors.Licenser.LicenseKey = "XCEED-EDITORS-LICENSE-KEY"
        Xceed.Validation.Licenser.LicenseKey = "XCEED-VALIDATION-LICENSE-KEY"
    End Sub
    Friend Sub ShowSetRegionalTaxRateForItems()
        ' Created before LoadCountry, whose selection change runs LoadRegion and then UpdateView,
        ' which needs the view.
        theView = New RegionalItemTaxView()
        theView.AllowDelete = False
        theView.AllowNew = False
        LoadCountry()
        LoadActivityGroup()
        Me.Show()
    End Sub
    ''' <summary>
    ''' Same as the parameterless overload, but selects the given country and then filters to the
    ''' given item and its activity group.
    ''' </summary>
    Friend Sub ShowSetRegionalTaxRateForItems(ByVal PreSelectedCountry As Country, ByVal PreSelectedItem As ItemMaster)
        theView = New RegionalItemTaxView()
        theView.AllowDelete = False
        theView.AllowNew = False
        LoadCountry(PreSelectedCountry)
        LoadActivityGroup()
        LoadItem(PreSelectedItem)
        Me.Show()
    End Sub
    Private Sub LoadCountry()
        Dim _SelectedIndex As Integer
        Dim _Country As Country
        cboCountry.Items.Clear()

        ' Only countries with tax regions are listed, so LoadRegion always has regions to offer.
        For Each _Country In theSystem.Countries
            If _Country.HasTaxRegion Then
                _CountryList.Add(_Country)
            End If
        Next
        _CountryList.Sort()

        ' Defaults to the first country unless one matches the current site's country code.
        _SelectedIndex = 0
        For Each _Country In _CountryList
            cboCountry.Items.Add(_Country.Description)
            If (_Country.CountryCode = CurrentSite.Country.CountryCode) Then
                _SelectedIndex = cboCountry.Items.Count - 1
            End If
        Next
        ' Setting the index fires cboCountry_SelectedIndexChanged, which loads the regions and
        ' then refreshes the grid.
        cboCountry.SelectedIndex = _SelectedIndex
    End Sub
    Private Sub LoadCountry(ByVal _country As Country)
        Dim i As Integer
        Dim _CountryItem As Country
        cboCountry.Items.Clear()

        Dim _SelectedIndex As Integer = 0
        For Each _CountryItem In theSystem.Countries
            If _CountryItem.HasTaxRegion Then
                _CountryList.Add(_CountryItem)
            End If
        Next
        _CountryList.Sort()
        For Each _CountryItem In _CountryList
            cboCountry.Items.Add(_CountryItem.Description)
            ' i counts the position in the sorted list, which is the same as the combo position;
            ' with no match the first country stays selected.
            If _country.CountryCode = _CountryItem.CountryCode Then
                _SelectedIndex = i
            End If
            i += 1
        Next
        cboCountry.SelectedIndex = _SelectedIndex

    End Sub
    ''' <summary>
    ''' Rebuilds the region list for the selected country and selects the first region, which fires
    ''' cboTaxRegion_SelectedIndexChanged and so UpdateView.
    ''' </summary>
    Private Sub LoadRegion()
        Dim _TaxRegion As TaxRegion
        cboTaxRegion.Items.Clear()

        If IsNothing(SelectedCountry) Then Return

        For Each _TaxRegion In SelectedCountry.TaxRegions
            cboTaxRegion.Items.Add(_TaxRegion.Description)
        Next
        cboTaxRegion.SelectedIndex = 0
    End Sub
    Private Sub LoadActivityGroup()
        Dim _ActivityGroup As ActivityGroup
        cboActivityGroup.Items.Clear()
        ' Placeholder at index 0 meaning no activity filter; SelectedActivityGroup relies on this
        ' offset.
        cboActivityGroup.Items.Add("- View All -")

        For Each _ActivityGroup In theSystem.ActivityGroups
            cboActivityGroup.Items.Add(_ActivityGroup.ActivityCode)
        Next
        cboActivityGroup.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Finds the combo entry whose text equals the item's activity code; setting that index
    ''' triggers its own refresh before the item code is filled in and UpdateView runs again with
    ''' the item filter.
    ''' </summary>
    Private Sub LoadItem(ByVal _ItemMaster As ItemMaster)
        Dim ActivityGroupObject As Object
        Dim i As Integer = 0

        For Each ActivityGroupObject In cboActivityGroup.Items
            If CStr(ActivityGroupObject) = _ItemMaster.ActivityGroup.ActivityCode Then
                cboActivityGroup.SelectedIndex = i
                Exit For
            End If
            i = i + 1
        Next
        txtItem.Text = _ItemMaster.ItemCode
        txtItemName.Text = _ItemMaster.ItemName

        UpdateView()
    End Sub
    Private Sub UpdateView()
        LoadLicenseKey()

        ' Opening and closing an edit on the current row pushes any pending cell change into the
        ' view before the filter changes.
        If Not IsNothing(XGrid.CurrentRow) Then

            CType(XGrid.CurrentRow, Xceed.Grid.CellRow).BeginEdit()
            CType(XGrid.CurrentRow, Xceed.Grid.CellRow).EndEdit()

        End If

        ' Country is always part of the filter; region, activity group and item code are added as
        ' equality conditions only when chosen, e.g. with no region, no group and no item text,
        ' every row of the country is shown.
        Dim Query As New SearchQuery
        Query.addEqual(CountryCode, SelectedCountry.CountryCode)

        If Not IsNothing(SelectedTaxRegion) Then
            Query.addEqual(TaxRegionCode, SelectedTaxRegion.TaxRegionCode)
        End If
        If Not IsNothing(SelectedActivityGroup) Then
            Query.addEqual(ActivityCode, SelectedActivityGroup.ActivityCode)
        End If
        If txtItem.Text.Length > 0 Then
            Query.addEqual(ItemCode, txtItem.Text)
        End If

        theView.RowFilter = Query.GetString
        LoadGrid()
        ' Shows the number of rows left in the view after filtering.
        StatusBarPanel1.Text = "No of RegionalItemTax : " & theView.Count()

    End Sub
    Private Sub LoadGrid()
        XGrid.BeginInit()
        PopulateGrild()
        SetGridStyle()
        XGrid.EndInit()
    End Sub
    Private Sub PopulateGrild()
        XGrid.AllowDrop = True
        GroupByRow1.Visible = False

        ' Only the columns added below appear; TaxCodeName is the only editable visible column,
        ' while TaxCode and TaxRegionCode stay hidden but hold values used by the handlers.
        XGrid.AutoCreateColumns = False
        XGrid.DataSource = theView

        XGrid.Columns.Add(New DataBoundColumn(TaxRegionDescription))
        XGrid.Columns(TaxRegionDescription).Title = "Tax Region"
        XGrid.Columns(TaxRegionDescription).ReadOnly = True
        XGrid.Columns(TaxRegionDescription).Width = 100

        XGrid.Columns.Add(New DataBoundColumn(TaxRegionCode))
        XGrid.Columns(TaxRegionCode).ReadOnly = True
        XGrid.Columns(TaxRegionCode).Visible = False

        XGrid.Columns.Add(New DataBoundColumn(ItemCode))
        XGrid.Columns(ItemCode).Title = "Item Code"
        XGrid.Columns(ItemCode).ReadOnly = True
        XGrid.Columns(ItemCode).Width = 100

        XGrid.Columns.Add(New DataBoundColumn(ItemName))
        XGrid.Columns(ItemName).Title = "Item Name"
        XGrid.Columns(ItemName).ReadOnly = True
        XGrid.Columns(ItemName).Width = 200

        XGrid.Columns.Add(New DataBoundColumn(TaxCode))
        XGrid.Columns(TaxCode).Visible = False
        XGrid.Columns(TaxCode).Width = 100

        XGrid.Columns.Add(New DataBoundColumn(TaxCodeName))
        XGrid.Columns(TaxCodeName).Width = 120
        XGrid.Columns(TaxCodeName).Title = "Tax Name"

        XGrid.Columns.Add(New DataBoundColumn(TaxRate))
        XGrid.Columns(TaxRate).Title = "Tax Rate"
        XGrid.Columns(TaxRate).ReadOnly = True
        ' Shows three decimals, e.g. a rate of 7.5 displays as 7.500.
        XGrid.Columns(TaxRate).FormatSpecifier = "#0.000"
    End Sub
    Private Sub SetGridStyle()
        XGrid.DataRowTemplate.Height = 20

        XGrid.SingleClickEdit = True

        Dim ss As New Xceed.Grid.StyleSheet

        ' Set the GridControl display properties.
        ss.Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ss.Grid.BackColor = System.Drawing.SystemColors.AppWorkspace
        ss.Grid.ForeColor = System.Drawing.Color.Black
        ss.Grid.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        ss.Grid.SelectionForeColor = System.Drawing.SystemColors.ActiveCaptionText
        ss.Grid.InactiveSelectionBackColor = System.Drawing.Color.White
        ss.Grid.InactiveSelectionForeColor = System.Drawing.Color.Black
        ss.Grid.GridLineColor = System.Drawing.Color.LightGray
        ss.ColumnManagerRow.ForeColor = System.Drawing.Color.Black

        ' Set the DataRow display properties. Row Version 1
        ss.DataRows.Add(New VisualGridElementStyle)
        ss.DataRows(0).ForeColor = System.Drawing.Color.Black
        ss.DataRows(0).BackColor = System.Drawing.Color.White

        XGrid.ApplyStyleSheet(ss)

    End Sub


    ''' <summary>
    ''' Builds the tax-name drop-down for the current row's region each time the current cell moves,
    ''' since rows in different regions offer different taxes; rows without a region code are left
    ''' alone.
    ''' </summary>
    Private Sub XGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XGrid.CurrentCellChanged
        If Not IsNothing(XGrid.CurrentRow) Then
            Dim _Row As Xceed.Grid.DataRow = CType(XGrid.CurrentRow, Xceed.Grid.DataRow)
            If Not IsNothing(_Row.Cells(TaxRegionCode)) AndAlso Not IsDBNull(_Row.Cells(TaxRegionCode).Value) Then
                Dim _ComboBox As Xceed.Editors.WinComboBox
                Dim _TaxRegion As TaxRegion
                _ComboBox = New Xceed.Editors.WinComboBox
                _ComboBox.Columns.Add(New Xceed.Editors.ColumnInfo(TaxCodeName, GetType(String)))
                _ComboBox.ValueMember = TaxCodeName

                CType(_ComboBox, Xceed.Editors.WinTextBox).DropDownSize = New System.Drawing.Size(100, 150)
                _ComboBox.AllowFreeText = False
                CType(_ComboBox, Xceed.Editors.WinTextBoxBase).BorderStyle = Xceed.Editors.EnhancedBorderStyle.None
                _ComboBox.ColumnWidthAdjustment = Xceed.Editors.ColumnWidthAdjustment.None
                CType(_ComboBox, Xceed.Editors.WinTextBox).DropDownButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
                CType(_ComboBox, Xceed.Editors.WinTextBox).DropDownButton.AutoSizeMode = CType(6, Xceed.Editors.AutoSizeMode)
                CType(_ComboBox, Xceed.Editors.WinTextBox).DropDownButton.ButtonType = New Xceed.Editors.ButtonType(CType(0, Xceed.Editors.ButtonBackgroundImageType), CType(41, Xceed.Editors.ButtonImageType))

                ' First entry lets the user clear the tax; TaxCode_ValueChanged turns it into rate
                ' 0 and an empty code.
                _ComboBox.Items.Add(New Object() {"- N/A -"})
                For Each _TaxRegion In SelectedCountry.TaxRegions
                    If _TaxRegion.TaxRegionCode = _Row.Cells(TaxRegionCode).Value Then
                        For Each _RegionalTax As RegionalTax In _TaxRegion.RegionalTaxs
                            _ComboBox.Items.Add(New Object() {_RegionalTax.Name})
                        Next
                    End If
                Next
                ' Caps the visible list length at 8, e.g. 5 entries show 5 and 12 entries show 8
                ' with scrolling.
                _ComboBox.MaxDropDownItems = IIf(_ComboBox.Items.Count < 8, _ComboBox.Items.Count, 8)
                ' The editor and viewer are set on the whole column, so they reflect the region of
                ' the row most recently entered.
                XGrid.Columns(TaxCodeName).CellEditorManager = New Xceed.Grid.Editors.ComboBoxEditor(_ComboBox)
                XGrid.Columns(TaxCodeName).CellViewerManager = New Xceed.Grid.Viewers.ComboBoxViewer(_ComboBox)
                ' Removing before adding keeps exactly one subscription, even though this runs on
                ' every cell change.
                RemoveHandler XGrid.DataRowTemplate.Cells(TaxCodeName).ValueChanged, AddressOf TaxCode_ValueChanged
                AddHandler XGrid.DataRowTemplate.Cells(TaxCodeName).ValueChanged, AddressOf TaxCode_ValueChanged
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills TaxRate and TaxCode on the same row from the chosen tax name, looking the name up
    ''' among the taxes of that row's region.
    ''' </summary>
    Private Sub TaxCode_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim _Cell As Cell = CType(sender, Cell)
        If Not IsDBNull(_Cell.Value) Then
            If (_Cell.Value = "- N/A -") Then
                _Cell.ParentRow.Cells(TaxRate).Value = 0
                _Cell.ParentRow.Cells(TaxCode).Value = DBNull.Value
            End If
            Dim _TaxRegion As TaxRegion = SelectedCountry.GetTaxRegion(_Cell.ParentRow.Cells(TaxRegionCode).Value)
            For Each _RegionalTax As RegionalTax In _TaxRegion.RegionalTaxs
                If _RegionalTax.Name = _Cell.Value Then
                    ' The rate is the tax's default rate as of today's date.
                    _Cell.ParentRow.Cells(TaxRate).Value = _TaxRegion.GetRegionalTax(_RegionalTax.TaxCode).DefaultRate(Today)
                    _Cell.ParentRow.Cells(TaxCode).Value = _RegionalTax.TaxCode
                    Exit For
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Ignores the -1 index raised while the combo is being cleared.
    ''' </summary>
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCountry.SelectedIndexChanged
        If cboCountry.SelectedIndex > -1 Then
            LoadRegion()
        End If
    End Sub
    Private Sub cboTaxRegion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTaxRegion.SelectedIndexChanged
        UpdateView()
    End Sub
    Private Sub cboActivityGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged
        UpdateView()
    End Sub
    ''' <summary>
    ''' Clears the shown item name when the code is blanked, but does not refresh the grid until
    ''' another filter change.
    ''' </summary>
    Private Sub txtItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        If txtItem.Text.Trim.Length = 0 Then
            txtItemName.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Opens the item search limited to the chosen activity group when there is one, seeded with
    ''' the typed code; the result is read right after the call returns, and only OK updates the
    ''' item fields and the grid.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim _SearchItemMaster As New frmSearchItemMaster
        If Not IsNothing(SelectedActivityGroup) Then
            _SearchItemMaster.ShowAllItemMaster(SelectedActivityGroup, txtItem.Text.Trim)
        Else
            _SearchItemMaster.ShowAllItemMaster(txtItem.Text.Trim)
        End If
        If _SearchItemMaster.DialogResult = DialogResult.OK Then
            txtItem.Text = _SearchItemMaster.SelectedItem.ItemCode
            txtItemName.Text = _SearchItemMaster.SelectedItem.ItemName
            UpdateView()
        End If
        txtItem.Focus()
        _SearchItemMaster.Dispose()

    End Sub

    ''' <summary>
    ''' Applies one tax to every row in the grid: stops with a status message if the selected region
    ''' has no taxes, otherwise asks the user to pick one.
    ''' </summary>
    Private Sub btnAssignAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAssignAll.Click
        If SelectedTaxRegion.RegionalTaxs.Count < 1 Then
            StatusBarPanel1.Text = "Please enter RegionalTaxCode"
            Exit Sub
        End If

        Dim frmsrt As New frmSearchRegionalTax
        frmsrt.ShowSearchRegionalTax(SelectedTaxRegion)

        If frmsrt.DialogResult = DialogResult.OK Then
            If Not IsNothing(frmsrt.SelectedRegionalTax) Then
                Dim _TaxCode As Integer = frmsrt.SelectedRegionalTax.TaxCode
                Dim _TaxName As String = frmsrt.SelectedRegionalTax.Name
                Dim _TaxRate As Decimal = frmsrt.SelectedRegionalTax.DefaultRate(Today)
                ' Every displayed row gets the same code, name and today's default rate; choosing
                ' OK with no tax selected resets each row to "- N/A -" with rate 0.
                For Each _CellRow As CellRow In XGrid.DataRows
                    _CellRow.Cells(TaxCode).Value = _TaxCode
                    _CellRow.Cells(TaxCodeName).Value = _TaxName
                    _CellRow.Cells(TaxRate).Value = _TaxRate
                Next
            Else
                For Each _CellRow As CellRow In XGrid.DataRows
                    _CellRow.Cells(TaxCode).Value = DBNull.Value
                    _CellRow.Cells(TaxCodeName).Value = "- N/A -"
                    _CellRow.Cells(TaxRate).Value = 0
                Next
            End If
        End If

        frmsrt.Dispose()

    End Sub

    ''' <summary>
    ''' Commits the edit in progress on the current row so that the last change is included when the
    ''' view writes its rows back.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not IsNothing(XGrid.CurrentRow) Then
            CType(XGrid.CurrentRow, Xceed.Grid.CellRow).BeginEdit()
            CType(XGrid.CurrentRow, Xceed.Grid.CellRow).EndEdit()
        End If
        theView.UpdateRegionalItemTax()

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
