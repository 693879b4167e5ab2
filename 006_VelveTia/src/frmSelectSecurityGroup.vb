Imports OTIISSystemLib

''' <summary>
''' Lists the security groups; Add and Edit open frmSecurityGroup.
''' </summary>
Public Class frmSelectSecurityGroup

    Friend Sub ShowSecurityGroup()
        LoadGroups()
        Show()
    End Sub

    Private Sub LoadGroups()
        ' Rebuilt from scratch in theSystem's order, so list index i is group index i, which
        ' btnEdit_Click relies on.
        lstGroup.Items.Clear()
        For x As Integer = 0 To theSystem.SecuirytGroupCount - 1
            lstGroup.Items.Add(theSystem.GetSecurityGroup(x).GroupName)
        Next
        lblStatus.Text = "No of Groups: " & lstGroup.Items.Count
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmSecurityGroup
        frm.MdiParent = Me.MdiParent
        ' The list is refreshed when the child form closes, whether it was closed by OK or Cancel.
        AddHandler frm.Closed, AddressOf GroupForm_Closed
        frm.ShowAdd()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, lstGroup.DoubleClick
        If lstGroup.SelectedIndex > -1 Then
            Dim frm As New frmSecurityGroup
            frm.MdiParent = Me.MdiParent
            AddHandler frm.Closed, AddressOf GroupForm_Closed
            ' The selected list index is used directly as the group index.
            frm.ShowEdit(theSystem.GetSecurityGroup(lstGroup.SelectedIndex))
        End If
    End Sub

    Private Sub GroupForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The child form can close after this list has been closed; the IsDisposed check keeps
        ' LoadGroups away from disposed controls.
        If Not Me.IsDisposed Then LoadGroups()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
