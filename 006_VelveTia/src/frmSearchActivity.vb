' Lets the user find and pick an activity group in a modal dialog. ShowActivityDiaglog fills the
' field list, seeds the search text, binds a view of all activity groups to the grid, filters it,
' and then shows the form. The filter is rebuilt from the chosen field and the typed text when
' Search is clicked or Enter is pressed. Choosing a row with Select or a double-click wraps it in
' an ActivityGroup, which callers read through ActivityGroup after an OK result.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports ValbeRel.CustomControl.DataGridFormat

Partial Public Class frmSearchActivity

    Public Sub New()
        InitializeComponent()
    End Sub

    Private WithEvents theView As DataView
    ''' <summary>
    ''' Builds a prefix-match RowFilter, e.g. text "ab" with index 0 gives "Code Like 'ab%'"; single
    ''' quotes are doubled so the text stays inside the literal, and no selection yields an empty
    ''' filter showing every row.
    ''' </summary>
    Private ReadOnly Property SearchCriteria() As String
        Get
            Select Case cboField.SelectedIndex
                Case 0 'Code
                    Return "Code Like '" & EscapeLikeValue(txtCriteria.Text.Trim).Replace("'", "''") & "%'"
                Case 1 'Description
                    Return "Description Like '" & EscapeLikeValue(txtCriteria.Text.Trim).Replace("'", "''") & "%'"
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    Private _Activity As OTIISSystemLib.ActivityGroup
    Friend ReadOnly Property ActivityGroup() As OTIISSystemLib.ActivityGroup
        Get
            Return _Activity
        End Get
    End Property
    ''' <summary>
    ''' LoadSearchField must run first so SearchCriteria sees index 0, and LoadActivityGroup must
    ''' assign theView before UpdateActivityList uses it.
    ''' </summary>
    Friend Sub ShowActivityDiaglog(ByVal ActivityCode As String)
        LoadSearchField()
        txtCriteria.Text = ActivityCode
        LoadActivityGroup()
        UpdateActivityList()
        txtCriteria.Focus()
        ShowDialog()
    End Sub

    Private Sub LoadActivityGroup()
        theView = Globals.theSystem.GetAllActivityGroup
        dgActivityGroup.DataSource = theView
        theView.RowFilter = SearchCriteria
        ' The count comes from the system, not the view, so it ignores the filter.
        StatusBarPanel1.Text = "No of Activity Group: " & Globals.theSystem.ActivityGroupCount
    End Sub

    Private Sub LoadSearchField()
        Me.cboField.Items.Clear()

        Me.cboField.Items.Add("- Activity Code -")
        Me.cboField.Items.Add("- Description - ")
        Me.cboField.SelectedIndex = 0
    End Sub

    Private Sub dgActivityGroup_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgActivityGroup.CurrentCellChanged
        If dgActivityGroup.CurrentRowIndex > -1 Then
            dgActivityGroup.Select(dgActivityGroup.CurrentRowIndex)
        End If
    End Sub

    Private Sub UpdateActivityList()
        theView.RowFilter = SearchCriteria
        StatusBarPanel1.Text = "No of Activity Group: " & Globals.theSystem.ActivityGroupCount
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        theView.RowFilter = SearchCriteria
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then UpdateActivityList()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgActivityGroup.DoubleClick
        If dgActivityGroup.CurrentRowIndex > -1 Then
            ' CurrentRowIndex is a position in the filtered view, so indexing theView maps it to
            ' the matching underlying row.
            _Activity = New OTIISSystemLib.ActivityGroup(CType(theView(dgActivityGroup.CurrentRowIndex).Row, OTIISDataSet.tblActivityGroupRow))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

End Class
