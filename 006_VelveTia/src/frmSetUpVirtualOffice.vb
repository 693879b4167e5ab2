' Sets up base prices for loyalty-credit items in the virtual office. It fills a combo box with
' those items and keeps a parallel list of the item objects. Choosing an item binds that item's
' price view to the grid. Add opens a form for the chosen item, and Select or a grid double-click
' opens the current price row for editing. ShowVirtualPrice must run first because it creates the
' list that the other handlers index into.
Imports OTIISSystemLib

Public Class frmSetUpVirtualOffice
    Inherits System.Windows.Forms.Form

    Private _ItemMasterList As ArrayList

    Private theItemPriceView As DataView

    Private _ItemMaster As ItemMaster

    Friend Sub ShowVirtualPrice()

        ' Created before LoadItemMaster, which appends to it and whose SelectedIndex change reads
        ' it.
        _ItemMasterList = New ArrayList

        LoadItemMaster()

        StatusBar1.Panels(0).Text = "Set up base price for Virtual Office"

        Me.Show()

    End Sub

    Private Sub LoadItemMaster()
        cboItemMaster.Items.Clear()
        Dim i As Integer
        Dim theItem As ItemMaster

        For i = 0 To theSystem.ItemMasterCount - 1
            theItem = CType(theSystem.GetItemMaster(i), ItemMaster)
            If theItem.LoyaltyCreditItem Then
                cboItemMaster.Items.Add(theItem.ItemName)
                ' Combo and list are filled in the same loop, so combo position n always maps to
                ' list entry n.
                _ItemMasterList.Add(theItem)
            End If
        Next

        ' Setting index 0 raises SelectedIndexChanged, so the first item's prices show at once;
        ' with no items the grid stays unbound.
        If cboItemMaster.Items.Count > 0 Then cboItemMaster.SelectedIndex = 0

    End Sub

    Private Sub cboItemMaster_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboItemMaster.SelectedIndexChanged
        _ItemMaster = CType(_ItemMasterList(cboItemMaster.SelectedIndex), ItemMaster)

        If Not _ItemMaster Is Nothing AndAlso TypeOf (_ItemMaster) Is ItemMaster Then
            theItemPriceView = _ItemMaster.GetAllItemPrice
            dgItemPrice.DataSource = theItemPriceView

        End If
    End Sub

    Private Sub dgItemPrice_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgItemPrice.CurrentCellChanged
        ' Highlights the whole current row rather than a single cell.
        If dgItemPrice.CurrentRowIndex > -1 Then dgItemPrice.Select(dgItemPrice.CurrentRowIndex)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Not (_ItemMaster Is Nothing) Then
            Dim frm As New frmAddItemPrice
            frm.MdiParent = Me.MdiParent
            frm.ShowAdd(_ItemMaster)
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgItemPrice.DoubleClick
        ' The row index is checked against the view count before the view is indexed.
        If Not (_ItemMaster Is Nothing) AndAlso Not (theItemPriceView Is Nothing) AndAlso dgItemPrice.CurrentRowIndex > -1 AndAlso dgItemPrice.CurrentRowIndex < theItemPriceView.Count Then
            Dim frm As New frmItemPrice
            frm.MdiParent = Me.MdiParent
            frm.ShowEdit(New ItemPrice(CType(theItemPriceView(dgItemPrice.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblItemPriceRow)))
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
