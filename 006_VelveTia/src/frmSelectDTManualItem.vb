' Lists the current site's D&T manual items in a grid, opens the selected row in a frmDTManualItem
' window for adding or editing, and removes a stored item after the user confirms.
' ShowDTManualItemList loads the view and binds it to the grid. The button handlers then use the
' grid's current row index to look rows up in that view. When the child window raises
' DTManualItem_Updated, the view is fetched again and rebound so the grid shows the change.
Imports OTIISSystemLib

Public Class frmSelectDTManualItem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid's data source, shared by every handler. Rows are read by grid row index, so the
    ''' view's order must match what the grid shows.
    ''' </summary>
    Private theView As DTManualItemView
    Friend WithEvents frm As frmDTManualItem

    Friend Sub ShowDTManualItemList()
        theView = CurrentSite.GetAllDTManualItem()
        dgDTManualItem.DataSource = theView
        StatusBarPanel1.Text = ""
        Me.Show()
    End Sub

    Private Sub FormatDataGrid()
        Dim table As DataGridTableStyle
        Dim col As DataGridTextBoxColumn
        For Each table In dgDTManualItem.TableStyles
            For Each col In table.GridColumnStyles
                col.FormatInfo = CurrentSite.CultureInfo
            Next
        Next
    End Sub


    Private Sub dgDTManualItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDTManualItem.CurrentCellChanged
        ' CurrentRowIndex is -1 when there is no current row. Otherwise the whole row is
        ' highlighted to follow the current cell.
        If dgDTManualItem.CurrentRowIndex > -1 Then
            dgDTManualItem.Select(dgDTManualItem.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Reassigning the WithEvents field frm rebinds this handler, so only the most recently opened
    ''' child window triggers the reload.
    ''' </summary>
    Private Sub frm_DTManualItem_Updated() Handles frm.DTManualItem_Updated
        theView = CurrentSite.GetAllDTManualItem()
        dgDTManualItem.DataSource = theView
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        MyBase.Dispose()
    End Sub


    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDTManualItem.DoubleClick, btnSelect.Click
        If dgDTManualItem.CurrentRowIndex < 0 Then Exit Sub
        frm = New frmDTManualItem
        frm.MdiParent = Me.MdiParent
        ' A row with no stored item opens in add mode, built from its master record. Otherwise the
        ' stored item opens for editing.
        If CType(theView.GetDTManualItem(Me.dgDTManualItem.CurrentRowIndex), DTManualItem) Is Nothing Then
            frm.ShowAdd(DirectCast(theView.GetDTManualItemMaster(Me.dgDTManualItem.CurrentRowIndex), DTManualItemMaster))
        Else
            frm.ShowEdit(CType(theView.GetDTManualItem(Me.dgDTManualItem.CurrentRowIndex), DTManualItem))
        End If
    End Sub

    ' Purpose: not allows to reset item which in it default configuration
    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If dgDTManualItem.CurrentRowIndex > -1 Then
            If CType(theView.GetDTManualItem(Me.dgDTManualItem.CurrentRowIndex), DTManualItem) Is Nothing Then
                Exit Sub
            Else
                ' Button2 makes No the default, so pressing Enter does not remove the item.
                If OTIISMessageBox.Show("Are you sure you wish to remove this D&T Manual Item from current site?", "Reset D&T Manual Item", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    theView.RemoveDTManualItem(Me.dgDTManualItem.CurrentRowIndex)
                End If
            End If
        End If
    End Sub
End Class
