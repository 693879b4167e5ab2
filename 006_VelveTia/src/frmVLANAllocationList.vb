''' <summary>
''' Shows the caller's list of proposed VLAN allocations in a modal grid and lets the user remove
''' entries, which changes that same list object and keeps the status-bar count in step.
''' </summary>
Public Class frmVLANAllocationList
    Inherits System.Windows.Forms.Form

#Region "Local Variable"
    Private _AllocList As ArrayList
#End Region

    Friend Sub ShowVLANAllocationList(ByVal AllocList As ArrayList)
        _AllocList = AllocList
        dgVLANAllocation.DataSource = _AllocList
        ' For an ArrayList source, the grid matches a table style by this type name, so the first
        ' style's columns apply.
        dgVLANAllocation.TableStyles(0).MappingName = "ArrayList"
        StatusBarPanel1.Text = "No of Proposed Allocations: " & _AllocList.Count
        ' Blocks until the form closes, so the caller sees the list with any removals made.
        ShowDialog()
    End Sub


    Private Sub dgVLANAllocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVLANAllocation.CurrentCellChanged
        If dgVLANAllocation.CurrentRowIndex > -1 Then
            ' Highlights the whole current row so the user sees which entry Remove will delete.
            dgVLANAllocation.Select(dgVLANAllocation.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim iIndex As Integer = dgVLANAllocation.CurrentRowIndex
        If iIndex > -1 AndAlso _AllocList.Count > iIndex Then
            ' The grid is unbound before the removal and rebound afterwards, which makes it redraw
            ' with the shorter list.
            dgVLANAllocation.DataSource = Nothing
            _AllocList.RemoveAt(iIndex)
            dgVLANAllocation.DataSource = _AllocList
            StatusBarPanel1.Text = "No of Proposed Allocations: " & _AllocList.Count
        End If
    End Sub
End Class
