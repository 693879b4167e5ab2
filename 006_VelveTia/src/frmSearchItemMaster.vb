' Modal lookup dialog that lets the user filter item master records by an activity group and a
' text criterion, then pick one. Each Show method fills the activity group combo box, and setting
' its index fires the change handler, which runs RefreshList to bind the grid to a new DataView.
' The record count is read from that view before the dialog opens. Search, Enter and group changes
' all rerun the same query, and choosing a row stores the wrapped record for the caller to read
' through SelectedItem after ShowDialog returns OK.
Imports OTIISSystemLib
Public Class frmSearchItemMaster
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region "Membership"
    ''' <summary>
    ''' Rebuilt by every RefreshList, and row positions in the grid are read back against it when a
    ''' record is selected.
    ''' </summary>
    Dim theView As DataView
    Dim _ItemMaster As OTIISSystemLib.ItemMaster
#End Region

    Friend ReadOnly Property SelectedItem() As OTIISSystemLib.ItemMaster
        Get
            ' Set only by a successful select, so callers should check that the dialog returned OK
            ' before using it.
            Return _ItemMaster
        End Get
    End Property
    ''' <summary>
    ''' Runs the same steps as the one-argument ShowAllItemMaster.
    ''' </summary>
    Friend Sub ShowAllVirtualOfficeItemMaster(ByVal Criteria As String)
        txtCriteria.Text = Criteria
        LoadActivityGroup()
        ' theView is already set at this point because setting the combo index inside
        ' LoadActivityGroup raised SelectedIndexChanged and ran RefreshList.
        StatusBarPanel1.Text = "No of Item Master:" & theView.Count
        txtCriteria.SelectAll()
        txtCriteria.Focus()
        Me.ShowDialog()
    End Sub
    Friend Sub ShowAllItemMaster(ByVal Criteria As String)
        txtCriteria.Text = Criteria
        LoadActivityGroup()
        StatusBarPanel1.Text = "No of Item Master:" & theView.Count
        txtCriteria.SelectAll()
        txtCriteria.Focus()
        Me.ShowDialog()
    End Sub
    Friend Sub ShowAllItemMaster(ByVal ActivityGroup As OTIISSystemLib.ActivityGroup, ByVal Criteria As String)
        txtCriteria.Text = Criteria
        LoadActivityGroup(ActivityGroup)
        StatusBarPanel1.Text = "No of Item Master:" & theView.Count
        txtCriteria.SelectAll()
        txtCriteria.Focus()
        Me.ShowDialog()
    End Sub
#Region " Search Section "
    ''' <summary>
    ''' Index 0 of the combo is reserved for View All, so group positions are shifted by one; for
    ''' example, a match at the third group (ctr = 2) selects combo index 3. If nothing matches,
    ''' View All is selected.
    ''' </summary>
    Private Sub LoadActivityGroup(ByVal MyActivity As OTIISSystemLib.ActivityGroup)
        'This is use to remember the last infocus activity group
        Dim ctr As Integer
        Dim foundIndex As Integer = -1
        cboActivityGroup.Items.Clear()
        cboActivityGroup.Items.Add("- View All -")
        For Each ActivityGroup As OTIISSystemLib.ActivityGroup In Globals.theSystem.ActivityGroups
            cboActivityGroup.Items.Add(ActivityGroup.ActivityCode)
            If MyActivity.ActivityID = ActivityGroup.ActivityID Then
                foundIndex = ctr
            End If
            ctr += 1
        Next
        If foundIndex > -1 Then
            cboActivityGroup.SelectedIndex = foundIndex + 1
        Else
            cboActivityGroup.SelectedIndex = 0
        End If
    End Sub
    Private Sub LoadActivityGroup()
        cboActivityGroup.Items.Clear()
        cboActivityGroup.Items.Add("- View All -")
        For Each ActivityGroup As OTIISSystemLib.ActivityGroup In Globals.theSystem.ActivityGroups
            cboActivityGroup.Items.Add(ActivityGroup.ActivityCode)
        Next
        cboActivityGroup.SelectedIndex = 0
    End Sub
    Private Sub cboActivityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged
        RefreshList()
    End Sub
    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then RefreshList()
    End Sub
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        RefreshList()
    End Sub

    Private Sub RefreshList()
        ' Clearing the items can leave the index at -1, and in that case no query runs.
        If cboActivityGroup.SelectedIndex > -1 Then
            If cboActivityGroup.SelectedIndex = 0 Then
                theView = Globals.theSystem.GetAllItemMaster(txtCriteria.Text.Trim)
            ElseIf cboActivityGroup.SelectedIndex > 0 Then
                ' Relies on the combo items being added in the same order as the ActivityGroups
                ' collection.
                Dim theActivityGroup As OTIISSystemLib.ActivityGroup = DirectCast(Globals.theSystem.ActivityGroups(cboActivityGroup.SelectedIndex - 1), OTIISSystemLib.ActivityGroup)
                theView = theActivityGroup.GetAllItemMaster(txtCriteria.Text.Trim)
            End If
            dgItemMaster.DataSource = theView
        End If
    End Sub
#End Region

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shared by the Select button and a double-click on the grid.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgItemMaster.DoubleClick
        If dgItemMaster.CurrentRowIndex > -1 Then
            ' CurrentRowIndex is used as a position in theView because the grid is bound to that
            ' view.
            _ItemMaster = New OTIISSystemLib.ItemMaster(CType(theView(dgItemMaster.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblItemMasterRow))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub
End Class
