''' <summary>
''' Drives a task-timer window in which the current user records billable task rows, times them with
''' a start/pause stopwatch and closes them. ShowTaskTimer must run first: it loads the embedded
''' images, binds the grid to the user's task-record view, installs the per-cell formatting handlers
''' and then creates a fresh task through btnNew_Click. The shared field _CurrentTask is rebuilt
''' from the grid's current view row whenever the selection changes, the timer is toggled, a row is
''' deleted or a task is closed. The Validating, Validated and TextChanged handlers of the entry
''' boxes push edits into that task. The filter combo's index decides both the view's RowFilter and
''' the date range UpdateDiplayTotal sums, and the form refuses to close until each open task of the
''' user can be finished.
''' </summary>
Public Class frmTaskTimer

#Region " Private member variables "

    ''' <summary>
    ''' Task-record view for the current user. It is the grid's data source, the source row for each
    ''' Task built here, and the list whose RowFilter the filter combo rewrites. Its ListChanged
    ''' handler is attached by hand at the end of ShowTaskTimer, so list changes made before that
    ''' point do not refresh the total through it.
    ''' </summary>
    Private WithEvents theView As DataView
    ''' <summary>
    ''' Open account period of the current site, captured once in ShowTaskTimer.
    ''' </summary>
    Private _Period As OTIISSystemLib.AccountPeriod
    ''' <summary>
    ''' Item last accepted by txtItem_Validating. It is Nothing when the item box is empty or the
    ''' typed code was rejected, and txtItem_Validated then zeroes the charge and billing boxes.
    ''' UpdateBillingAmt reads it to choose between plain and mark-up pricing.
    ''' </summary>
    Private _Item As OTIISSystemLib.AvailableItem
    Private _StandardCode As OTIISSystemLib.StandardCode

    ''' <summary>
    ''' Images read from the assembly's embedded resources in ShowTaskTimer. The static and animated
    ''' stopwatches swap on btnTimer to show paused or running; the 16x16 icon and the transparent
    ''' image become entries 0 and 1 of the grid image column's list.
    ''' </summary>
    Private _StopWatch_Icon_Static As Image
    Private _StopWatch_Icon_Animated As Image
    Private _StopWatch_Icon_ForDataGrid As Image
    Private _TransparentImage As Image
    ''' <summary>
    ''' Row backgrounds picked by FormatGridCells and FormatGridImages: one for Active status, one
    ''' for Paused, and one for the grid's current row, which overrides the status colour.
    ''' </summary>
    Private ReadOnly _ActiveBrush As New SolidBrush(Color.FromArgb(240, 248, 255))
    Private ReadOnly _PausedBrush As New SolidBrush(Color.FromArgb(255, 210, 210))
    Private ReadOnly _CurrentRowBrush As New SolidBrush(Color.FromArgb(255, 250, 234))

    ''' <summary>
    ''' Task wrapped around the row being edited or timed, shared by nearly every handler. Text-box
    ''' validation writes client, sub client, item, unit and description into it, and it is replaced
    ''' by a new Task over the grid's current row on selection change, timer toggle, delete and
    ''' close. Being WithEvents, its UnitOrBillingAmt_Changed event runs CurrentTask_UnitAdded, and
    ''' assigning a new object moves that subscription to the new task.
    ''' </summary>
    Private WithEvents _CurrentTask As OTIISSystemLib.Task
    Private pointInCell00 As Point

    ''' <summary>
    ''' Column styles are built at run time by AddGridColumnStyles rather than by the designer. The
    ''' image column is constructed with 0 and the ten text columns with 1 to 10.
    ''' </summary>
    Friend WithEvents DataGridFormattableTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridFormattableImageColumn As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableImageColumn
    Friend WithEvents DataGridFormattableTextBoxColumn1 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn2 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn3 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn4 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn5 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn6 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn7 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn8 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn9 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
    Friend WithEvents DataGridFormattableTextBoxColumn10 As ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn
#End Region

#Region " Persistent Row properties "
    ''' <summary>
    ''' Parses the charge box through the site's decimal formatting. UnitPrice and BaseCost both
    ''' read that same box, so the mark-up branch of UpdateBillingAmt hands the displayed charge to
    ''' the item as its base cost.
    ''' </summary>
    Private ReadOnly Property UnitPrice() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property

    Private ReadOnly Property BaseCost() As Decimal
        Get
            Return Globals.CurrentSite.FormatDecimalValue(txtCharge.Text.Trim)
        End Get
    End Property

    ''' <summary>
    ''' Val reads the leading numeric part of the trimmed text and CInt rounds it to an integer,
    ''' halves going to even. So "3" gives 3, "2.7" gives 3, "2.5" gives 2, "4abc" gives 4, and ""
    ''' or "abc" give 0. The integer is then returned as a Decimal.
    ''' </summary>
    Private ReadOnly Property Unit() As Decimal
        Get
            Return CInt(Val(txtUnit.Text.Trim()))
        End Get
    End Property

#End Region

#Region "Private Function"
    ''' <summary>
    ''' Writes Unit times a price into the billing box, but only when Unit is positive, so a zero or
    ''' unparsable unit leaves the previous billing amount showing. With no item, or an item that is
    ''' not a mark-up item, the price is the charge box itself: 3 units at 12.50 gives 37.5. A
    ''' mark-up item is asked for its current price based on the charge instead. The product is
    ''' written as text without rounding.
    ''' </summary>
    Private Sub UpdateBillingAmt()

        If Unit() > 0 Then
            If Not _Item Is Nothing Then
                If Not _Item.IsMarkUpItem Then
                    txtBilling.Text = Unit() * UnitPrice()
                Else
                    txtBilling.Text = Unit() * _Item.CurrentPrice(BaseCost())
                End If
            Else
                txtBilling.Text = Unit() * UnitPrice()
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Entry point that prepares and shows the form. Its order matters because later steps read
    ''' state set by earlier ones: the images before the columns, the view before the filter, and
    ''' the filter before the first total.
    ''' </summary>
    Friend Sub ShowTaskTimer()
        Dim CurrentAssembly As System.Reflection.Assembly
        CurrentAssembly = System.Reflection.Assembly.GetExecutingAssembly()

        ' Each resource name is the assembly name, a dot and the file name.
        ' GetManifestResourceStream returns Nothing when no resource matches, and the Bitmap
        ' constructor throws on that, so a renamed resource stops the form from opening.
        _StopWatch_Icon_Static = New Bitmap(CurrentAssembly.GetManifestResourceStream(CurrentAssembly.GetName.Name.ToString + ".StopWatch_Icon_Static.gif"))
        _StopWatch_Icon_Animated = New Bitmap(CurrentAssembly.GetManifestResourceStream(CurrentAssembly.GetName.Name.ToString + ".StopWatch_Animated.gif"))
        _StopWatch_Icon_ForDataGrid = New Bitmap(CurrentAssembly.GetManifestResourceStream(CurrentAssembly.GetName.Name.ToString + ".StopWatch_Icon_Static_16x16.ico"))
        _TransparentImage = New Bitmap(CurrentAssembly.GetManifestResourceStream(CurrentAssembly.GetName.Name.ToString + ".trans.gif"))

        _Period = Globals.CurrentSite.GetOpenPeriod

        ' Runs before theView is assigned, so the status bar shows a count of 0 here. It also
        ' clears the entry row and sets which entry fields are enabled.
        LoadTaskRecordRow()

        ' The records are fetched for the server time, not the local clock.
        theView = Globals.CurrentUser.GetAllTaskRecords(Globals.OTIISServerTime)

        ' Column styles are installed before the data source is set so the grid binds with these
        ' columns. The table style only applies when the bound table's name matches its mapping
        ' name "tblTaskRecord".
        AddCellFormattingColumnStyles(Me.dgTaskRecord, AddressOf Me.FormatGridCells)
        dgTaskRecord.DataSource = theView

        txtDailyTarget.Text = Globals.CurrentUser.DailyTarget
        ' Placeholder only; UpdateDiplayTotal writes the real total further down.
        txtTotalForDay.Text = 0
        txtEntryDate.Text = Globals.OTIISServerTime.Date.ToShortDateString
        EnableTaskRecordRow(Globals.CurrentUser.OpenTaskRecordCount(Globals.OTIISServerTime()) > 0)
        ' LoadFilter sets SelectedIndex to 0, which fires cboFilter_SelectedIndexChanged and
        ' applies the today-only row filter. That handler reads theView, so this call must come
        ' after the view is assigned.
        LoadFilter()
        ' The form is shown before btnNew_Click runs, because that handler moves focus, and focus
        ' only lands on visible controls.
        MyBase.Show()

        ' Starts the session with a fresh task object. Passing Nothing for sender and e works
        ' because btnNew_Click reads neither.
        btnNew_Click(Nothing, Nothing)

        SetLockTextBox()
        UpdateDiplayTotal()

        ' Attached only now, so the filter and new-task setup above do not reach UpdateDiplayTotal
        ' through list-change events.
        AddHandler theView.ListChanged, AddressOf theView_ListChanged

        Me.btnNew.Focus()
    End Sub

#Region "Grid Operation"
    ''' <summary>
    ''' Clears the entry row, then sets up the sub-client field for whatever client code is now in
    ''' the box. ResetRow has just emptied that box, so the field stays enabled only if
    ''' GetClientByCode returns a client with sub clients for the empty code.
    ''' </summary>
    Private Sub LoadTaskRecordRow()

        ResetRow()
        SetUpSubClientField(Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim))
        ' The entry row is enabled only while the user has at least one open task record at the
        ' server time.
        EnableTaskRecordRow(Globals.CurrentUser.OpenTaskRecordCount(Globals.OTIISServerTime()) > 0)

        If theView Is Nothing Then
            StatusBarPanel1.Text = "No of Task Record: 0"
        Else
            StatusBarPanel1.Text = "No of Task Record: " & theView.Count
        End If
        StatusBar1.Panels(1).Text = "User:" & Globals.CurrentUser.Username
        txtStandardCode.Text = ""
        txtStandardDescription.Text = ""
        txtRecUnit.Text = ""
    End Sub

    ''' <summary>
    ''' Restores the defaults for a blank entry. The unit becomes 1 so that Unit is positive and
    ''' billing can be computed at once, the amounts become 0, and the label loses any language
    ''' suffix. The standard-code boxes are cleared separately by ResetStandardCodeRow.
    ''' </summary>
    Private Sub ResetRow()

        txtClient.Text = ""
        txtItem.Text = ""
        txtUnit.Text = 1
        txtCharge.Text = 0
        txtBilling.Text = 0
        txtTimeUnit.Text = 0
        txtDescription.Text = ""
        txtSubClient.Text = ""
        lblDesc.Text = "Description"
    End Sub

    Private Sub ResetStandardCodeRow()
        txtStandardCode.Text = ""
        txtStandardDescription.Text = ""
        txtRecUnit.Text = ""
    End Sub

    ''' <summary>
    ''' Copies _CurrentTask into the entry boxes unless the task is closed; for a closed task the
    ''' boxes keep what they showed before. When the user's task-record count is zero, _CurrentTask
    ''' is first set to Nothing and nothing is loaded.
    ''' </summary>
    Private Sub SelectTaskRecordRow()
        If Globals.CurrentUser.TaskRecordCount = 0 Then _CurrentTask = Nothing
        If Not _CurrentTask Is Nothing Then
            If _CurrentTask.Closed Then
                Exit Sub
            Else
                LoadTaskRecordInfo(_CurrentTask)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the entry boxes from a task; Nothing leaves them unchanged. Writing txtUnit fires
    ''' txtUnit_TextChanged, which recomputes billing from the charge already written and stores
    ''' Unit back into _CurrentTask. Billing is written after the unit, so it ends as the task's
    ''' stored BillingAmt and not the recomputed figure.
    ''' </summary>
    Private Sub LoadTaskRecordInfo(ByVal SelectedTask As OTIISSystemLib.Task)
        If Not SelectedTask Is Nothing Then
            txtCharge.Text = SelectedTask.UnitCharge
            txtClient.Text = SelectedTask.ClientCode
            txtTimeUnit.Text = SelectedTask.OriginalUnit
            txtUnit.Text = SelectedTask.Unit
            txtCharge.Text = SelectedTask.UnitCharge
            txtBilling.Text = SelectedTask.BillingAmt
            txtItem.Text = SelectedTask.ItemCode
            txtSubClient.Text = SelectedTask.SubclientCode
            txtDescription.Text = SelectedTask.Description
        End If
    End Sub

    ''' <summary>
    ''' Turns the entry fields and their search buttons on or off together and greys the disabled
    ''' boxes. When enabling for a running task, client and item become read-only and their search
    ''' buttons are disabled, so a timed task cannot change client or item. Enabling does not clear
    ''' those read-only flags; btnNew_Click and UpdateDataGrid clear them themselves.
    ''' </summary>
    Private Sub EnableTaskRecordRow(ByVal Enabled As Boolean)
        txtClient.Enabled = Enabled
        txtItem.Enabled = Enabled
        txtSubClient.Enabled = Enabled
        btnSearchItem.Enabled = Enabled
        btnSearchClient.Enabled = Enabled
        btnSearchSub.Enabled = Enabled
        txtUnit.Enabled = Enabled
        txtTimeUnit.Enabled = Enabled
        txtBilling.Enabled = Enabled
        txtDescription.Enabled = Enabled
        txtCharge.Enabled = Enabled

        ' The unit box is also made read-only when disabled, unlike the other boxes, which are
        ' only disabled.
        txtUnit.ReadOnly = Not Enabled

        If Enabled Then

            txtClient.BackColor = Color.White()
            txtItem.BackColor = Color.White()
            txtSubClient.BackColor = Color.White()
            txtUnit.BackColor = Color.White()
            txtTimeUnit.BackColor = Color.White()
            txtBilling.BackColor = Color.White()
            txtDescription.BackColor = Color.White()
            txtCharge.BackColor = Color.White()

            If Not _CurrentTask Is Nothing Then

                If _CurrentTask.Running Then
                    txtClient.ReadOnly = True
                    btnSearchClient.Enabled = False

                    txtItem.ReadOnly = True
                    btnSearchItem.Enabled = False
                End If
            End If

        Else
            txtClient.BackColor = Color.LightGray()
            txtItem.BackColor = Color.LightGray()
            txtSubClient.BackColor = Color.LightGray()
            txtUnit.BackColor = Color.LightGray()
            txtTimeUnit.BackColor = Color.LightGray()
            txtBilling.BackColor = Color.LightGray()
            txtDescription.BackColor = Color.LightGray()
            txtCharge.BackColor = Color.LightGray()
        End If

    End Sub

    ''' <summary>
    ''' The order of these entries is tied to the index numbers used in
    ''' cboFilter_SelectedIndexChanged and UpdateDiplayTotal, so adding or reordering entries means
    ''' changing both Select Case blocks.
    ''' </summary>
    Private Sub LoadFilter()
        cboFilter.Items.Clear()

        cboFilter.Items.Add("-View Today Only -")
        cboFilter.Items.Add("-View Last 3 days-")
        cboFilter.Items.Add("-View Last 7 days-")
        cboFilter.Items.Add("-View All Tasks for Period-")
        cboFilter.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilds theView.RowFilter for the chosen range. The filter always keeps the current user's
    ''' rows for the current site or with no site. Date bounds come from Globals.ParseDate of the
    ''' server date, and the test is strictly greater than, so for "last 3 days" on day D a row
    ''' created exactly at midnight of D-3 is excluded.
    ''' </summary>
    Private Sub cboFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFilter.SelectedIndexChanged
        Dim intCurrentSorting As String

        intCurrentSorting = theView.Sort

        Select Case cboFilter.SelectedIndex
            Case 0  '- Today only -
                theView.RowFilter = "Username='" & Globals.CurrentUser.Username & "' AND DateCreated > " & _
                        Globals.ParseDate(Globals.OTIISServerTime.Date) & " AND (SiteID='" & Globals.CurrentSite.SiteID & "' Or SiteID Is NULL)"
            Case 1  '- Last 3 Days -
                theView.RowFilter = "Username='" & Globals.CurrentUser.Username & "' AND DateCreated > " & _
                        Globals.ParseDate(Globals.OTIISServerTime.Date.AddDays(-3)) & " AND (SiteID='" & Globals.CurrentSite.SiteID & "' Or SiteID Is NULL)"
            Case 2  '- Last 7 Days -
                theView.RowFilter = "Username='" & Globals.CurrentUser.Username & "' AND DateCreated > " & _
                        Globals.ParseDate(Globals.OTIISServerTime.Date.AddDays(-7)) & " AND (SiteID='" & Globals.CurrentSite.SiteID & "' Or SiteID Is NULL)"
            Case 3  '- All tasks -
                ' No date bound here, so every record of the user for this site that the view
                ' holds is shown.
                theView.RowFilter = "Username='" & Globals.CurrentUser.Username & "' AND (SiteID='" & Globals.CurrentSite.SiteID & "' Or SiteID Is NULL)"
        End Select

        ' After refiltering, the grid's current row may hold a different record, so _CurrentTask
        ' is rebuilt from it and its values are loaded into the entry row.
        If dgTaskRecord.CurrentRowIndex > -1 Then
            _CurrentTask = New OTIISSystemLib.Task(theView.Item(dgTaskRecord.CurrentRowIndex).Row)
            _CurrentTask.Selected = True
            SelectTaskRecordRow()
        End If

        UpdateDiplayTotal()
        StatusBarPanel1.Text = "No of Task Records: " & theView.Count

    End Sub

    ''' <summary>
    ''' Keeps the total box current when rows are added, changed or deleted in the view. Moves,
    ''' resets and other change types do nothing.
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As ComponentModel.ListChangedEventArgs)
        Select Case e.ListChangedType
            Case System.ComponentModel.ListChangedType.ItemAdded
                UpdateDiplayTotal()
            Case System.ComponentModel.ListChangedType.ItemChanged
                UpdateDiplayTotal()
            Case System.ComponentModel.ListChangedType.ItemDeleted
                UpdateDiplayTotal()
            Case System.ComponentModel.ListChangedType.ItemMoved

        End Select
    End Sub

    ''' <summary>
    ''' Calls the billing-total overload that matches the filter index, so the total covers the same
    ''' range as the grid: today only, three or seven days back up to today, or everything. An index
    ''' outside 0 to 3, such as -1 before LoadFilter has run, shows 0.
    ''' </summary>
    Private Sub UpdateDiplayTotal()
        Select Case cboFilter.SelectedIndex
            Case 0  '- Today only -
                txtTotalForDay.Text = Globals.CurrentUser.TaskBillingTotal(Globals.OTIISServerTime.Date)
            Case 1  'Last 3 days -
                txtTotalForDay.Text = Globals.CurrentUser.TaskBillingTotal(Globals.OTIISServerTime.Date.AddDays(-3), Globals.OTIISServerTime.Date)
            Case 2  '- Last 7 days -
                txtTotalForDay.Text = Globals.CurrentUser.TaskBillingTotal(Globals.OTIISServerTime.Date.AddDays(-7), Globals.OTIISServerTime.Date)
            Case 3  '- All tasks to date -
                txtTotalForDay.Text = Globals.CurrentUser.TaskBillingTotal()
            Case Else   '- Others -
                txtTotalForDay.Text = 0
        End Select
    End Sub

    ''' <summary>
    ''' Giving the unit box an empty context menu replaces its default cut/copy/paste menu.
    ''' </summary>
    Private Sub SetLockTextBox()
        txtUnit.ContextMenu = New ContextMenu
    End Sub

    ''' <summary>
    ''' Cell-format callback for the ten text columns. It walks the view until it reaches e.Row,
    ''' colours the cell by that row's Status, and for the grid's current row overrides the colour
    ''' with the current-row brush. A Status outside Active, Paused and Finished leaves the brushes
    ''' the column supplied, and an e.Row beyond the view's count matches nothing and changes
    ''' nothing.
    ''' </summary>
    Private Sub FormatGridCells(ByVal sender As Object, ByVal e As ValbeRel.CustomControl.DataGridFormat.DataGridFormatCellEventArgs)
        For i As Integer = 0 To theView.Count - 1
            If i = e.Row Then
                ' Status is converted to the enum with CType, so a DBNull status throws here.
                Select Case CType(theView.Item(i).Row("Status"), OTIISSystemLib.TaskTimerStatus)
                    Case OTIISSystemLib.TaskTimerStatus.Active
                        e.BackBrush = _ActiveBrush
                        e.ForeBrush = Brushes.Black
                    Case OTIISSystemLib.TaskTimerStatus.Paused
                        e.BackBrush = _PausedBrush
                        e.ForeBrush = Brushes.Black
                    Case OTIISSystemLib.TaskTimerStatus.Finished
                        e.BackBrush = Brushes.White
                        e.ForeBrush = Brushes.Black
                End Select

                If i = dgTaskRecord.CurrentRowIndex Then
                    e.BackBrush = _CurrentRowBrush
                    e.ForeBrush = Brushes.Black
                End If
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Does the same colouring for the icon column and also picks its image. ImageIndex 0, the
    ''' stopwatch, is used for an Active row; 1, the transparent image, for Paused or Finished.
    ''' These indexes follow the order in which AddGridColumnStyles adds the images.
    ''' </summary>
    Private Sub FormatGridImages(ByVal Sender As Object, ByVal e As ValbeRel.CustomControl.DataGridFormat.DataGridFormatImageCellEventArgs)
        For i As Integer = 0 To theView.Count - 1
            If i = e.Row Then
                Select Case CType(theView.Item(i).Row("Status"), OTIISSystemLib.TaskTimerStatus)
                    Case OTIISSystemLib.TaskTimerStatus.Active
                        e.BackBrush = _ActiveBrush
                        e.ForeBrush = Brushes.Black
                        e.ImageIndex = 0
                    Case OTIISSystemLib.TaskTimerStatus.Paused
                        e.BackBrush = _PausedBrush
                        e.ForeBrush = Brushes.Black
                        e.ImageIndex = 1
                    Case OTIISSystemLib.TaskTimerStatus.Finished
                        e.BackBrush = Brushes.White
                        e.ForeBrush = Brushes.Black
                        e.ImageIndex = 1
                End Select

                If i = dgTaskRecord.CurrentRowIndex Then
                    e.BackBrush = _CurrentRowBrush
                    e.ForeBrush = Brushes.Black
                End If
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hooked to CurrentCellChanged, so clicking any cell highlights its whole row. A
    ''' CurrentRowIndex of -1 means there is no current row, as with an empty view.
    ''' </summary>
    Private Sub SelectWholeRow(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If dgTaskRecord.CurrentRowIndex > -1 Then
            dgTaskRecord.Select(dgTaskRecord.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Clears existing table styles, builds fresh columns and hooks their formatting:
    ''' FormatGridImages for the image column, and the handler passed in for each text column. The
    ''' loop reads GridColumnStyles by position 1 to 10, which reaches all ten text columns whatever
    ''' their display order, because the image column sits at position 0.
    ''' </summary>
    Private Sub AddCellFormattingColumnStyles(ByVal DataGrid As System.Windows.Forms.DataGrid, ByVal handler As ValbeRel.CustomControl.DataGridFormat.FormatCellEventHandler)
        Dim i As Integer = 0
        DataGrid.TableStyles.Clear()

        AddGridColumnStyles()
        AddHandler DataGridFormattableImageColumn.SetCellImageFormat, AddressOf FormatGridImages
        For i = 1 To 10
            AddHandler CType(DataGridFormattableTableStyle1.GridColumnStyles(i), ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn).SetCellFormat, handler
        Next

        DataGrid.TableStyles.Add(DataGridFormattableTableStyle1)
        ' With this handler, a current-cell change both selects the whole row and, through the
        ' Handles-wired dgTaskRecord_CurrentCellChanged, reloads the task.
        AddHandler dgTaskRecord.CurrentCellChanged, AddressOf SelectWholeRow
    End Sub

    ''' <summary>
    ''' Creates the table style and its eleven columns. The on-screen order comes from the AddRange
    ''' list at the end, not from the field numbers: image, item code, client, sub client, unit,
    ''' unit charge, tax, billing, description, date created, status.
    ''' </summary>
    Private Sub AddGridColumnStyles()
        Me.DataGridFormattableTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridFormattableTableStyle1.MappingName = "tblTaskRecord"

        Me.DataGridFormattableImageColumn = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableImageColumn(0)
        Me.DataGridFormattableTextBoxColumn1 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(1)
        Me.DataGridFormattableTextBoxColumn2 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(2)
        Me.DataGridFormattableTextBoxColumn3 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(3)
        Me.DataGridFormattableTextBoxColumn4 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(4)
        Me.DataGridFormattableTextBoxColumn5 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(5)
        Me.DataGridFormattableTextBoxColumn6 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(6)
        Me.DataGridFormattableTextBoxColumn7 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(7)
        Me.DataGridFormattableTextBoxColumn8 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(8)
        Me.DataGridFormattableTextBoxColumn9 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(9)
        Me.DataGridFormattableTextBoxColumn10 = New ValbeRel.CustomControl.DataGridFormat.DataGridFormattableTextBoxColumn(10)

        Me.DataGridFormattableTextBoxColumn1.Format = ""
        Me.DataGridFormattableTextBoxColumn1.FormatInfo = Globals.CurrentSite.CultureInfo()
        Me.DataGridFormattableTextBoxColumn1.HeaderText = "Item Code"
        Me.DataGridFormattableTextBoxColumn1.MappingName = "ItemCode"
        Me.DataGridFormattableTextBoxColumn1.NullText = ""
        Me.DataGridFormattableTextBoxColumn1.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn1.Width = 75

        Me.DataGridFormattableTextBoxColumn2.Format = ""
        Me.DataGridFormattableTextBoxColumn2.HeaderText = "Date Created"
        Me.DataGridFormattableTextBoxColumn2.MappingName = "DateCreated"
        Me.DataGridFormattableTextBoxColumn2.NullText = ""
        Me.DataGridFormattableTextBoxColumn2.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn2.Width = 115

        Me.DataGridFormattableTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        ' "#0" shows whole numbers only, e.g. 2.6 displays as 3.
        Me.DataGridFormattableTextBoxColumn3.Format = "#0"
        Me.DataGridFormattableTextBoxColumn3.FormatInfo = Globals.CurrentSite.CultureInfo
        Me.DataGridFormattableTextBoxColumn3.HeaderText = "Unit"
        Me.DataGridFormattableTextBoxColumn3.MappingName = "Unit"
        Me.DataGridFormattableTextBoxColumn3.NullText = "0"
        Me.DataGridFormattableTextBoxColumn3.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn3.Width = 35

        Me.DataGridFormattableTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        ' The Char "N"c is converted to the string "N", the standard number format with group
        ' separators and the culture's number of decimals.
        Me.DataGridFormattableTextBoxColumn4.Format = "N"c
        Me.DataGridFormattableTextBoxColumn4.TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridFormattableTextBoxColumn4.FormatInfo = Globals.CurrentSite.CultureInfo
        Me.DataGridFormattableTextBoxColumn4.HeaderText = "UnitCharge"
        Me.DataGridFormattableTextBoxColumn4.MappingName = ""
        Me.DataGridFormattableTextBoxColumn4.NullText = "0"
        Me.DataGridFormattableTextBoxColumn4.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn4.Width = 60

        Me.DataGridFormattableTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridFormattableTextBoxColumn5.TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' "#0.##" shows up to two decimals and drops trailing zeros: 7.5 displays as 7.5 and 7 as
        ' 7.
        Me.DataGridFormattableTextBoxColumn5.Format = "#0.##"
        Me.DataGridFormattableTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridFormattableTextBoxColumn5.HeaderText = "Tax(%)"
        Me.DataGridFormattableTextBoxColumn5.MappingName = ""
        Me.DataGridFormattableTextBoxColumn5.NullText = "0"
        Me.DataGridFormattableTextBoxColumn5.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn5.Width = 50

        Me.DataGridFormattableTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridFormattableTextBoxColumn6.TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridFormattableTextBoxColumn6.Format = "N"c
        Me.DataGridFormattableTextBoxColumn6.FormatInfo = Globals.CurrentSite.CultureInfo
        Me.DataGridFormattableTextBoxColumn6.HeaderText = "Billing Amt"
        Me.DataGridFormattableTextBoxColumn6.MappingName = "BillingAmt"
        Me.DataGridFormattableTextBoxColumn6.NullText = "0"
        Me.DataGridFormattableTextBoxColumn6.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn6.Width = 75

        Me.DataGridFormattableTextBoxColumn7.Format = ""
        Me.DataGridFormattableTextBoxColumn7.FormatInfo = Globals.CurrentSite.CultureInfo
        Me.DataGridFormattableTextBoxColumn7.HeaderText = "Description"
        Me.DataGridFormattableTextBoxColumn7.MappingName = "Description"
        Me.DataGridFormattableTextBoxColumn7.NullText = ""
        Me.DataGridFormattableTextBoxColumn7.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn7.Width = 162

        Me.DataGridFormattableTextBoxColumn8.Format = ""
        Me.DataGridFormattableTextBoxColumn8.FormatInfo = Globals.CurrentSite.CultureInfo()
        Me.DataGridFormattableTextBoxColumn8.HeaderText = "Client Code"
        Me.DataGridFormattableTextBoxColumn8.MappingName = "ClientCode"
        Me.DataGridFormattableTextBoxColumn8.NullText = ""
        Me.DataGridFormattableTextBoxColumn8.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn8.Width = 75

        Me.DataGridFormattableTextBoxColumn9.Format = ""
        Me.DataGridFormattableTextBoxColumn9.FormatInfo = Globals.CurrentSite.CultureInfo()
        Me.DataGridFormattableTextBoxColumn9.HeaderText = "Sub Client"
        Me.DataGridFormattableTextBoxColumn9.MappingName = "SubClientCode"
        Me.DataGridFormattableTextBoxColumn9.NullText = ""
        Me.DataGridFormattableTextBoxColumn9.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn9.Width = 60

        Me.DataGridFormattableTextBoxColumn10.Format = ""
        Me.DataGridFormattableTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridFormattableTextBoxColumn10.HeaderText = "Status"
        ' This column maps to the "RowStatus" field, a different field from the "Status" that the
        ' formatting handlers read to pick colours.
        Me.DataGridFormattableTextBoxColumn10.MappingName = "RowStatus"
        Me.DataGridFormattableTextBoxColumn10.NullText = ""
        Me.DataGridFormattableTextBoxColumn10.ReadOnly = True
        Me.DataGridFormattableTextBoxColumn10.Width = 65

        Me.DataGridFormattableImageColumn.Format = ""
        Me.DataGridFormattableImageColumn.FormatInfo = Nothing
        Me.DataGridFormattableImageColumn.MappingName = "ICON"
        Me.DataGridFormattableImageColumn.NullText = ""
        Me.DataGridFormattableImageColumn.Width = 18

        ' The positions in this list are the ImageIndex values set in FormatGridImages. The
        ' bitmaps must already be loaded, which ShowTaskTimer does before building the columns.
        Me.DataGridFormattableImageColumn.ImageList.Add(Me._StopWatch_Icon_ForDataGrid)
        Me.DataGridFormattableImageColumn.ImageList.Add(Me._TransparentImage)

        Me.DataGridFormattableTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridFormattableImageColumn, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn1, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn8, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn9, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn3, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn4, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn5, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn6, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn7, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn2, _
                                                                                                                    Me.DataGridFormattableTextBoxColumn10})
    End Sub

#End Region

#Region " Interaction functionalities "

    ''' <summary>
    ''' Starts or resumes timing of _CurrentTask at the local clock's Now, not the server time used
    ''' for filtering. It needs _CurrentTask to be set.
    ''' </summary>
    Public Sub ReStart_Timer()
        _CurrentTask.Start(Now)
    End Sub

    ''' <summary>
    ''' Pauses the current task at local Now and copies its updated unit, original unit and billing
    ''' back into the boxes; with no current task it does nothing.
    ''' </summary>
    Public Sub Stop_Timer()
        If Not _CurrentTask Is Nothing Then

            '+++++++++++++++++++++++++++++++++++++++++++
            'Update Timer and Task Timer records
            '+++++++++++++++++++++++++++++++++++++++++++
            _CurrentTask.Pause(Now)

            'Set the Request Unit value
            txtUnit.Text = _CurrentTask.Unit
            ' Writing txtUnit just before has fired txtUnit_TextChanged, which recomputed billing
            ' from the charge. Billing is written again after it, so the box ends with the task's
            ' own amount.
            txtTimeUnit.Text = _CurrentTask.OriginalUnit()
            txtBilling.Text = _CurrentTask.BillingAmt
        End If
    End Sub


    ''' <summary>
    ''' Toggles the timer of the task in the grid's current row. It rebuilds _CurrentTask from that
    ''' row and refuses to start without a client code in both the box and the task. It then pauses
    ''' a running task or starts a stopped one, swaps the button image, and locks or unlocks client
    ''' and item editing to match. With no current row nothing happens.
    ''' </summary>
    Private Sub btnTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimer.Click
        'Lock down functionality to ensure the startup of the Timer
        If dgTaskRecord.CurrentRowIndex <> -1 Then
            _CurrentTask = New OTIISSystemLib.Task(theView.Item(dgTaskRecord.CurrentRowIndex).Row)

            If _CurrentTask Is Nothing Then Call SelectTaskRecordRow()

            ' Both client checks are needed: the box can hold text not yet validated into the
            ' task, and the task row can lack a client even when the box has one.
            If txtClient.Text.Trim.Length = 0 Then
                StatusBarPanel1.Text = "Client Code must be entered prior to start the task"
                txtClient.Focus()
                Exit Sub
            End If

            If _CurrentTask.ClientCode.Length = 0 Then
                StatusBarPanel1.Text = "Client Code must be entered prior to start the task"
                txtClient.SelectAll()
                txtClient.Focus()
                Exit Sub
            End If

            If _CurrentTask.Running Then
                Call Stop_Timer()
                btnTimer.Image = _StopWatch_Icon_Static
                StatusBarPanel1.Text = "Timer Status: Paused"
                ' Writing "" to the row's ICON field changes the bound row. The picture shown
                ' still comes from FormatGridImages, which reads Status, not this value.
                theView.Item(dgTaskRecord.CurrentRowIndex)("ICON") = ""
                txtClient.ReadOnly = False
                btnSearchClient.Enabled = True

                txtItem.ReadOnly = False
                btnSearchItem.Enabled = True
            Else
                Call ReStart_Timer()
                btnTimer.Image = _StopWatch_Icon_Animated
                StatusBarPanel1.Text = "Timer Status: Running"
                theView.Item(dgTaskRecord.CurrentRowIndex)("ICON") = ""
                txtClient.ReadOnly = True
                btnSearchClient.Enabled = False

                txtItem.ReadOnly = True
                btnSearchItem.Enabled = False
            End If

            ' Repaints the grid so the formatting callbacks recolour the rows and redraw the icons
            ' for the new state.
            dgTaskRecord.Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Disables navigation, delete, close and the grid while the current task runs. It reads
    ''' _CurrentTask.Running, so it needs a current task.
    ''' </summary>
    Private Sub UpdateButtonStatus()
        btnNew.Enabled = Not _CurrentTask.Running
        btnDelete.Enabled = Not _CurrentTask.Running
        btnCloseTask.Enabled = Not _CurrentTask.Running
        btnClose.Enabled = Not _CurrentTask.Running
        dgTaskRecord.Enabled = Not _CurrentTask.Running
    End Sub

    ''' <summary>
    ''' Opens the client picker seeded with the box's text. On OK it writes the chosen code; when
    ''' there is a current task it also sets the task's client and shows the client's default
    ''' language in the Description label. The picker is disposed afterwards, and focus returns to
    ''' the client box so its Validating runs when the user leaves it.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmSearch As New frmSelectClient()
        Call frmSearch.ShowAllClientsDialog(txtClient.Text())
        If frmSearch.DialogResult = Windows.Forms.DialogResult.OK Then
            txtClient.Text = frmSearch.Client.ClientCode
            If Not _CurrentTask Is Nothing Then
                _CurrentTask.Client = frmSearch.Client
                lblDesc.Text = "Description (" & frmSearch.Client.DefaultLanguage.LanguageName & ")"
            End If
        End If
        frmSearch.Dispose()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 in the client box opens the client picker.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Seeds the picker with the typed text only when that text is not already a valid item code.
    ''' So "ABC" matching no item opens the picker with "ABC", while an existing code opens it with
    ''' an empty string. The chosen code is only written to the box; txtItem_Validating checks it
    ''' when focus leaves.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim ItemSearching As New frmSearchItem()
        Dim CheckItemCode As String = ""

        Dim CheckItem As OTIISSystemLib.AvailableItem = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim())
        If CheckItem Is Nothing Then CheckItemCode = txtItem.Text.Trim()

        ItemSearching.ShowAllTaskTimerItems(CheckItemCode)
        If ItemSearching.DialogResult = System.Windows.Forms.DialogResult.OK Then
            txtItem.Text = ItemSearching.SelectedItem.ItemCode
            txtItem.SelectAll()
        End If
        ItemSearching.Dispose()
        txtItem.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 in the item box opens the item picker.
    ''' </summary>
    Private Sub txtItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItem.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchItem_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchItem_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Picks a standard description in the task's preferred language, falling back to the user's
    ''' default language; _CurrentTask is read first, so it must be set. On OK it fills the
    ''' description (only if that box is enabled), recommended unit, unit, standard description and
    ''' code, and sets the task's description. Writing txtUnit fires its TextChanged, which
    ''' recomputes billing and stores the unit in the task. Writing txtStandardDescription fires its
    ''' TextChanged, which copies into txtDescription even when that box is disabled.
    ''' </summary>
    Private Sub btnStandardDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStandardDescription.Click
        Dim Search_StandardDesc_Dialog As New frmSearchStandardDescription()
        If _CurrentTask.PreferedLanguage Is Nothing Then
            Search_StandardDesc_Dialog.ShowStandardDescription(Globals.CurrentUser.DefaultLanguage())
        Else
            Search_StandardDesc_Dialog.ShowStandardDescription(_CurrentTask.PreferedLanguage)
        End If
        If Search_StandardDesc_Dialog.DialogResult = Windows.Forms.DialogResult.OK Then
            If txtDescription.Enabled Then
                txtDescription.Text = Search_StandardDesc_Dialog.StandardDescription.Description
                txtDescription.SelectAll()
            End If
            txtRecUnit.Text = Search_StandardDesc_Dialog.StandardDescription.RecommendedUnits
            txtUnit.Text = Search_StandardDesc_Dialog.StandardDescription.RecommendedUnits
            txtStandardDescription.Text = Search_StandardDesc_Dialog.StandardDescription.Description
            txtStandardCode.Text = Search_StandardDesc_Dialog.StandardDescription.StandardCode
            If Not _CurrentTask Is Nothing Then
                _CurrentTask.Description = Search_StandardDesc_Dialog.StandardDescription.Description
            End If
            txtStandardDescription.Focus()
        End If
        Search_StandardDesc_Dialog.Dispose()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 on the standard-description button opens the same dialog as clicking it.
    ''' </summary>
    Private Sub btnStandardDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnStandardDescription.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnStandardDescription_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnStandardDescription_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Needs a client code that resolves to a client; otherwise it reports the problem, beeps and
    ''' sends focus back to the client box without opening the picker. Any sub-client text is passed
    ''' to the picker as a second argument. On OK only the box is written; txtSubClient_Validating
    ''' later moves the value into the task.
    ''' </summary>
    Private Sub btnSearchSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchSub.Click
        Dim SearchingForm As New frmSearch
        Dim TmpClient As OTIISSystemLib.Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If Not TmpClient Is Nothing Then
            If txtSubClient.Text.Trim.Length > 0 Then
                SearchingForm.ShowAllSubClient(TmpClient, txtSubClient.Text.Trim)
            Else
                SearchingForm.ShowAllSubClient(TmpClient)
            End If
        Else
            StatusBarPanel1.Text = "Please select a client before searching sub client"
            Beep()
            txtClient.SelectAll()
            txtClient.Focus()
            Exit Sub
        End If

        If SearchingForm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            txtSubClient.Text = SearchingForm.SubClient.SubClientCode
        End If
        SearchingForm.Dispose()
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 in the sub-client box opens the sub-client picker.
    ''' </summary>
    Private Sub txtSubClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSubClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchSub_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchSub_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Alt+Z or F5 opens a description editor seeded with the current text and copies the result
    ''' back on OK. The task's description is updated later, when txtDescription_Validated runs.
    ''' </summary>
    Private Sub txtDescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyDown
        If (e.Alt And e.KeyCode = Keys.Z) Or e.KeyCode = Keys.F5 Then
            Dim DescriptionDialog As New frmDescription()
            Call DescriptionDialog.ShowDescription(txtDescription.Text)
            If DescriptionDialog.DialogResult = Windows.Forms.DialogResult.OK Then
                txtDescription.Text = DescriptionDialog.Desc
                txtDescription.SelectAll()
            End If
            DescriptionDialog.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Removes the language suffix from the label once the client box is emptied. A non-empty code
    ''' leaves the label alone until a client is picked or validated.
    ''' </summary>
    Private Sub txtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        If txtClient.Text.Trim.Length = 0 Then
            lblDesc.Text = "Description"
        End If
    End Sub


    ''' <summary>
    ''' Selecting the existing code on entry lets typing replace it in one go.
    ''' </summary>
    Private Sub txtClient_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.GotFocus
        If txtClient.Text.Trim.Length > 0 Then
            txtClient.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' An empty code passes. Otherwise the upper-cased code is looked up. An unknown client only
    ''' gets a status message and focus may still leave; a suspended client cancels validation so
    ''' focus stays. A valid client is stored in the task and decides whether the sub-client field
    ''' is usable: with sub clients focus moves there, without them the sub-client text is cleared
    ''' and focus jumps to the item box.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        If txtClient.Text.Trim.Length <= 0 Then
            e.Cancel = False
        Else
            Dim CheckClient As OTIISSystemLib.Client
            CheckClient = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim().ToUpper())

            If CheckClient Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
            Else
                If CheckClient.Suspend Then
                    txtClient.SelectAll()
                    StatusBarPanel1.Text = "This client is currently suspended and not allowed to enter transactions"
                    e.Cancel = True
                Else

                    'Set the first client into the Task Object
                    If Not _CurrentTask Is Nothing Then
                        _CurrentTask.Client = CheckClient
                        lblDesc.Text = "Description (" & CheckClient.DefaultLanguage.LanguageName & ")"
                    End If

                    dgTaskRecord.DataSource = theView

                    If CheckClient IsNot Nothing AndAlso CheckClient.SubClientCount > 0 Then
                        txtSubClient.Enabled = True
                        txtSubClient.BackColor = Color.White()
                        txtSubClient.TabStop = True
                        btnSearchSub.Enabled = True
                        txtSubClient.Focus()
                    Else
                        txtSubClient.Text = String.Empty
                        txtSubClient.Enabled = False
                        txtSubClient.BackColor = Color.LightGray()
                        txtSubClient.TabStop = False
                        btnSearchSub.Enabled = False
                        txtItem.Focus()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs only after Validating lets focus go. It upper-cases the box ("abc" becomes "ABC") and
    ''' sets the task's client to the client found, or to Nothing, so an unknown code that
    ''' Validating let through clears the client stored on the task.
    ''' </summary>
    Private Sub txtClient_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.Validated
        txtClient.Text = txtClient.Text.ToUpper()
        If Not Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim().ToUpper) Is Nothing Then
            If Not _CurrentTask Is Nothing Then
                _CurrentTask.Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim().ToUpper)
            End If
        Else
            If Not _CurrentTask Is Nothing Then
                _CurrentTask.Client = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty sub-client box passes and leaves the task's sub client untouched. With text, the
    ''' client must resolve first, or focus goes back to the client box. An unknown sub client
    ''' cancels validation and keeps focus. A found sub client replaces the typed text with its
    ''' stored code and is set on the task. Focus moves to the item box only on paths that reach the
    ''' end of the method.
    ''' </summary>
    Private Sub txtSubClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSubClient.Validating
        Dim CheckSub As OTIISSystemLib.SubClient
        If txtSubClient.Text.Trim.Length = 0 Then
            CheckSub = Nothing
            Exit Sub
        Else
            Dim CheckClient As OTIISSystemLib.Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim().ToUpper())
            If CheckClient Is Nothing Then
                StatusBarPanel1.Text = "Client not found in the System"
                CheckSub = Nothing
                txtClient.SelectAll()
                txtClient.Focus()
                Exit Sub
            Else
                CheckSub = CheckClient.GetSubClient(txtSubClient.Text())
                If CheckSub Is Nothing Then
                    StatusBarPanel1.Text = "Sub Client not found in the System"
                    txtSubClient.SelectAll()
                    txtSubClient.Focus()
                    e.Cancel = True
                Else
                    txtSubClient.Text = CheckSub.SubClientCode
                    If Not _CurrentTask Is Nothing Then
                        _CurrentTask.SubClient = CheckSub
                    End If
                End If
            End If
        End If
        txtItem.Focus()
    End Sub

    ''' <summary>
    ''' Uses the same enabling rule as txtClient_Validating, but moves no focus and keeps the text.
    ''' A Nothing client disables the field.
    ''' </summary>
    Private Sub SetUpSubClientField(ByVal aClient As OTIISSystemLib.Client)
        'Set up Subclient, if sub-client exists
        If Not aClient Is Nothing AndAlso aClient.SubClientCount > 0 Then
            txtSubClient.Enabled = True
            txtSubClient.BackColor = Color.White()
            txtSubClient.TabStop = True
            btnSearchSub.Enabled = True
        Else
            txtSubClient.Enabled = False
            txtSubClient.BackColor = Color.LightGray()
            txtSubClient.TabStop = False
            btnSearchSub.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Selecting the existing code on entry lets typing replace it in one go.
    ''' </summary>
    Private Sub txtItem_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.GotFocus
        If txtItem.Text.Trim.Length > 0 Then
            txtItem.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' An empty box clears both _Item and the task's item. A code is looked up upper-cased; unknown
    ''' codes, and items that are not task-timer items, cancel validation, keep focus and leave
    ''' _Item as Nothing. An accepted item is stored on the task, its task-timer price goes into the
    ''' charge box and the box shows the stored item code.
    ''' </summary>
    Private Sub txtItem_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtItem.Validating
        If txtItem.Text.Trim.Length = 0 Then
            _Item = Nothing
            If Not _CurrentTask Is Nothing Then _CurrentTask.Item = Nothing
            e.Cancel = False
        Else
            _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper())

            If _Item Is Nothing Then
                StatusBarPanel1.Text = "Item not available or not registered in the System"
                txtItem.SelectAll()
                e.Cancel = True
            Else

                'Set the first item into the Task Object
                If _Item.IsTaskTimerItem Then

                    If Not _CurrentTask Is Nothing Then
                        _CurrentTask.Item = _Item
                    End If


                    txtCharge.Text = _Item.TaskTimerPrice
                    txtItem.Text = _Item.ItemCode

                    ' Billing here is the price times Val of the raw unit text, rounded to two
                    ' decimals, and does not go through Unit. So price 12.5 with unit "3" gives
                    ' 37.5, but unit "2.5" gives 31.25, whereas Unit would have rounded 2.5 to 2.
                    txtBilling.Text = Math.Round(CDec(CType(_Item.TaskTimerPrice, Decimal) * Val(CStr(txtUnit.Text().Trim()))), 2)


                    e.Cancel = False
                Else
                    StatusBarPanel1.Text = _Item.ItemName + " is not a Task Timer Item"
                    txtItem.SelectAll()
                    _Item = Nothing
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validated runs only when Validating was not cancelled, so _Item is Nothing here only for an
    ''' emptied box. In that case the task's item is cleared and charge and billing go back to 0.
    ''' </summary>
    Private Sub txtItem_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.Validated
        If _Item Is Nothing Then
            If Not _CurrentTask Is Nothing Then
                _CurrentTask.Item = Nothing
            End If
            txtCharge.Text = 0
            txtBilling.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Recomputes billing when focus leaves the unit box with a positive unit.
    ''' </summary>
    Private Sub txtUnit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnit.Leave
        If Unit() > 0 Then
            Call UpdateBillingAmt()
        End If
    End Sub

    ''' <summary>
    ''' Fires on every keystroke and on each write from code. For numeric text it either reports a
    ''' non-positive unit and keeps focus in the box, or recomputes billing and stores the unit on
    ''' the task. "0" and "0.4" both give the error, because Unit rounds 0.4 to 0. Non-numeric text
    ''' such as "" does nothing here.
    ''' </summary>
    Private Sub txtUnit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUnit.TextChanged
        If IsNumeric(txtUnit.Text.Trim) Then
            If Unit() <= 0 Then
                StatusBarPanel1.Text = "Unit must be greater than 0"
                txtUnit.SelectAll()
                txtUnit.Focus()
            Else
                Call UpdateBillingAmt()
                If Not _CurrentTask Is Nothing Then
                    _CurrentTask.Unit = Unit()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty text passes without touching the task. Non-numeric or negative text cancels
    ''' validation, but the unit is still written to the task afterwards, so text that Unit reads as
    ''' 0 stores 0. Zero itself is not rejected here; ValidateEntry catches it when the task is
    ''' closed.
    ''' </summary>
    Private Sub txtUnit_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtUnit.Validating
        If txtUnit.Text.Trim.Length = 0 Then Exit Sub
        If Not IsNumeric(txtUnit.Text.Trim) Then
            StatusBarPanel1.Text = "Please enter the positive integer value"
            e.Cancel = True
        End If
        If Unit() < 0 Then
            StatusBarPanel1.Text = "Please enter the positive integer value"
            e.Cancel = True
        End If
        If Not _CurrentTask Is Nothing Then
            _CurrentTask.Unit = Unit()
        End If
    End Sub

    ''' <summary>
    ''' Copies the finished description into the task once the box has been left.
    ''' </summary>
    Private Sub txtDescription_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.Validated
        If Not _CurrentTask Is Nothing Then
            _CurrentTask.Description = txtDescription.Text
        End If
    End Sub

    ''' <summary>
    ''' The Integer Length is used as the If condition, so any non-blank text counts as True. The
    ''' description box gets the standard text even when there is no current task.
    ''' </summary>
    Private Sub txtStandardDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStandardDescription.TextChanged
        If txtStandardDescription.Text.Trim.Length Then
            txtDescription.Text = txtStandardDescription.Text
            If Not _CurrentTask Is Nothing Then
                _CurrentTask.Description = txtStandardDescription.Text
                txtDescription.Text = txtStandardDescription.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Raised by the task when its unit or billing changes. The total is requested for the full
    ''' server time rather than for the range chosen in the filter combo.
    ''' </summary>
    Private Sub CurrentTask_UnitAdded() Handles _CurrentTask.UnitOrBillingAmt_Changed
        txtTotalForDay.Text = Globals.CurrentUser.TaskBillingTotal(Globals.OTIISServerTime)
    End Sub

    ''' <summary>
    ''' Selecting all text on click or focus lets a typed digit replace the whole unit.
    ''' </summary>
    Private Sub txtTextField_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnit.Click, _
                                                                                               txtUnit.GotFocus
        If TypeOf sender Is System.Windows.Forms.TextBox Then
            CType(sender, System.Windows.Forms.TextBox).SelectAll()
        End If
    End Sub
#End Region

#Region " Button Functionalies "
    ''' <summary>
    ''' Creates a new task for the current site and makes it current. Depending on the check boxes
    ''' it carries over the client, and the item together with its description, from the boxes as
    ''' they were before being reloaded. The previous task is kept only so its Selected flag can be
    ''' cleared after the new one is selected. The new task is then shown in the boxes, the row is
    ''' enabled and client editing is unlocked.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim PreviousTask As OTIISSystemLib.Task = _CurrentTask

        _CurrentTask = Globals.CurrentUser.GetNewTaskObject(Globals.CurrentSite())

        ' With exactly one open record the new task is marked Selected early; it is marked again
        ' unconditionally below.
        If Globals.CurrentUser.OpenTaskRecordCount(Globals.OTIISServerTime()) = 1 Then _CurrentTask.Selected = True

        'New object with remembered Client code or Task/Description
        If chkCopyClient.Checked Then
            ' The boxes still hold the previous entry at this point, because LoadTaskRecordInfo
            ' only overwrites them further down.
            Dim CheckClient As OTIISSystemLib.Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim())
            If Not CheckClient Is Nothing Then
                _CurrentTask.Client = CheckClient
            End If
        End If

        If chkCopyItem.Checked Then
            Dim CheckItem As OTIISSystemLib.AvailableItem = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper())
            If Not CheckItem Is Nothing Then
                _CurrentTask.Item = CheckItem
                _CurrentTask.Description = txtDescription.Text
            End If
        End If

        _CurrentTask.Selected = True
        If Not PreviousTask Is Nothing Then PreviousTask.Selected = False

        LoadTaskRecordInfo(_CurrentTask)
        Call EnableTaskRecordRow(True)

        If theView.Count > 0 Then
            ' When this changes the row, CurrentCellChanged fires and UpdateDataGrid runs. That
            ' pushes the boxes into the new task and then replaces _CurrentTask with the task in
            ' the view's last row. If the grid is already on the last row, no event fires.
            dgTaskRecord.CurrentRowIndex = theView.Count - 1
        End If

        txtClient.ReadOnly = False
        btnSearchClient.Enabled() = True

        ResetStandardCodeRow()
        txtClient.Focus()
    End Sub

    ''' <summary>
    ''' Saves the outgoing task and loads the newly selected one through UpdateDataGrid, then clears
    ''' the standard-code boxes, which belong to a single entry.
    ''' </summary>
    Private Sub dgTaskRecord_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgTaskRecord.CurrentCellChanged
        UpdateDataGrid()

        ResetStandardCodeRow()
    End Sub

    ''' <summary>
    ''' Works in two halves. First the outgoing _CurrentTask, if it is not closed, receives item,
    ''' client, sub client and description from the boxes (each code only when it resolves) and is
    ''' deselected. Then a new Task is built over the grid's current row, loaded into the boxes, and
    ''' the timer button and the client/item locks are set from whether it is running. It needs a
    ''' valid current row index.
    ''' </summary>
    Private Sub UpdateDataGrid()
        If Not _CurrentTask Is Nothing Then
            If Not _CurrentTask.Closed Then
                If Not Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim()) Is Nothing Then
                    _CurrentTask.Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim())
                End If

                If Not Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
                    _CurrentTask.Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
                    ' The sub client is looked up under the client, so an empty or unknown
                    ' sub-client code leaves the task's sub client unchanged.
                    If Not Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim()).GetSubClient(txtSubClient.Text.Trim) Is Nothing Then
                        _CurrentTask.SubClient = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim()).GetSubClient(txtSubClient.Text.Trim)
                    End If
                End If
                _CurrentTask.Description = txtDescription.Text
            End If
            _CurrentTask.Selected = False
        End If

        _CurrentTask = New OTIISSystemLib.Task(theView.Item(dgTaskRecord.CurrentRowIndex).Row)
        _CurrentTask.Selected = True

        SelectTaskRecordRow()

        If _CurrentTask.Running Then
            btnTimer.Image = _StopWatch_Icon_Animated
            StatusBarPanel1.Text = "Timer Status: Running"
            txtClient.ReadOnly = True
            btnSearchClient.Enabled = False

            txtItem.ReadOnly = True
            btnSearchItem.Enabled = False
        Else
            btnTimer.Image = _StopWatch_Icon_Static
            StatusBarPanel1.Text = "Timer Status: Paused"
            txtClient.ReadOnly = False
            btnSearchClient.Enabled = True

            txtItem.ReadOnly = False
            btnSearchItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Allows deleting only an existing row that is neither closed nor running, and only after the
    ''' user confirms. The confirmation's default button is the second one, No.
    ''' </summary>
    Private Function CheckBeforeDelete() As Boolean
        If dgTaskRecord.CurrentRowIndex <= -1 Then Return False
        Dim ViewingTask As New OTIISSystemLib.Task(theView.Item(dgTaskRecord.CurrentRowIndex).Row)
        If ViewingTask.Closed Then
            StatusBarPanel1.Text = "This task has already been closed and cannot be deleted"
            Beep()
            Return False
        ElseIf ViewingTask.Running Then
            StatusBarPanel1.Text = "This task is currently running and cannot be deleted"
            btnTimer.Focus()
            Beep()
            Return False
        ElseIf OTIISMessageBox.Show("Are you sure to delete this Task?", "Delete Task", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Deletes the row through the view. If the grid still has a current row, that row's task
    ''' becomes current and is reloaded; otherwise the entry boxes are reset. Afterwards the total
    ''' and the enabled state are refreshed; this total uses the overload with no range, whatever
    ''' the filter.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If CheckBeforeDelete() Then
            ' Removing the row raises the view's ListChanged with ItemDeleted, which recomputes
            ' the filter-based total before the overload below overwrites it.
            theView.Item(dgTaskRecord.CurrentRowIndex).Row.Delete()

            If dgTaskRecord.CurrentRowIndex >= 0 Then
                _CurrentTask = New OTIISSystemLib.Task(theView.Item(dgTaskRecord.CurrentRowIndex).Row)
                Call LoadTaskRecordInfo(_CurrentTask)
                _CurrentTask.Selected = True
                ' UpdateDataGrid writes the just-loaded boxes into this task and then rebuilds
                ' _CurrentTask once more from the current row.
                UpdateDataGrid()
            Else
                _CurrentTask = Nothing
                Call ResetRow()
            End If
            txtTotalForDay.Text = Globals.CurrentUser.TaskBillingTotal
            Call EnableTaskRecordRow(Globals.CurrentUser.OpenTaskRecordCount(Globals.OTIISServerTime()) > 0)
        End If
    End Sub

    ''' <summary>
    ''' Closes the task in the current row. It refuses while the task's status is Active, then runs
    ''' ValidateEntry, which also writes client, sub client and item into the task. An empty
    ''' description prompts Yes/No/Cancel: Cancel aborts, Yes searches for a standard description,
    ''' and No keeps the empty text. CompleteTask is stamped with local Now, and any exception it
    ''' throws is shown in a message box.
    ''' </summary>
    Private Sub btnCloseTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseTask.Click
        If dgTaskRecord.CurrentRowIndex <= -1 Then Return

        _CurrentTask = New OTIISSystemLib.Task(theView.Item(dgTaskRecord.CurrentRowIndex).Row)
        If _CurrentTask.Status = OTIISSystemLib.TaskTimerStatus.Active Then
            OTIISMessageBox.Show("Please stop the timer prior to close the task", "Timer Running", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            btnTimer.Focus()
        ElseIf ValidateEntry() Then
            If txtDescription.Text.Trim.Length = 0 Then
                Select Case OTIISMessageBox.Show("Description is empty. Do you want to use Standard Description for this Task record?", _
                            "Use Standard Description", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    Case Windows.Forms.DialogResult.Cancel
                        Exit Sub
                    Case Windows.Forms.DialogResult.Yes  '- Auto search Standard Description
                        Dim Search_StandardDesc_Dialog As New frmSearchStandardDescription()
                        If _CurrentTask.PreferedLanguage Is Nothing Then
                            Search_StandardDesc_Dialog.ShowStandardDescription(Globals.CurrentUser.DefaultLanguage())
                        Else
                            Search_StandardDesc_Dialog.ShowStandardDescription(_CurrentTask.PreferedLanguage)
                        End If
                        If Search_StandardDesc_Dialog.DialogResult = Windows.Forms.DialogResult.OK Then
                            _CurrentTask.Description = Search_StandardDesc_Dialog.StandardDescription.Description
                            ' The recommended units of the chosen description become the task's
                            ' unit.
                            _CurrentTask.Unit = Search_StandardDesc_Dialog.StandardDescription.RecommendedUnits
                            txtDescription.Text = Search_StandardDesc_Dialog.StandardDescription.Description
                            txtRecUnit.Text = Search_StandardDesc_Dialog.StandardDescription.RecommendedUnits
                            txtStandardDescription.Text = Search_StandardDesc_Dialog.StandardDescription.Description
                            txtStandardCode.Text = Search_StandardDesc_Dialog.StandardDescription.StandardCode
                        Else
                            ' When the standard-description dialog is not confirmed, the task's
                            ' description is set to a single space.
                            _CurrentTask.Description = " "
                        End If
                        Search_StandardDesc_Dialog.Dispose()
                    Case Windows.Forms.DialogResult.No  '- Blank description
                        _CurrentTask.Description = txtDescription.Text
                End Select
            Else
                _CurrentTask.Description = txtDescription.Text
            End If

            Try
                _CurrentTask.CompleteTask(Now)

                _CurrentTask.Selected = True
                ' Reloads the current row so the grid and the boxes reflect the completed task.
                UpdateDataGrid()
            Catch ex As Exception
                OTIISMessageBox.Show(ex.Message, "Error in Closing Task-", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Closes only when every open task can be finished. Close also raises Closing, which runs
    ''' CheckAllTaskStatus a second time.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If CheckAllTaskStatus() Then
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Checks, in order, that a task exists, is not Finished and has a positive unit, and that the
    ''' client and item boxes hold codes that resolve, with a client that is not suspended. The
    ''' first failure sets the status text, beeps, focuses the related control where there is one,
    ''' and returns False.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If _CurrentTask Is Nothing Then
            StatusBarPanel1.Text = "Please select Task Record to close"
            Beep()
            dgTaskRecord.Focus()
            Return False
        End If

        If _CurrentTask.Status = OTIISSystemLib.TaskTimerStatus.Finished Then
            StatusBarPanel1.Text = "This task has already been completed"
            Beep()
            Return False
        End If

        If _CurrentTask.Unit <= 0 Then
            StatusBarPanel1.Text = "The Unit must be greater than 0"
            Beep()
            Return False
        End If

        If txtClient.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Client field cannot be blank"
            Beep()
            txtClient.Focus()
            Return False
        End If

        If Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim) Is Nothing Then
            StatusBarPanel1.Text = "Client not found in the system, please contact to your local support team"
            Beep()
            txtClient.Focus()
            Return False
        End If
        If Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim).Suspend Then
            StatusBarPanel1.Text = "This client is currently suspended"
            Beep()
            txtClient.Focus()
            Return False
        End If
        'no subclient check
        _CurrentTask.Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
        ' Client and sub client are written before the item checks, so a failing item still leaves
        ' them updated. The sub client can be Nothing, since no sub-client check is made.
        _CurrentTask.SubClient = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim).GetSubClient(txtSubClient.Text.Trim)

        If txtItem.Text.Trim.Length = 0 Then
            StatusBarPanel1.Text = "Item field cannot be blank"
            Beep()
            txtItem.Focus()
            Return False
        End If

        If Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim) Is Nothing Then
            StatusBarPanel1.Text = "Item not found in the system, please contact to your local support team"
            Beep()
            txtItem.Focus()
            Return False
        End If

        _CurrentTask.Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)

        Return True
    End Function

    ''' <summary>
    ''' Scans every row of the view's underlying table for the current user. Table.Select ignores
    ''' the view's RowFilter, so tasks hidden by the date range or site condition are checked too.
    ''' Open tasks that are not yet Finished are marked Finished when CanClose allows it. The first
    ''' task that cannot close stops the scan with a message and False, and rows handled before it
    ''' stay marked Finished.
    ''' </summary>
    Private Function CheckAllTaskStatus() As Boolean
        Dim taskrow As DataRow
        Dim TmpTask As OTIISSystemLib.Task
        For Each taskrow In theView.Table.Select("Username='" & Globals.CurrentUser.Username & "'")
            TmpTask = New OTIISSystemLib.Task(taskrow)
            If Not TmpTask.Closed Then
                If TmpTask.Status <> OTIISSystemLib.TaskTimerStatus.Finished Then
                    If TmpTask.CanClose Then
                        TmpTask.Status = OTIISSystemLib.TaskTimerStatus.Finished
                    Else
                        StatusBarPanel1.Text = "All Task must be finalised or deleted before you finish using Task Timer"
                        Beep()
                        Return False
                    End If
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Cancels closing when any task cannot be finished. This covers the window's own close box as
    ''' well as btnClose.
    ''' </summary>
    Private Sub frmTaskTimer_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If CheckAllTaskStatus() Then Exit Sub
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Globals.ValidateIntegerKeyPress decides which keys are rejected by setting Handled; a
    ''' rejected key only adds the hint in the status bar.
    ''' </summary>
    Private Sub txtUnit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUnit.KeyPress
        Globals.ValidateIntegerKeyPress(sender, e)
        If e.Handled Then StatusBarPanel1.Text = "Please enter positive integer value"
    End Sub

#End Region


End Class
