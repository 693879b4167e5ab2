' Lets the user find an activity group in a grid and open it for editing or for alternative
' descriptions, or add a new one. The grid is bound to a DataView from theSystem. The search box
' and field combo become a prefix RowFilter on that view. Both show methods fill the combo and
' load the view before filtering, because the filter reads the combo index and is written to
' theView.
Imports VelveTia.Globals
Imports OTIISSystemLib
Imports ElmeZo

Public Class frmSelectActivityGroup
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub
     
    Private Enum Mode
        Add
        Edit
    End Enum
    Private CurrentMode As Mode


    ''' <summary>
    ''' Fires whenever the view's rows change, including after a new RowFilter; the label shows
    ''' theSystem.ActivityGroupCount, not the number of rows the filter leaves visible.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        StatusBarPanel1.Text = "No of Activity Group: " & theSystem.ActivityGroupCount
    End Sub

    ''' <summary>
    ''' Declared WithEvents so that each view assigned in LoadActivityGroup raises ListChanged into
    ''' the handler above.
    ''' </summary>
    Private WithEvents theView As DataView

    Private ReadOnly Property SearchCriteria() As String
        Get
            Dim theStr As String
            ' Single quotes are doubled before EscapeLikeValue so the keyword stays inside the
            ' quoted literal; the trailing % makes a starts-with match, e.g. field 0 and text ab
            ' give Code Like 'ab%'. An empty box gives Code Like '%', and an index outside 0 to 2
            ' gives an empty filter, which a DataView treats as no filter.
            Dim theKeyword As String = EscapeLikeValue(txtCriteria.Text.Trim.Replace("'", "''"))
            Select Case cboField.SelectedIndex
                Case 0
                    theStr = "Code Like '" & theKeyword & "%'"
                Case 1
                    theStr = "Description Like '" & theKeyword & "%'"
                Case 2
                    theStr = "ActivityID Like '" & theKeyword & "%'"
                Case Else
                    theStr = String.Empty
            End Select
            Return theStr
        End Get
    End Property

    Friend Sub ShowAdd()
        LoadSearchField()
        LoadActivityGroup()
        txtCriteria.Text = String.Empty
        UpdateActivityList()
        Show()
        txtCriteria.Focus()
    End Sub

    ''' <summary>
    ''' Same as ShowAdd except that the Add button is hidden, so this form can only search, edit and
    ''' open alternative descriptions.
    ''' </summary>
    Friend Sub ShowActivityCroup()
        btnAdd.Visible = False
        LoadSearchField()
        LoadActivityGroup()
        txtCriteria.Text = String.Empty
        UpdateActivityList()
        Show()
        txtCriteria.Focus()
    End Sub

    Private Sub LoadSearchField()
        'Load the search field
        cboField.Items.Clear()
        cboField.Items.Add("- Activity Code -")
        cboField.Items.Add("- Description - ")
        cboField.Items.Add("- Activity ID -")
        ' The item order must match the Case numbers in SearchCriteria; index 0 makes the first
        ' filter search on Code.
        cboField.SelectedIndex = 0
    End Sub

    Private Sub LoadActivityGroup()
        ' Replacing theView rebinds the grid; UpdateActivityList must run after this, as it writes
        ' the filter to this view.
        theView = theSystem.GetAllActivityGroup()
        dgActivityGroup.DataSource = theView
        StatusBarPanel1.Text = "No of Activity Group: " & theSystem.ActivityGroupCount
    End Sub

    Private Sub UpdateActivityList()
        theView.RowFilter = SearchCriteria
    End Sub

    Private Sub dgActivityGroup_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgActivityGroup.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row; otherwise the whole row is
        ' highlighted, not just the cell.
        If dgActivityGroup.CurrentRowIndex > -1 Then
            dgActivityGroup.Select(dgActivityGroup.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        UpdateActivityList()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Notes: do not set MdiParent to Nothing , otherwise, if this is the only form, when you close it, it won't close the whole app
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgActivityGroup.DoubleClick
        If dgActivityGroup.CurrentRowIndex > -1 Then
            ' The grid row index is used directly as an index into theView, since the grid is
            ' bound to it, so it counts only the rows the filter leaves.
            Dim theActivityGroup As New ActivityGroup(CType(theView(dgActivityGroup.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblActivityGroupRow))
            Dim theForm As New frmActivityGroup
            theForm.MdiParent = Me.MdiParent
            theForm.ShowEdit(theActivityGroup)
        End If

    End Sub

    Private Sub btnLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLanguage.Click
        If dgActivityGroup.CurrentRowIndex > -1 Then
            Dim theActivityGroup As New ActivityGroup(CType(theView(dgActivityGroup.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblActivityGroupRow))
            Dim theForm As New frmAltDescription
            theForm.MdiParent = Me.MdiParent
            theForm.ShowEdit(theActivityGroup)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The new form shares this form's MDI parent, so it opens as a sibling child window.
        Dim theForm As New frmActivityGroup
        theForm.MdiParent = Me.MdiParent
        theForm.ShowAdd()
    End Sub
   
   
End Class
