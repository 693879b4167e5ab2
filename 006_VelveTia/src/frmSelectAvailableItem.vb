' Lets the user pick a country, an activity group and an item code from cascading combo boxes,
' then lists the matching available items in a grid and opens an edit dialog for the chosen row.
' ShowItems fills the country and activity-group combos, which cascades into the item combo, and
' only then wires the country and item handlers and runs ApplyFilter once. ApplyFilter fetches the
' AvailableItemView on first use and after that only narrows it by item and country, while the
' view's ListChanged event keeps the status-bar count current. Combo indexes are used directly as
' indexes into the matching lists, so each list and its combo must be filled in the same order.
Imports OTIISSystemLib

Public Class frmSelectAvailableItem
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' These hold the current selection, but the Load routines also use them as loop variables, so
    ''' after a load each holds the last entry listed.
    ''' </summary>
    Private _ItemMaster As ItemMaster
    Private _Country As Country
    Private _ActivityGroup As ActivityGroup

    ''' <summary>
    ''' Fetched once by ApplyFilter and then only refiltered; WithEvents lets its ListChanged event
    ''' refresh the status-bar count.
    ''' </summary>
    Private WithEvents theView As AvailableItemView
    Private isFirst As Boolean
    ''' <summary>
    ''' Sorted lists whose positions match the entries of cboItemMaster and cboActivityGroup one to
    ''' one.
    ''' </summary>
    Private _ItemMasterList As ArrayList
    Private _ActivityGroupList As ArrayList
