' Lists the clients that have a custom disk usage deal in a grid and lets the user edit, add or
' delete a deal. ShowDiskUsageClient fills the grid from CurrentSite before showing the form. The
' loaded view is kept in theView, so the grid's current row index leads back to a data row whose
' first column identifies the client. Editing and adding are handed to frmDiskUsageClient, while
' deleting removes the deal and reloads the view.
Imports OTIISSystemLib

Public Class frmSelectDiskUsageClient
    Inherits System.Windows.Forms.Form

    Private _Client As Client
    Private theView As DataView

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' The view is loaded before Show so the grid and client count are already filled when the form
    ''' appears.
    ''' </summary>
    Friend Sub ShowDiskUsageClient()
        LoadClientDiskUsageCustomRateView()
        Me.Show()
        btnSelect.Focus()
    End Sub
#End Region

#Region " Form Event "
    Private Sub dgClient_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClient.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row, so an empty list selects
        ' nothing.
        If dgClient.CurrentRowIndex > -1 Then
            dgClient.Select(dgClient.CurrentRowIndex)
        End If
    End Sub
#End Region

#Region " Local Methods "
    Private Sub LoadClientDiskUsageCustomRateView()
        theView = CurrentSite.GetAllClientsWithDiskUsageDeal()
        dgClient.DataSource = theView
        ' For a view of 3 rows the panel reads "No of Clients:3".
        StatusBarPanel1.Text = "No of Clients:" & theView.Count
    End Sub
#End Region

#Region " Local Events and Controls "
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Double-clicking a grid row runs the same path as the Select button.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgClient.DoubleClick
        If dgClient.CurrentRowIndex > -1 Then
            ' Column 0 of the selected row is passed to GetClient as the client's key.
            _Client = CurrentSite.GetClient(theView.Item(dgClient.CurrentRowIndex).Row.Item(0))
            Dim frm As New frmDiskUsageClient
            frm.ShowEdit(_Client)
        End If
    End Sub

#End Region

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmDiskUsageClient
        frm.ShowAdd()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgClient.CurrentRowIndex > -1 Then
            _Client = CurrentSite.GetClient(theView.Item(dgClient.CurrentRowIndex).Row.Item(0))
            'delete custom disk usage rate 
            If OTIISMessageBox.Show("Are you sure to delete disk usage for this client?", "Delete Client Disk Usage" _
             , MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                _Client.RemoveDiskUsageCustomDeal()
                ' Reloading drops the deleted client from the grid and updates the count.
                LoadClientDiskUsageCustomRateView()
            End If
        End If
    End Sub

End Class
