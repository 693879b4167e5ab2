' Lets the user browse item prices by picking an activity group (or all items), then an item code,
' and showing that item's prices in a grid, from which add and edit forms are opened.
' ShowItemPrice fills the group combo; selecting a group runs RefreshList, which rebuilds the
' sorted item list and selects its first entry, and that selection loads the price grid.
' _ActivityList is offset by one from the group combo because index 0 is "View All", while
' _ItemList lines up index for index with the item combo. The add and edit handlers depend on
' _ItemMaster and theItemPriceView having been set by that selection chain.
Imports System.Windows.Forms
Public Class frmSelectItemPrice
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Rows currently bound to the grid; the edit handler reads the selected row from this view.
    ''' </summary>
    Private theItemPriceView As DataView
    Private _ItemMaster As OTIISSystemLib.ItemMaster
#Region "Property"
    ''' <summary>
    ''' Group k in the combo (k ≥ 1) is stored at index k - 1 here, because combo entry 0 is "View
    ''' All".
    ''' </summary>
    Private _ActivityList As ArrayList
    Private _ItemMasterList As ArrayList
    ''' <summary>
    ''' Sorted item masters whose order matches the entries of cboItem, so a combo index maps
    ''' straight to an item here.
    ''' </summary>
    Private _ItemList As ArrayList
#End Region


#Region " CUSTOM CODES HERE ...."

    Friend Sub ShowItemPrice()
        txtItemName.Text = String.Empty
        LoadActivityGroup()
        StatusBarPanel1.Text = String.Empty
        MyBase.Show()
        cboItem.Focus()
    End Sub

    Private Sub LoadActivityGroup()
        cboActivityGroup.Items.Clear()
        _ActivityList = New ArrayList
        cboActivityGroup.Items.Add("- View All -")
        Dim i As Integer
        Dim theActivityGroup As OTIISSystemLib.ActivityGroup
        For i = 0 To theSystem.ActivityGroupCount - 1
            theActivityGroup = theSystem.GetActivityGroup(i)
            _ActivityList.Add(theActivityGroup)
            cboActivityGroup.Items.Add(theActivityGroup.ActivityCode)
        Next
        ' Changing the selection raises SelectedIndexChanged, which runs RefreshList and fills the
        ' item combo with every item master.
        cboActivityGroup.SelectedIndex = 0
    End Sub

    Private Sub cboActivityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged
        RefreshList()
    End Sub

    Private Sub cboItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboItem.SelectedIndexChanged
        ' The index is -1 when the item combo has just been cleared, so no item is loaded then.
        If cboItem.SelectedIndex > -1 Then
            If cboActivityGroup.SelectedIndex = 0 Then
                _ItemMaster = _ItemList(cboItem.SelectedIndex)
            ElseIf cboActivityGroup.SelectedIndex > 0 Then
                Dim theActivityGroup As OTIISSystemLib.ActivityGroup = _
                        _ActivityList(cboActivityGroup.SelectedIndex - 1)
                _ItemMaster = _ItemList(cboItem.SelectedIndex)
            End If
            ' Rebinds the grid to the chosen item's prices and shows their row count in the status
            ' bar.
            theItemPriceView = _ItemMaster.GetAllItemPrice()
            dgSelectedItem.DataSource = theItemPriceView
            txtItemName.Text = _ItemMaster.ItemName
            StatusBarPanel1.Text = "No of Data : " & theItemPriceView.Count
        End If
    End Sub

    Private Sub RefreshList()
        If cboActivityGroup.SelectedIndex > -1 Then
            cboItem.Items.Clear()
            _ItemList = New ArrayList
            Dim theActivityGroup As OTIISSystemLib.ActivityGroup
            Dim i As Integer
            If cboActivityGroup.SelectedIndex = 0 Then
                For i = 0 To theSystem.ItemMasterCount - 1
                    _ItemList.Add(theSystem.GetItemMaster(i))
                Next
            ElseIf cboActivityGroup.SelectedIndex > 0 Then
                theActivityGroup = _ActivityList(cboActivityGroup.SelectedIndex - 1)
                For i = 0 To theActivityGroup.ItemMasterCount - 1
                    _ItemList.Add(theActivityGroup.GetItemMaster(i))
                Next
            End If
            ' Items are sorted before their codes are added, so combo position and list position
            ' stay equal.
            _ItemList.Sort()
            For Each theItemMaster As OTIISSystemLib.ItemMaster In _ItemList
                cboItem.Items.Add(theItemMaster.ItemCode)
            Next
            ' Selecting entry 0 raises cboItem's SelectedIndexChanged, which loads that item's
            ' prices. An empty group instead clears the item, view, grid and text.
            If cboItem.Items.Count > 0 Then
                cboItem.SelectedIndex = 0
            Else
                _ItemMaster = Nothing
                theItemPriceView = Nothing
                dgSelectedItem.DataSource = Nothing
                txtItemName.Text = String.Empty
                StatusBarPanel1.Text = String.Empty
            End If
        End If
    End Sub

    Private Sub dgSelectedItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSelectedItem.CurrentCellChanged
        ' Highlights the whole row that holds the current cell.
        If dgSelectedItem.CurrentRowIndex > -1 Then dgSelectedItem.Select(dgSelectedItem.CurrentRowIndex)
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' No item is selected yet, for example because the chosen group has no items.
        If _ItemMaster Is Nothing Then
            StatusBarPanel1.Text = "Item not found. Please select Item code first"
            cboItem.Focus()
            Exit Sub
        End If

        Dim frm As New frmAddItemPrice
        frm.MdiParent = Me.MdiParent
        frm.ShowAdd(_ItemMaster)
    End Sub

    ''' <summary>
    ''' Also runs on a grid double-click. With zero prices there is no row to read, so the handler
    ''' stops there.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgSelectedItem.DoubleClick
        If _ItemMaster Is Nothing Then
            StatusBarPanel1.Text = "Please select Item Master"
            Exit Sub
        ElseIf _ItemMaster.ItemPriceCount = 0 Then
            StatusBarPanel1.Text = "Please select Item Master"
            Exit Sub
        End If
        ' The grid is bound to theItemPriceView, so the current row index selects the matching
        ' view row, whose typed row is wrapped for editing.
        Dim theItemPrice As New OTIISSystemLib.ItemPrice( _
                        CType(theItemPriceView.Item(dgSelectedItem.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblItemPriceRow))
        Dim frm As New frmItemPrice
        frm.MdiParent = Me.MdiParent
        frm.ShowEdit(theItemPrice)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

#End Region
End Class