#Region " Windows Form Designer generated code "


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Friend Sub ShowItems()
        txtItemName.Text = ""

        LoadCountry()
        LoadActivityGroup()
        Try
            Me.MdiParent.Cursor = Cursors.WaitCursor
            ' These handlers are attached only after both loads, so the selections made while
            ' loading do not each run a filter; the single ApplyFilter call below covers them.
            AddHandler cboCountry.SelectedIndexChanged, AddressOf cboCountry_SelectedIndexChanged
            AddHandler cboItemMaster.SelectedIndexChanged, AddressOf cboItemMaster_SelectedIndexChanged
            ApplyFilter()
        Finally
            ' Runs even when ApplyFilter returns early after a failed load, so the wait cursor is
            ' always restored.
            Me.MdiParent.Cursor = Cursors.Default
            cboItemMaster.Focus()
        End Try
        Me.Show()
    End Sub

    Private Sub ApplyFilter()
        ' Nothing happens until both a country and an activity group are selected.
        If cboCountry.SelectedIndex > -1 AndAlso cboActivityGroup.SelectedIndex > -1 Then
            If theView Is Nothing Then
                Try
                    ' If this fails, theView stays Nothing, so the next call tries the fetch
                    ' again.
                    theView = theSystem.GetAllAvailableItems()
                    dgAvailableItem.DataSource = theView
                Catch ex As Exception
                    LogErr(ex.ToString)
                    OTIISMessageBox.Show("Failed to load the Item data. Server is busy, please try again later or contact your local support.", "Failed to load data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Return
                End Try
            End If

            ' The country index maps straight back to theSystem because LoadCountry adds countries
            ' unsorted, in theSystem's order; the activity group comes from the sorted list
            ' instead.
            _Country = theSystem.GetCountry(cboCountry.SelectedIndex)
            _ActivityGroup = _ActivityGroupList(cboActivityGroup.SelectedIndex)
            If Me.cboItemMaster.SelectedIndex > -1 Then
                _ItemMaster = _ItemMasterList(Me.cboItemMaster.SelectedIndex)
                ' The grid is detached when a group has no items, so it is reattached here before
                ' filtering.
                If dgAvailableItem.DataSource Is Nothing Then dgAvailableItem.DataSource = theView
                theView.SetRowItemFilter(_ItemMaster, _Country)
                Me.StatusBarPanel1.Text = "No of Available Item: " & theView.Count
            Else
                ' No item is selected, for example in an empty group where cboItemMaster was
                ' disabled, so the grid is emptied and the count is shown as 0.
                dgAvailableItem.DataSource = Nothing
                Me.StatusBarPanel1.Text = "No of Available Item: 0"
            End If

        End If

    End Sub

    Private Sub LoadCountry()
        Dim i As Integer
        Dim ind As Integer = -1
        For i = 0 To theSystem.CountryCount - 1

            _Country = theSystem.GetCountry(i)
            cboCountry.Items.Add(_Country.Description)
            ' Preselects the current site's country; if none matches, the first entry is used, and
            ' an empty list leaves no selection.
            If _Country.CountryCode = CurrentSite.Country.CountryCode Then ind = i

        Next
        If ind > -1 Then
            cboCountry.SelectedIndex = ind
        ElseIf cboCountry.Items.Count > 0 Then
            cboCountry.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cboCountry.SelectedIndex > -1 Then
            ApplyFilter()
        End If
    End Sub

    Private Sub LoadActivityGroup()
        Dim i As Integer
        _ActivityGroupList = New ArrayList
        cboActivityGroup.Items.Clear()
        For i = 0 To theSystem.ActivityGroupCount - 1
            _ActivityGroup = theSystem.GetActivityGroup(i)
            _ActivityGroupList.Add(_ActivityGroup)
        Next
        ' Sorting before filling the combo keeps combo index i equal to list index i; for example,
        ' picking the third code reads _ActivityGroupList(2).
        _ActivityGroupList.Sort()
        For i = 0 To _ActivityGroupList.Count - 1
            _ActivityGroup = _ActivityGroupList(i)
            cboActivityGroup.Items.Add(_ActivityGroup.ActivityCode)
        Next
        ' Selecting the first group fires cboActivityGroup_SelectedIndexChanged, which loads the
        ' item combo.
        If cboActivityGroup.Items.Count > 0 Then cboActivityGroup.SelectedIndex = 0
    End Sub

    Private Sub cboActivityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged

        LoadItemMaster()
    End Sub

    Private Sub LoadItemMaster()

        Dim i As Integer
        If cboActivityGroup.SelectedIndex > -1 Then
            _ActivityGroup = _ActivityGroupList(cboActivityGroup.SelectedIndex)
            _ItemMasterList = New ArrayList
            ' Clearing may raise the item combo's change event with index -1, which its handler
            ' ignores.
            cboItemMaster.Items.Clear()
            For i = 0 To _ActivityGroup.ItemMasterCount - 1
                _ItemMaster = _ActivityGroup.GetItemMaster(i)
                _ItemMasterList.Add(_ItemMaster)
            Next
            _ItemMasterList.Sort()
            For i = 0 To _ItemMasterList.Count - 1
                _ItemMaster = _ItemMasterList(i)
                cboItemMaster.Items.Add(_ItemMaster.ItemCode)
            Next
            ' When the group has no items, the combo is disabled and the grid is cleared.
            If cboItemMaster.Items.Count > 0 Then
                cboItemMaster.Enabled = True
                cboItemMaster.SelectedIndex = 0
            Else
                cboItemMaster.Enabled = False
                ' Called directly because no selection change will occur to trigger the filter.
                ApplyFilter()
            End If
        End If
    End Sub

    Private Sub cboItemMaster_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cboItemMaster.SelectedIndex > -1 Then
            _ItemMaster = _ItemMasterList(Me.cboItemMaster.SelectedIndex)
            txtItemName.Text = _ItemMaster.ItemName
            ApplyFilter()
        End If

    End Sub

    Private Sub theView_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Available Item: " & theView.Count
    End Sub

    Private Sub dgAvailableItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgAvailableItem.CurrentCellChanged
        If Me.dgAvailableItem.CurrentRowIndex > -1 Then
            ' Highlights the whole row of the current cell, so the highlighted row is the one
            ' btnSelect_Click reads.
            Me.dgAvailableItem.Select(Me.dgAvailableItem.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shared by the Select button and a double-click on the grid.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgAvailableItem.DoubleClick

        If Me.dgAvailableItem.CurrentRowIndex > -1 Then
            Dim itm As AvailableItem
            itm = theView.GetAvailableItem(dgAvailableItem.CurrentRowIndex)
            Dim frm As frmItemOnSite
            If Not itm Is Nothing Then
                frm = New frmItemOnSite()
                frm.ShowEdit(itm)
                If frm.DialogResult = DialogResult.OK Then
                    ' Only an OK result writes the edited item back into the view; otherwise the
                    ' dialog is just disposed.
                    theView.Update(itm)
                    Me.Cursor = Cursors.WaitCursor
                    Me.Cursor = Cursors.Default
                End If
                frm.Dispose()

            End If
        End If
    End Sub

#End Region

End Class
