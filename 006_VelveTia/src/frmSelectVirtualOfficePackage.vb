''' <summary>
''' Lists every virtual office package in a grid and opens the chosen one in a new package form
''' under the same MDI parent. ShowVirtualOfficePackage must run first, because it fills the view
''' that the select handler later indexes by the grid's current row.
''' </summary>
Public Class frmSelectVirtualOfficePackage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Set by ShowVirtualOfficePackage; stays Nothing until then.
    ''' </summary>
    Dim theView As OTIISSystemLib.VirtualOfficePackageView

    Friend Sub ShowVirtualOfficePackage()
        theView = theSystem.GetAllVirtualOfficePackages
        Me.dgVirtualOfficePackage.DataSource = theView
        Me.StatusBar1.Text = "No of Pacakge Products:" & theView.Count
        Me.Show()
    End Sub
    
    Private Sub dgVirtualOfficePackage_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVirtualOfficePackage.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, so nothing gets selected.
        If Me.dgVirtualOfficePackage.CurrentRowIndex > -1 Then
            Me.dgVirtualOfficePackage.Select(Me.dgVirtualOfficePackage.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgVirtualOfficePackage.DoubleClick
        ' Ignores a button click or double-click when no row is current, such as on an empty list.
        If Me.dgVirtualOfficePackage.CurrentRowIndex < 0 Then Exit Sub
        Dim frmPackage As New frmVirtualOfficePackage
        frmPackage.MdiParent = Me.MdiParent
        ' The grid's row index is passed straight to the view to pick the package.
        frmPackage.ShowPackage(theView.GetVirtualOfficePackage(Me.dgVirtualOfficePackage.CurrentRowIndex))
    End Sub
End Class
