' Shows a list of proposed allocations in a grid as a modal dialog and lets the user remove rows
' before closing. ShowExtensionList binds the caller's ArrayList, so removals change that same
' list object, and the caller sees them once the dialog returns.
Partial Public Class frmExtAllocationList

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _AllocList As ArrayList
    Friend Sub ShowExtensionList(ByVal AllocList As ArrayList)
        _AllocList = AllocList
        dgExtensionAllocation.DataSource = _AllocList
        ' The table style's mapping name must match the bound list's type name for its column
        ' layout to apply.
        dgExtensionAllocation.TableStyles(0).MappingName = "ArrayList"

        StatusBar1.Panels(0).Text = "No of Proposed Allocations: " & _AllocList.Count
        Me.ShowDialog()
    End Sub

    Private Sub dgExtensionAllocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgExtensionAllocation.CurrentCellChanged
        If dgExtensionAllocation.CurrentRowIndex > -1 Then
            dgExtensionAllocation.Select(dgExtensionAllocation.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim ItemIndex As Integer = dgExtensionAllocation.CurrentRowIndex
        ' Skips the removal when no row is current or the index is past the list's end.
        If ItemIndex > -1 AndAlso _AllocList.Count > ItemIndex Then
            ' An ArrayList sends no change notices, so the grid is rebound to redraw the shorter
            ' list; removing row 2 of 5 leaves 4 rows and a count of 4.
            dgExtensionAllocation.DataSource = Nothing ' is used to remove the Binding
            _AllocList.RemoveAt(ItemIndex)
            dgExtensionAllocation.DataSource = _AllocList
            StatusBarPanel1.Text = "No of Proposed Allocations: " & _AllocList.Count
        End If
    End Sub

End Class
