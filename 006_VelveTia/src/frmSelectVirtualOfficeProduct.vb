' Shows a window that lists the product view returned by theSystem in a grid, with an
' activity-group combo box and a typed criteria string. ShowVirtualOfficeProduct fetches the view,
' fills the combo and binds the grid. After that, the combo handler and RefreshList only set
' properties on that one shared object, theView.
Imports OTIISSystemLib

Public Class frmSelectVirtualOfficeProduct
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    ''' <summary>
    ''' Used by the combo handler and RefreshList; it stays Nothing until ShowVirtualOfficeProduct
    ''' runs.
    ''' </summary>
    Private theView As VirtualOfficeProductView
    ''' <summary>
    ''' Holds the groups in the same order as the combo entries that follow the leading View All
    ''' item, so combo index i maps to list index i - 1.
    ''' </summary>
    Private _ActivityList As ArrayList

    Friend Sub ShowVirtualOfficeProduct()
        txtCriteria.Text = String.Empty
        theView = theSystem.GetAllVirtualOfficeProducts()

        ' Must come after theView is assigned, because setting SelectedIndex inside this call
        ' raises SelectedIndexChanged, and that handler writes to theView.
        LoadActivityGroup()

        dgVirtualOfficeProduct.DataSource = theView
        StatusBar1.Text = "No of Online Product:" & theView.Count()

        Me.Show()
    End Sub

    Private Sub LoadActivityGroup()
        Dim _act As ActivityGroup

        cboActivityGroup.Items.Clear()
        _ActivityList = New ArrayList

        cboActivityGroup.Items.Add("- View All -")
        For idx As Integer = 0 To theSystem.ActivityGroupCount - 1
            _act = theSystem.GetActivityGroup(idx)
            _ActivityList.Add(_act)
            cboActivityGroup.Items.Add(_act.ActivityCode)
        Next
        cboActivityGroup.SelectedIndex = 0
    End Sub
    Private Sub cboActivityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged
        Dim _act As ActivityGroup
        If cboActivityGroup.SelectedIndex > -1 Then
            If cboActivityGroup.SelectedIndex = 0 Then
                theView.ActivityGroup = Nothing
            ElseIf cboActivityGroup.SelectedIndex > 0 Then
                ' For example, combo index 3 reads list element 2, which skips the View All entry.
                _act = _ActivityList(cboActivityGroup.SelectedIndex - 1)
                theView.ActivityGroup = _act
            End If
        End If
    End Sub
    Private Sub dgVirtualOfficeProduct_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgVirtualOfficeProduct.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row; otherwise the whole current row
        ' is highlighted.
        If dgVirtualOfficeProduct.CurrentRowIndex > -1 Then
            dgVirtualOfficeProduct.Select(dgVirtualOfficeProduct.CurrentRowIndex)
        End If
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            RefreshList()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        RefreshList()
    End Sub

    Private Sub RefreshList()
        ' Surrounding spaces are dropped, so "  abc " becomes "abc".
        theView.Criteria = txtCriteria.Text.Trim
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
