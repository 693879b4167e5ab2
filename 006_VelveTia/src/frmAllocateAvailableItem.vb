' Shows the allocation rows for one item master, filtered by country, in a grid backed by an
' AvailableItemAllocationView held in theView. ShowPriceList is the entry point: it reloads
' available items, fills the country and activity combos, builds the view, and only then wires the
' combo handlers. A country change, a new item search and a row edit each call ApplyChanges on the
' current view before LoadView replaces it, so pending ticks are kept. Apply commits them
' explicitly and confirms with a message.
Imports OTIISSystemLib

Public Class frmAllocateAvailableItem

#Region " Windows Form Designer generated code "
    Private WithEvents theView As AvailableItemAllocationView

    ''' <summary>
    ''' The combo index maps straight into theSystem.Countries, which holds only because LoadCountry
    ''' adds descriptions in collection order.
    ''' </summary>
    Private ReadOnly Property SelecedCountry() As Country
        Get
            If Me.cboCountry.SelectedIndex > -1 Then
                Return theSystem.Countries(Me.cboCountry.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Relies on LoadActivityGroup adding descriptions in the same order as
    ''' theSystem.ActivityGroups.
    ''' </summary>
    Private ReadOnly Property SelecedActivityGroup() As ActivityGroup
        Get
            If Me.cboActivity.SelectedIndex > -1 Then
                Return theSystem.ActivityGroups(Me.cboActivity.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Looks the item up again on every access, using the trimmed code text; LoadView treats a
    ''' Nothing result as no item chosen.
    ''' </summary>
    Private ReadOnly Property SelecedItemMaster() As ItemMaster
        Get
            Return theSystem.GetItemMasterByCode(Me.txtItem.Text.Trim)
        End Get
    End Property
#End Region


#Region " Show Method"
    Friend Sub ShowPriceList()
        Try
            FormatDataGrid()
            ' The wait cursor is set on the MDI parent too, so MdiParent must be assigned before
            ' this is called; Finally restores both cursors even if loading fails.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            Me.Cursor = Cursors.WaitCursor

            ' Available items are reloaded first so the view built by LoadView reflects current
            ' data.
            theSystem.LoadAvailableItems()

            Me.txtItem.Text = String.Empty
            Me.txtItemName.Text = String.Empty
            LoadCountry()
            LoadActivityGroup()
            LoadView()

            ' The handlers are attached only after both combos are filled and selected, so those
            ' initial selections neither apply changes nor reload the view.
            AddHandler cboActivity.SelectedIndexChanged, AddressOf cboActivity_SelectedIndexChanged
            AddHandler cboCountry.SelectedIndexChanged, AddressOf cboCountry_SelectedIndexChanged
            Me.Show()
            Me.txtItem.Focus()
        Finally
            Me.MdiParent.Cursor = Cursors.Default
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Preselects the current site's country. For example, with countries A, B, C and the site in
    ''' B, index becomes 1; with no match, the first entry is chosen.
    ''' </summary>
    Private Sub LoadCountry()
        Dim i As Integer
        Dim index As Integer = -1

        Me.cboCountry.Items.Clear()

        For Each aCountry As Country In theSystem.Countries
            Me.cboCountry.Items.Add(aCountry.Description)
            If aCountry.CountryCode = CurrentSite.Country.CountryCode Then
                index = i
            End If
            i += 1
        Next

        If Me.cboCountry.Items.Count > 0 Then
            If index > -1 Then
                Me.cboCountry.SelectedIndex = index
            Else
                Me.cboCountry.SelectedIndex = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Pending changes are committed before the view is rebuilt for the newly chosen country.
    ''' </summary>
    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.cboCountry.SelectedIndex > -1 Then
            If Not theView Is Nothing Then
                theView.ApplyChanges()
            End If
            LoadView()
        End If
    End Sub

    Private Sub LoadActivityGroup()
        Me.cboActivity.Items.Clear()
        For Each aActivityGroup As ActivityGroup In theSystem.ActivityGroups
            Me.cboActivity.Items.Add(aActivityGroup.Description)
        Next
        Me.cboActivity.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Changing the group clears the item code, so the next LoadView finds no item until a new one
    ''' is searched. The grid is not reloaded here.
    ''' </summary>
    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.txtItemName.Text = String.Empty
        Me.txtItem.Text = String.Empty
    End Sub

    ''' <summary>
    ''' With no item found, only the status text is reset; theView and the grid keep their previous
    ''' contents.
    ''' </summary>
    Private Sub LoadView()
        If SelecedItemMaster Is Nothing Then
            Me.StatusBarPanel1.Text = "No of Item:0"
        Else
            ' Callers apply pending changes on the previous view before it is replaced here.
            theView = theSystem.GetAllItemAllocations(SelecedItemMaster)
            theView.Country = SelecedCountry
            Me.dgPriceList.DataSource = theView
            Me.StatusBarPanel1.Text = "No of Item:" & theView.Count
        End If
    End Sub

    ''' <summary>
    ''' Highlights the whole row that holds the current cell, so a single click visibly selects a
    ''' row.
    ''' </summary>
    Private Sub dgPriceList_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPriceList.CurrentCellChanged
        If Me.dgPriceList.CurrentRowIndex > -1 Then
            Me.dgPriceList.Select(Me.dgPriceList.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Only text box columns receive the site culture; other column styles keep their own
    ''' formatting.
    ''' </summary>
    Private Sub FormatDataGrid()
        For Each aGridTable As DataGridTableStyle In Me.dgPriceList.TableStyles

            For Each aGridCol As Object In aGridTable.GridColumnStyles
                'format the money and percentage column
                If TypeOf aGridCol Is DataGridTextBoxColumn Then
                    CType(aGridCol, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next

        Next
    End Sub

    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim aForm As New frmSearchItemMaster
        If SelecedActivityGroup Is Nothing Then
            aForm.ShowAllItemMaster(Me.txtItem.Text.Trim)
        Else
            aForm.ShowAllItemMaster(SelecedActivityGroup, Me.txtItem.Text.Trim)
        End If

        ' DialogResult is read after ShowAllItemMaster returns; any result other than OK leaves
        ' the current item and view unchanged.
        If aForm.DialogResult = DialogResult.OK Then
            If Not theView Is Nothing Then theView.ApplyChanges()
            Me.txtItem.Text = aForm.SelectedItem.ItemCode
            Me.txtItemName.Text = aForm.SelectedItem.ItemName
            LoadView()
        End If
        Me.txtItem.Focus()
        aForm.Dispose()
    End Sub

    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        ' Alt+Z and F5 both open the item search from the code box.
        If e.Alt And e.KeyCode = Keys.Z Then
            Me.btnSearchItem_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Me.btnSearchItem_Click(sender, e)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' Also handles btnSelect.Click. The view is reloaded after the edit form returns so the edited
    ''' row shows its new values.
    ''' </summary>
    Private Sub dgPriceList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPriceList.DoubleClick, btnSelect.Click
        If Me.dgPriceList.CurrentRowIndex > -1 Then
            ' Pending ticks are applied before the edit, as the reload after it would drop them.
            theView.ApplyChanges()
            Dim aItemOnSite As AvailableItem = theView.GetAvailableItem(Me.dgPriceList.CurrentRowIndex)
            If Not aItemOnSite Is Nothing Then
                Dim aform As New frmItemOnSite
                aform.ShowEdit(aItemOnSite)
                Me.LoadView()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Both select buttons do nothing until an item has been loaded into a view.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        If theView Is Nothing Then Return
        theView.SelectAll()
    End Sub

    Private Sub btnUnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSelectAll.Click
        If theView Is Nothing Then Return
        theView.UnselectAll()
    End Sub

    ''' <summary>
    ''' Commits the view's pending changes without reloading the grid.
    ''' </summary>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        If theView Is Nothing Then Return
        theView.ApplyChanges()
        OTIISMessageBox.Show("Item allocation has been updated", "Item allocation update", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)
    End Sub
End Class
