' Shows users fetched by theSystem.GetAllUsers in a formatted DataGrid, filters them by a prefix
' on one of five name fields and by active status, and acts on the chosen row in the way set by
' whichever Show method opened the form. Each Show method sets CurrentMode, then fills the two
' combo boxes and loads the grid. Setting a combo's SelectedIndex raises its changed event, which
' calls RefreshView to rebuild the view's RowFilter. theView is shared by filtering, cell
' colouring, the status bar and selection. In Dialog mode the chosen user is returned through
' SelectedUser; in the other modes an edit form opens under the same MDI parent.
Imports OTIISSystemLib
Imports ValbeRel.CustomControl.DataGridFormat

Public Class frmSelectUser
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decides what btnSelect_Click does with the chosen row and whether btnClose_Click disposes
    ''' the form.
    ''' </summary>
    Dim CurrentMode As Mode
    ''' <summary>
    ''' DataView bound to dgUser; grid row indexes are positions in this view, so they change
    ''' whenever RowFilter changes.
    ''' </summary>
    Dim theView As DataView
    Dim _SelectedUser As User
    ''' <summary>
    ''' Created once and reused for every cell of an inactive user (Status = 0).
    ''' </summary>
    Private ReadOnly _InactiveBrush As New SolidBrush(Color.FromArgb(255, 210, 210))
    Private Enum Mode
        AllocateSite
        UserSelection
        Dialog
    End Enum
    ''' <summary>
    ''' Set only when a row is picked in Dialog mode; callers read it after ShowDialog returns OK.
    ''' </summary>
    Friend ReadOnly Property SelectedUser() As User
        Get
            Return _SelectedUser
        End Get
    End Property

