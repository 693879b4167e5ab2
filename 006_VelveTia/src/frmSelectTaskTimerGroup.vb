' Shows the task timer groups returned by theSystem in a grid, highlights the whole current row,
' and opens the chosen group in an edit form under the same MDI parent. ShowTaskTimerGroup must
' run first, because it fills the view that the select handler reads.
Imports OTIISDBLib.OTIISDataSet
Imports OTIISSystemLib
Partial Public Class frmSelectTaskTimerGroup
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Kept so the select handler can map the grid's current row index to its data row.
    ''' </summary>
    Dim theView As DataView
    Friend Sub ShowTaskTimerGroup()
        theView = theSystem.GetAllTaskTimerGroups()
        dgTaskTimerGroup.DataSource = theView
        StatusBar1.Panels(0).Text = "No of Task Timer Group: " & CStr(theView.Count)
        Me.Show()
    End Sub

    Private Sub dgTaskTimerGroup_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTaskTimerGroup.CurrentCellChanged
        If dgTaskTimerGroup.CurrentRowIndex > -1 Then
            ' Highlights the entire current row, not just one cell.
            dgTaskTimerGroup.Select(dgTaskTimerGroup.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A double-click on the grid also selects the group.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTaskTimerGroup.DoubleClick
        If dgTaskTimerGroup.CurrentRowIndex > -1 Then
            Dim theFrmTaskTimerGroup As New frmTaskTimerGroup
            theFrmTaskTimerGroup.MdiParent = Me.MdiParent
            theFrmTaskTimerGroup.ShowEdit(New TaskTimerGroup(CType(theView(dgTaskTimerGroup.CurrentRowIndex).Row, tblTaskTimerGroupRow)))
        End If
    End Sub
End Class
