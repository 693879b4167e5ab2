' Lists the current site's proposal items in a data grid, where the user can open the selected row
' in an edit form or reset it after confirming. ShowProposalItemType loads the view, writes its
' count to the status bar and shows the form. The chosen item is kept in a WithEvents field, so
' its ProposalItemUpdated event reloads the grid from the site. Grid row indexes are passed
' straight to the view to fetch items.
Imports OTIISSystemLib
Public Class frmSelectProposalItem
    Inherits System.Windows.Forms.Form

#Region " m_theProperties & m_theView "
    ' declarations
    Private WithEvents theView As ProposalItemView
    ''' <summary>
    ''' Reassigned on each Select or Reset, so only the most recently chosen item's update event
    ''' triggers a reload.
    ''' </summary>
    Private WithEvents _ProposalItem As ProposalItem
#End Region

#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

    Friend Sub ShowProposalItemType()
        LoadCurrentProposalItemView()
        ' The count comes from the view loaded just above, so the load must run first.
        StatusBarPanel1.Text = "No of Proposal Item :" & CStr(theView.Count)
        MyBase.Show()
    End Sub

    Private Sub FormatDataGrid()
        ' Proposal item grid column localization
        For Each dgTableStyle As DataGridTableStyle In dgProposalItem.TableStyles
            For Each dgColumnStyle As DataGridTextBoxColumn In dgTableStyle.GridColumnStyles
                dgColumnStyle.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub dgProposalItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProposalItem.CurrentCellChanged
        ' CurrentRowIndex is -1 when no row is current, such as in an empty grid, and then nothing
        ' is highlighted.
        If dgProposalItem.CurrentRowIndex > -1 Then
            dgProposalItem.Select(dgProposalItem.CurrentRowIndex)
        End If
    End Sub

    Private Sub _ProposalItem_ProposalItemUpdated() Handles _ProposalItem.ProposalItemUpdated
        LoadCurrentProposalItemView()
    End Sub

    Private Sub LoadCurrentProposalItemView()
        theView = Globals.CurrentSite.GetAllProposalItems()
        dgProposalItem.DataSource = theView
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgProposalItem.CurrentRowIndex > -1 Then
            Dim frmEditProposalItem As New frmProposalItem
            frmEditProposalItem.MdiParent = Me.MdiParent
            ' The grid row index is used as the view index, so grid order must match view order.
            _ProposalItem = theView.GetProposalItem(dgProposalItem.CurrentRowIndex)
            frmEditProposalItem.ShowEdit(_ProposalItem)
        End If
    End Sub

    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        If dgProposalItem.CurrentRowIndex > -1 Then
            If OTIISMessageBox.Show("Are you sure you wish to reset this Proposal link Item?", "Proposal Link Item", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                _ProposalItem = theView.GetProposalItem(dgProposalItem.CurrentRowIndex)
                _ProposalItem.Reset()
                ' Reloads the whole view from the site so the grid shows the item after its reset.
                theView = Globals.CurrentSite.GetAllProposalItems()
                dgProposalItem.DataSource = theView
            End If
        End If
    End Sub
End Class
