' Lists virtual sales for the current site in a grid, filtered by a virtual-item combo and a
' date-range combo. ShowVirtualSales fills both combos, applies the site culture to the grid
' columns and loads the sales before showing the form. Every change to either combo reloads the
' grid through LoadCurrentSales. The loaded DataView is kept in theView so that the buttons can
' map the grid's current row back to its DataRow. They wrap that row in a VirtualSalesActive to
' delete it, terminate it or open it for editing, while a separate button opens a blank form for
' adding a sale.
Imports ValbeRel.CustomControl.DataGridFormat

Public Class frmSelectVirtualSales

    Private theView As DataView
    ''' <summary>
    ''' _Item is reused as a scratch variable by both loading and filtering; _ItemList holds only
    ''' virtual items, in the same order as cboItem's entries after its first one.
    ''' </summary>
    Private _Item As OTIISSystemLib.AvailableItem
    Private _ItemList As ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Methods"
    Friend Sub ShowVirtualSales()

        ' Setting each combo's SelectedIndex fires its change handler, so sales may load before
        ' the grid is formatted; the final LoadCurrentSales runs once both combos hold their
        ' defaults.
        LoadDateFilter()
        LoadVirtualItems()
        FormatDataGrid()
        LoadCurrentSales()
        Me.Show()
    End Sub
    Private Sub LoadVirtualItems()
        Dim intCtr As Integer
        _ItemList = New ArrayList
        cboItem.Items.Clear()
        cboItem.Items.Add("- View All -")
        For intCtr = 0 To Globals.CurrentSite.AvailableItemCount - 1
            _Item = Globals.CurrentSite.GetAvailableItem(intCtr)
            ' Only virtual items are listed, so combo position n maps to _ItemList position n - 1.
            If _Item.ItemType = OTIISSystemLib.OTIISItemType.Virtual Then
                Me._ItemList.Add(_Item)
                cboItem.Items.Add(_Item.ItemName)
            End If
        Next
        cboItem.SelectedIndex = 0
    End Sub
    Private Sub cboItem_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboItem.SelectedIndexChanged
        LoadCurrentSales()
    End Sub
    Private Sub LoadDateFilter()
        cboDateFilter.Items.Clear()
        cboDateFilter.Items.Add("- Last 14 days -")
        cboDateFilter.Items.Add("- Last 28 days -")
        cboDateFilter.Items.Add("- Last 2 month -")
        cboDateFilter.Items.Add("- View All active -")

        cboDateFilter.SelectedIndex = 0
    End Sub
    Private Sub cboDateFilter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDateFilter.SelectedIndexChanged
        LoadCurrentSales()
    End Sub
    Private Sub LoadCurrentSales()
        ' Index 0 is "- View All -", so no item filter is passed; otherwise the combo index is
        ' shifted down by one, e.g. combo index 3 selects _ItemList(2).
        If cboItem.SelectedIndex <= 0 Then
            Select Case cboDateFilter.SelectedIndex
                Case 0
                    ' Cutoffs count back from the server's date at midnight, not from the local
                    ' clock; with a server time on the 20th, index 0 gives the 6th. Index 3 passes
                    ' no date at all.
                    Me.theView = Globals.CurrentSite.GetAllVirtualSales(OTIISSystemLib.Globals.OTIISServerTime().Date.AddDays(-14))
                Case 1
                    Me.theView = Globals.CurrentSite.GetAllVirtualSales(OTIISSystemLib.Globals.OTIISServerTime().Date.AddDays(-28))
                Case 2
                    Me.theView = Globals.CurrentSite.GetAllVirtualSales(OTIISSystemLib.Globals.OTIISServerTime().Date.AddMonths(-2))
                Case 3
                    Me.theView = Globals.CurrentSite.GetAllVirtualSales()
            End Select
        Else
            _Item = _ItemList(cboItem.SelectedIndex - 1)

            Select Case cboDateFilter.SelectedIndex
                Case 0
                    Me.theView = Globals.CurrentSite.GetAllVirtualSales(OTIISSystemLib.Globals.OTIISServerTime().Date.AddDays(-14), _Item.ItemID)
                Case 1
                    Me.theView = Globals.CurrentSite.GetAllVirtualSales(OTIISSystemLib.Globals.OTIISServerTime().Date.AddDays(-28), _Item.ItemID)
                Case 2
                    Me.theView = Globals.CurrentSite.GetAllVirtualSales(OTIISSystemLib.Globals.OTIISServerTime().Date.AddMonths(-2), _Item.ItemID)
                Case 3
                    Me.theView = Globals.CurrentSite.GetAllVirtualSales(_Item.ItemID)
            End Select
        End If

        dgVirtualSales.DataSource = Me.theView
        StatusBarPanel1.Text = "No of Sales Record:" & CType(theView.Count(), String)
    End Sub
    Private Sub FormatDataGrid()
        Dim aTableStyle As DataGridTableStyle

        For Each aTableStyle In dgVirtualSales.TableStyles
            For Each aGridColumn As DataGridTextBoxColumn In aTableStyle.GridColumnStyles
                ' Every text column in every table style formats its values with the site's
                ' culture.
                aGridColumn.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub
    Private Sub dgVirtualSales_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVirtualSales.CurrentCellChanged
        If dgVirtualSales.CurrentRowIndex > -1 Then
            ' Selecting the whole row makes a click on any cell highlight the record that the
            ' buttons act on.
            dgVirtualSales.Select(dgVirtualSales.CurrentRowIndex)
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgVirtualSales.CurrentRowIndex > -1 Then
            ' The grid's current row index is read back through theView to get the underlying
            ' DataRow that VirtualSalesActive wraps.
            Dim aSales As New OTIISSystemLib.VirtualSalesActive(theView(dgVirtualSales.CurrentRowIndex).Row)
            aSales.Delete()
        End If
    End Sub
    Private Sub btnTerminate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminate.Click
        If dgVirtualSales.CurrentRowIndex > -1 Then
            Dim aSales As New frmTerminateVirtualSales
            aSales.ShowSales(New OTIISSystemLib.VirtualSalesActive(theView(dgVirtualSales.CurrentRowIndex).Row))
        End If

    End Sub
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        ' The add and edit forms take this form's MDI parent, so they open inside the same main
        ' window.
        Dim aForm As New frmVirtualSalesActive
        aForm.MdiParent = Me.MdiParent
        aForm.ShowAdd()
    End Sub
    ''' <summary>
    ''' Double-clicking the grid runs the same code as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgVirtualSales.DoubleClick
        If dgVirtualSales.CurrentRowIndex > -1 Then
            Dim aForm As New frmVirtualSalesActive
            aForm.MdiParent = Me.MdiParent
            aForm.ShowEdit(New OTIISSystemLib.VirtualSalesActive(theView(dgVirtualSales.CurrentRowIndex).Row))
        End If

    End Sub

#End Region

End Class
