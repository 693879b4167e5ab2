' Lists item master records in a grid and opens in one of four modes, where the mode decides which
' view is loaded and what Select does. Each Show method sets the criteria text and CurrentMode
' before it calls LoadActivityGroup. This order matters because setting the combo selection there
' raises SelectedIndexChanged, which runs LoadItemMaster, and that method reads CurrentMode. In
' the two dialog modes the chosen row is kept in _ItemMaster for the caller after an OK result. In
' the other modes Select opens an edit form under the same MDI parent.
Option Strict On
Imports OTIISDBLib.OTIISDataSet
Imports OTIISSystemLib
Imports ElmeZo

Public Class frmSelectItemMaster

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Chooses both the data source in LoadItemMaster and the action taken in btnSelect_Click.
    ''' </summary>
    Private Enum Mode
        All
        Virtual
        TaskTimerDialog
        Dialog
    End Enum

    Private CurrentMode As Mode
    ''' <summary>
    ''' Holds the activity groups one position behind the combo items, because combo index 0 is the
    ''' "View All" entry.
    ''' </summary>
    Private _ActivityList As ArrayList
    ''' <summary>
    ''' Declared WithEvents so that ListChanged can keep the status bar count current.
    ''' </summary>
    Private WithEvents theView As DataView
    ''' <summary>
    ''' Filled only by Select in the Dialog and TaskTimerDialog modes.
    ''' </summary>
    Private _ItemMaster As ItemMaster

    Friend ReadOnly Property ItemMaster() As ItemMaster
        Get
            Return _ItemMaster
        End Get
    End Property

    Friend ReadOnly Property SelectedActivityGroup() As ActivityGroup
        Get
            ' Index 0 ("View All") and -1 (no selection) both mean no group. For example, combo
            ' index 3 maps to _ActivityList(2).
            If cboActivityGroup.SelectedIndex <= 0 Then Return Nothing
            Return CType(_ActivityList(cboActivityGroup.SelectedIndex - 1), ActivityGroup)
        End Get
    End Property

    Friend Sub ShowAddItemMaster()
        btnAdd.Visible = True
        txtCriteria.Text = String.Empty
        CurrentMode = Mode.All
        Call LoadActivityGroup()
        btnItemType.Visible = Globals.CurrentUser.IsAdmin
        Me.Show()
    End Sub

    Friend Sub ShowItemMaster()
        txtCriteria.Text = String.Empty
        btnItemType.Location = New Point(142, 568)
        CurrentMode = Mode.All
        Call LoadActivityGroup()
        btnItemType.Visible = Globals.CurrentUser.IsAdmin
        Me.Show()
    End Sub

    Friend Sub ShowAllDialog()
        txtCriteria.Text = String.Empty
        CurrentMode = Mode.Dialog
        Call LoadActivityGroup()
        btnItemType.Visible = Globals.CurrentUser.IsAdmin
        btnItemType.Visible = False
        btnLanguage.Visible = False
        Me.ShowDialog()
    End Sub

    Friend Sub ShowAllVirtualOfficeItems()
        txtCriteria.Text = String.Empty
        CurrentMode = Mode.Virtual
        ' The grid grows by 40 pixels and moves to the origin to fill the space of the activity
        ' group and description controls, which are hidden below.
        dgItemMaster.Size = New Size(dgItemMaster.Size.Width, dgItemMaster.Size.Height + 40)
        dgItemMaster.Location = New Point(0, 0)
        ' This mode never fills the combo, so the view is loaded here. Later searches reach
        ' LoadItemMaster only through its Virtual clause.
        theView = theSystem.GetAllVirtualOfficeItemView(txtCriteria.Text)
        cboActivityGroup.Visible = False
        lblActivityGroup.Visible = False
        lblDescription.Visible = False
        txtDescription.Visible = False
        dgItemMaster.DataSource = theView
        Me.Text = "O.T.I.I.S - Virtual Office -"
        Me.Show()
    End Sub

    Friend Sub ShowAllTaskTimerItemsDialog(ByVal Criteria As String)
        txtCriteria.Text = Criteria
        CurrentMode = Mode.TaskTimerDialog
        Call LoadActivityGroup()
        btnLanguage.Visible = False
        Me.Text = "O.T.I.I.S - TaskTimer Items -"
        Me.ShowDialog()
    End Sub


    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        ' Refreshes the count whenever the bound view's list changes, for example after a filter
        ' or an edit.
        StatusBarPanel1.Text = ("No of Item Master: " + theView.Count.ToString())
    End Sub

    Private Sub LoadActivityGroup()
        Dim i As Integer
        Dim ActivityGroup As ActivityGroup

        txtDescription.Text = String.Empty
        ' Clearing the items also clears the selection, so SelectedIndexChanged skips loading
        ' until a new selection is made.
        cboActivityGroup.Items.Clear()
        _ActivityList = New ArrayList
        ' This placeholder keeps every group at combo index = list index + 1, which
        ' SelectedActivityGroup relies on.
        cboActivityGroup.Items.Add("- View All -")

        For i = 0 To theSystem.ActivityGroupCount - 1
            ActivityGroup = theSystem.GetActivityGroup(i)
            _ActivityList.Add(ActivityGroup)
            cboActivityGroup.Items.Add(ActivityGroup.ActivityCode)
        Next
        If CurrentMode = Mode.TaskTimerDialog Then
            ' Preselects a group by its displayed code, which in turn triggers the item load for
            ' that group.
            cboActivityGroup.SelectedItem = "Typing&Service"

        Else
            ' Changing the selection from -1 to 0 raises SelectedIndexChanged, so the grid loads
            ' all items.
            cboActivityGroup.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboActivityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged
        If cboActivityGroup.SelectedIndex > -1 Then
            Call LoadItemMaster()
        End If

    End Sub

    Private Sub LoadItemMaster()
        ' Virtual mode gets past this check even with an empty combo, so its search still runs.
        If cboActivityGroup.SelectedIndex > -1 OrElse CurrentMode = Mode.Virtual Then
            If CurrentMode = Mode.Virtual Then
                theView = theSystem.GetAllVirtualOfficeItemView(txtCriteria.Text)
            ElseIf CurrentMode = Mode.TaskTimerDialog Then
                ' With no group, or "View All", the task timer items are filtered by the criteria
                ' alone.
                If SelectedActivityGroup Is Nothing Then
                    theView = theSystem.GetAllTaskTimerItemView(txtCriteria.Text)
                Else
                    theView = theSystem.GetAllTaskTimerItemView(txtCriteria.Text, SelectedActivityGroup)
                End If
            Else
                If SelectedActivityGroup Is Nothing Then
                    theView = theSystem.GetAllItemMaster(txtCriteria.Text)
                    txtDescription.Text = String.Empty
                Else
                    theView = SelectedActivityGroup.GetAllItemMaster(txtCriteria.Text)
                    txtDescription.Text = SelectedActivityGroup.Description
                End If
            End If
            ' The new view has not raised ListChanged yet, so the count is set explicitly.
            dgItemMaster.DataSource = theView
            StatusBarPanel1.Text = ("No of Item Master: " + theView.Count.ToString())
        End If
    End Sub

    Private Sub dgItemMaster_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgItemMaster.CurrentCellChanged
        ' Selects the whole current row so that the highlight follows cell navigation.
        If dgItemMaster.CurrentRowIndex > -1 Then dgItemMaster.Select(dgItemMaster.CurrentRowIndex)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid does the same as Select. The grid's current row index is used as
    ''' the position in theView.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgItemMaster.DoubleClick
        If dgItemMaster.CurrentRowIndex < 0 Then Return

        If CurrentMode = Mode.All Then
            Dim frm As New frmItemMaster
            frm.MdiParent = Me.MdiParent
            ' Builds an ItemMaster from the underlying typed row and opens it for editing without
            ' closing this list.
            frm.ShowEdit(New ItemMaster(CType(theView(dgItemMaster.CurrentRowIndex).Row, tblItemMasterRow)))
        ElseIf CurrentMode = Mode.Virtual Then
            Dim frm As New frmVirtualOffice
            frm.MdiParent = Me.MdiParent
            frm.ShowEdit(New ItemMaster(CType(theView(dgItemMaster.CurrentRowIndex).Row, tblItemMasterRow)))
        ElseIf CurrentMode = Mode.TaskTimerDialog Then
            ' Both dialog modes store the choice and return OK; the caller reads it through the
            ' ItemMaster property.
            _ItemMaster = New ItemMaster(CType(theView(dgItemMaster.CurrentRowIndex).Row, tblItemMasterRow))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        ElseIf CurrentMode = Mode.Dialog Then
            _ItemMaster = New ItemMaster(CType(theView(dgItemMaster.CurrentRowIndex).Row, tblItemMasterRow))
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLanguage.Click
        ' A value of -1 means the grid has no current row, so nothing is opened.
        If Not dgItemMaster.CurrentRowIndex = -1 Then
            Dim frm As New frmAltDescription
            frm.MdiParent = Me.MdiParent
            frm.ShowEdit(New ItemMaster(CType(theView(dgItemMaster.CurrentRowIndex).Row, tblItemMasterRow)))
        End If
    End Sub

    Private Sub btnItemType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemType.Click
        If dgItemMaster.CurrentRowIndex > -1 Then
            Dim frm As New frmSetItemType
            frm.MdiParent = Me.MdiParent
            frm.ShowEdit(New ItemMaster(CType(theView(dgItemMaster.CurrentRowIndex).Row, tblItemMasterRow)))
        End If
    End Sub

    ''' <summary>
    ''' Opens an empty item master form. The button is made visible only in ShowAddItemMaster.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As New frmItemMaster()
        frm.MdiParent = Me.MdiParent
        frm.ShowAdd()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Reloads with the current criteria and selected group, or with the virtual or task timer
        ' source, depending on the mode.
        Call LoadItemMaster()
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        ' Pressing Enter in the criteria box runs the same search as the Search button.
        If e.KeyCode = Keys.Return Then Call LoadItemMaster()
    End Sub
End Class
