' Lists the current site's CBS team allocations in a grid, opens a separate editor form to add or
' edit one, and deletes the selected row after the user confirms. ShowCBSTeamAllocations must run
' first, because it sets theView, which the select and remove handlers index by the grid's current
' row.
Imports OTIISSystemLib
Public Class frmSelectCBSTeamAllocation

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Friend Sub ShowCBSTeamAllocations()
        txtLocation.Text = CurrentSite.Location.LocationCode
        txtSite.Text = CurrentSite.SiteID
        txtDescription.Text = CurrentSite.Description

        ' theView is kept in a field so the button handlers can reach the row behind the grid's
        ' current index.
        theView = CurrentSite.GetAllCBSTeamAllocations
        dgCBSTeamAllocation.DataSource = theView
        ' The count is set only here and is not updated after a remove.
        StatusBarPanel1.Text = "No of Team Extensions: " & theView.Count
        Show()
    End Sub
    Dim theView As DataView
    Private Sub dgCBSTeamAllocation_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCBSTeamAllocation.CurrentCellChanged

        ' A CurrentRowIndex of -1 means there is no current row, so nothing is selected.
        If dgCBSTeamAllocation.CurrentRowIndex > -1 Then
            dgCBSTeamAllocation.Select(dgCBSTeamAllocation.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmCBSTeamAllocation As New frmCBSTeamAllocation
        frmCBSTeamAllocation.MdiParent = Me.MdiParent
        frmCBSTeamAllocation.ShowAdd()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgCBSTeamAllocation.CurrentRowIndex > -1 Then
            Dim frmCBSTeamAllocation As New frmCBSTeamAllocation
            frmCBSTeamAllocation.MdiParent = Me.MdiParent
            ' The view row is cast to the typed allocation row and wrapped for editing.
            frmCBSTeamAllocation.ShowEdit(New CBSTeamAllocation(CType(theView.Item(dgCBSTeamAllocation.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCBSTeamAllocationRow)))
        End If
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If dgCBSTeamAllocation.CurrentRowIndex > -1 Then
            ' Button2 makes No the default answer.
            If OTIISMessageBox.Show("Are you sure to remove this team extension allocation?", "Team Extension allocation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' Deleting the underlying row removes it from the view, and so from the grid.
                theView.Item(dgCBSTeamAllocation.CurrentRowIndex).Row.Delete()
            End If
        End If

    End Sub
End Class