#Region "Public Methods"
    ''' <summary>
    ''' Opens modally with the criteria prefilled, so the first filter matches usernames starting
    ''' with it; "jo" keeps "john" and "joan".
    ''' </summary>
    Friend Sub ShowUserDialog(ByVal Username As String)
        CurrentMode = Mode.Dialog
        txtCriteria.Text = Username
        LoadAllUsers()
        LoadStatus()
        btnSelect.Focus()
        Me.ShowDialog()
    End Sub

    Friend Sub ShowUserList()
        CurrentMode = Mode.UserSelection
        txtCriteria.Text = String.Empty
        LoadAllUsers()
        LoadStatus()
        btnSelect.Focus()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Status is loaded before the users here; on a first showing theView is still Nothing, so the
    ''' RefreshView raised by LoadStatus does nothing and the filter is applied when LoadAllUsers
    ''' sets the field combo.
    ''' </summary>
    Friend Sub ShowUserForAllocation()
        CurrentMode = Mode.AllocateSite
        txtCriteria.Text = String.Empty
        LoadStatus()
        LoadAllUsers()
        btnSelect.Focus()
        Me.Show()
    End Sub
    ''' <summary>
    ''' Column styles and cell-format handlers are rebuilt on every load, and the field combo is
    ''' filled last so that its index change filters the freshly bound view.
    ''' </summary>
    Private Sub LoadAllUsers()

        AddCellFormattingColumnStyles(dgUser, AddressOf FormatGridCells)
        theView = theSystem.GetAllUsers
        dgUser.DataSource = theView
        UpdateStatusbar()
        LoadCriteriaField()

    End Sub

    Private Sub RefreshView()
        If Not theView Is Nothing Then
            Dim filter As String = ""
            ' Single quotes are doubled so the keyword cannot end the quoted literal; O'Brien
            ' becomes O''Brien, and the result then passes through EscapeLikeValue.
            Dim keyword As String = EscapeLikeValue(txtCriteria.Text.Trim.Replace("'", "''"))
            ' Indexes 0 to 2 search the main name columns and 3 to 4 the local ones; the grid's
            ' name columns are remapped so they show the fields being searched.
            If cboField.SelectedIndex <= 2 Then
                Select Case cboField.SelectedIndex
                    Case 0
                        filter = "Username Like '" & keyword & "%'"
                    Case 1
                        filter = "Firstname Like '" & keyword & "%'"
                    Case 2
                        filter = "Lastname Like '" & keyword & "%'"
                End Select
                SetUpLocalMapping(False)
            Else

                Select Case cboField.SelectedIndex
                    ' Picking "Local Firstname" with "Ma" gives "AltFirstname Like 'Ma%'".
                    Case 3
                        filter = "AltFirstname Like '" & keyword & "%'"
                    Case 4
                        filter = "AltLastname Like '" & keyword & "%'"
                End Select
                SetUpLocalMapping(True)
            End If
            ' Index 0 is "Show Active Only"; the status test is prepended, giving e.g. "Status=1
            ' AND Username Like 'jo%'".
            If cboStatus.SelectedIndex = 0 Then
                filter = "Status=1 AND " & filter
            End If
            ' Changing RowFilter changes theView.Count and row positions, which FormatGridCells
            ' and btnSelect_Click rely on.
            theView.RowFilter = filter

            UpdateStatusbar()
        End If

    End Sub
    Private Sub LoadStatus()
        cboStatus.Items.Clear()
        cboStatus.Items.Add("- Show Active Only - ")
        cboStatus.Items.Add("- Show All Users - ")

        cboStatus.SelectedIndex = 0
    End Sub
    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged

        ' Guards against the -1 index the combo has after its items are cleared.
        If cboStatus.SelectedIndex > -1 Then RefreshView()

    End Sub

    Private Sub LoadCriteriaField()
        cboField.Items.Clear()
        cboField.Items.Add("Username")
        cboField.Items.Add("Firstname")
        cboField.Items.Add("Lastname")
        cboField.Items.Add("Local Firstname")
        cboField.Items.Add("Local Lastname")
        cboField.SelectedIndex = 0
    End Sub

    Private Sub cboField_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboField.SelectedIndexChanged
        RefreshView()
    End Sub

    ''' <summary>
    ''' Only the mapping changes; the header text stays "First name" and "Last Name".
    ''' </summary>
    Private Sub SetUpLocalMapping(ByVal SetLocal As Boolean)
        If SetLocal Then
            DataGridFormattableTextBoxColumn2.MappingName = "AltFirstname"
            DataGridFormattableTextBoxColumn3.MappingName = "AltLastname"
        Else
            DataGridFormattableTextBoxColumn2.MappingName = "Firstname"
            DataGridFormattableTextBoxColumn3.MappingName = "Lastname"
        End If
    End Sub
    Friend WithEvents DataGridFormattableTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridFormattableTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn

    Private Sub AddCellFormattingColumnStyles(ByVal DataGrid As DataGrid, ByVal handler As FormatCellEventHandler)
        Dim i As Integer = 0
        DataGrid.TableStyles.Clear()
        AddGridColumnStyles()
        'Now as the Grig View has beed initialized with column styles
        'Add live cell formatting
        For i = 0 To 4
            ' The bound 4 matches the five column styles AddGridColumnStyles adds; the cast needs
            ' each style to be a DataGridFormattableTextBoxColumn.
            AddHandler CType(DataGridFormattableTableStyle1.GridColumnStyles(i), DataGridFormattableTextBoxColumn).SetCellFormat, handler
        Next
    End Sub

    ''' <summary>
    ''' Runs for each painted cell; it scans theView for position e.Row and colours by that row's
    ''' Status, and the current row is painted navy on white whatever its status.
    ''' </summary>
    Private Sub FormatGridCells(ByVal sender As Object, ByVal e As DataGridFormatCellEventArgs)
        ' Modify depending on which column is going to be formatted, if so desired
        If Not theView Is Nothing Then

            Dim c As Integer
            For c = 0 To theView.Count - 1
                If c = e.Row Then
                    If theView.Item(c).Row.Item("Status") = 0 Then
                        e.BackBrush = _InactiveBrush
                        e.ForeBrush = Brushes.Black
                    Else
                        e.BackBrush = Brushes.White
                        e.ForeBrush = Brushes.Black
                    End If
                    ' Checked after the status colours so the current-row highlight wins; an
                    ' inactive current row is navy, not pink.
                    If c = dgUser.CurrentRowIndex Then
                        e.BackBrush = Brushes.Navy
                        e.ForeBrush = Brushes.White
                    End If
                    Exit For

                End If

            Next

        End If

    End Sub
    Private Sub AddGridColumnStyles()
        ' Remove existing column styles that were auto generated
        dgUser.TableStyles.Clear()
        Me.DataGridFormattableTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        ' The DataGrid applies this style only if the name matches the name of the table behind
        ' the bound view.
        Me.DataGridFormattableTableStyle1.MappingName = "tblUser"
        ' Add the new style to the DataGrid's TableStyles collection
        dgUser.TableStyles.Add(Me.DataGridFormattableTableStyle1)
        ' Add a column style to the collection before the generated columns
        Me.DataGridFormattableTableStyle1.GridColumnStyles.Clear()
        Me.DataGridFormattableTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(0)
        Me.DataGridFormattableTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(1)
        Me.DataGridFormattableTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(2)
        Me.DataGridFormattableTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(3)
        Me.DataGridFormattableTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(4)
        '
        'DataGridFormattableTextBoxColumn1
        '
        Me.DataGridFormattableTextBoxColumn1.Format = ""
        Me.DataGridFormattableTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridFormattableTextBoxColumn1.HeaderText = "User Name"
        Me.DataGridFormattableTextBoxColumn1.MappingName = "Username"
        Me.DataGridFormattableTextBoxColumn1.NullText = ""
        Me.DataGridFormattableTextBoxColumn1.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn1.Width = 120
        '
        'DataGridFormattableTextBoxColumn2
        '
        Me.DataGridFormattableTextBoxColumn2.Format = ""
        Me.DataGridFormattableTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridFormattableTextBoxColumn2.HeaderText = "First name"
        Me.DataGridFormattableTextBoxColumn2.MappingName = "Firstname"
        Me.DataGridFormattableTextBoxColumn2.NullText = ""
        Me.DataGridFormattableTextBoxColumn2.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn2.Width = 120
        '
        'DataGridFormattableTextBoxColumn3
        '
        Me.DataGridFormattableTextBoxColumn3.Format = ""
        Me.DataGridFormattableTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridFormattableTextBoxColumn3.HeaderText = "Last Name"
        Me.DataGridFormattableTextBoxColumn3.MappingName = "Lastname"
        Me.DataGridFormattableTextBoxColumn3.NullText = ""
        Me.DataGridFormattableTextBoxColumn3.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn3.Width = 120
        '
        'DataGridFormattableTextBoxColumn4
        '
        Me.DataGridFormattableTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        ' "#" shows a level of 3 as "3" and a level of 0 as blank.
        Me.DataGridFormattableTextBoxColumn4.Format = "#"
        Me.DataGridFormattableTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridFormattableTextBoxColumn4.HeaderText = "Security Level"
        Me.DataGridFormattableTextBoxColumn4.MappingName = "SecurityGroup"
        Me.DataGridFormattableTextBoxColumn4.NullText = ""
        Me.DataGridFormattableTextBoxColumn4.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn4.Width = 75
        '
        'DataGridFormattableTextBoxColumn5
        '
        Me.DataGridFormattableTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        ' Shows 7.456 as "7.46", 12.5 as "12.5" and 0 as "0".
        Me.DataGridFormattableTextBoxColumn5.Format = "#0.##"
        Me.DataGridFormattableTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridFormattableTextBoxColumn5.HeaderText = "Daily Target"
        Me.DataGridFormattableTextBoxColumn5.MappingName = "DailyTarget"
        Me.DataGridFormattableTextBoxColumn5.NullText = ""
        Me.DataGridFormattableTextBoxColumn5.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn5.Width = 75

        Me.DataGridFormattableTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridFormattableTextBoxColumn1, Me.DataGridFormattableTextBoxColumn2, Me.DataGridFormattableTextBoxColumn3, Me.DataGridFormattableTextBoxColumn4, Me.DataGridFormattableTextBoxColumn5})

    End Sub


    ''' <summary>
    ''' Selects the whole row, so a click on any cell highlights the entire user; the index is -1
    ''' when the grid is empty.
    ''' </summary>
    Private Sub dgUser_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgUser.CurrentCellChanged
        If (dgUser.CurrentRowIndex > -1) Then
            dgUser.Select(dgUser.CurrentRowIndex)
        End If
    End Sub
    ''' <summary>
    ''' Needs theView to be loaded; its Count reflects the current RowFilter.
    ''' </summary>
    Private Sub UpdateStatusbar()
        Select Case theView.Count
            Case 0
                StatusBarPanel1.Text = "No record found"
            Case 1
                StatusBarPanel1.Text = "1 User has been found"
            Case Else
                StatusBarPanel1.Text = "No of Users:" & theView.Count
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' The filter is reapplied only on Search or Enter, or on a combo change, not on each
    ''' keystroke.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        RefreshView()
        UpdateStatusbar()
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            RefreshView()
            UpdateStatusbar()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
        ' In Dialog mode the instance is kept so the caller can still read SelectedUser after
        ' ShowDialog returns.
        If CurrentMode <> Mode.Dialog Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Also handles double-clicks on the grid; nothing happens when no row is current.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgUser.DoubleClick
        If dgUser.CurrentRowIndex > -1 Then
            If CurrentMode = Mode.UserSelection Then
                Dim frm As New frmUser
                frm.MdiParent = Me.MdiParent
                ' The User is built from the DataRow at the current position in the filtered view.
                frm.ShowEdit(New User(theView.Item(dgUser.CurrentRowIndex).Row))
            ElseIf CurrentMode = Mode.AllocateSite Then
                Dim frm As New frmAllocateUser
                frm.MdiParent = Me.MdiParent
                frm.ShowEdit(New User(theView.Item(dgUser.CurrentRowIndex).Row))
            ElseIf CurrentMode = Mode.Dialog Then
                ' Only this mode stores the user and closes with OK.
                _SelectedUser = New User(theView.Item(dgUser.CurrentRowIndex).Row)
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

End Class
