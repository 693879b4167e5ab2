' Shows one site's bookings for a chosen date on a MindFusion resource timetable, with one visible
' column per resource, and routes clicks, drags, deletes and context-menu choices to booking
' dialogs or back-end calls. Resources are first filtered into ResourceList and drawn as columns.
' Bookings for the date are then fetched into BookingViewList, and only those whose resource is in
' ResourceList become appointments, so resources must be loaded before bookings. Each
' appointment's Tag holds the booking reference number, which GetBookingView uses to find the
' booking again from click, modify and delete events. Clicks store the chosen slot, resource or
' booking and a BookingType in fields that the context menu reads when it opens and when an item
' is picked.
Option Explicit On

Imports OTIISSystemLib
Imports MindFusion.Common
Imports MindFusion.Scheduling
Imports MindFusion.Scheduling.WinForms
Imports MindFusion.Drawing

''' <summary>
''' Form whose state is driven by calendar events: DateClick and ItemClick fill the selection
''' fields, and the context menu and dialogs read them afterwards.
''' </summary>
Public Class frmSelectOnlineBookingView
    ''' <summary>
    ''' Bookings for the date shown, as returned by the site; GetBookingView searches only this
    ''' list, so it must be refreshed whenever the date or site changes.
    ''' </summary>
    Private BookingViewList As ArrayList
    ''' <summary>
    ''' Site resources that passed the status, type and secretary filters, sorted; it decides both
    ''' the calendar columns and which bookings are drawn.
    ''' </summary>
    Private ResourceList As ArrayList
    Private _Site As OTIISSystemLib.Site
    Private _CalendarResource As MindFusion.Scheduling.Resource
    ''' <summary>
    ''' Start of the empty cell last clicked, set by DateClick and used as the start time for new
    ''' bookings and for the 30-minute after-hour test in the menu.
    ''' </summary>
    Private _SelectedTimeSlot As DateTime
    ''' <summary>
    ''' Booking last clicked on the calendar, set by ItemClick; the update and cancel menu actions
    ''' work on it.
    ''' </summary>
    Private _SelectedBooking As OTIISSystemLib.BookingView
    ''' <summary>
    ''' Kind of cell or appointment last clicked; cms_Opening builds its items from this value.
    ''' </summary>
    Private CurrentType As BookingType
    ''' <summary>
    ''' These strings are both the context-menu item texts and the Case labels in cms_ItemClicked,
    ''' so each must stay unique and a change to one changes both.
    ''' </summary>
    Private Const NewBooking As String = "New Booking"
    Private Const NewCasualBooking As String = "New Casual Booking"
    Private Const RepeatCasualBooking As String = "Repeat Casual Booking"
    Private Const Checkout As String = "Check Out"
    Private Const AddExtraCharge As String = "Add Extra Charge"
    Private Const UpdateCurrentBooking As String = "Update Booking"
    Private Const Print As String = "Print Receipt"
    Private Const CancelCasualBooking As String = "Cancel Casual Booking"
    Private Const CancelNormalBooking As String = "Cancel Booking"
    Private Const View As String = "View Checked Out Booking"
    ''' <summary>
    ''' Rebuilt on every right-click by CreateRightClickMenu and filled each time it opens.
    ''' </summary>
    Private BookingContextMenuStrip As Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' NewNormalBooking and NewCasualBooking come from empty cells, chosen by the resource's Tag;
    ''' the Update values come from existing appointments. CheckedOutBooking has its own menu items
    ''' but is never assigned in this form.
    ''' </summary>
    Private Enum BookingType
        NewNormalBooking
        NewCasualBooking
        UpdateNormalBooking
        UpdateCasualBooking
        CheckedOutBooking
    End Enum
    Private ReadOnly Property SelectedSite() As OTIISSystemLib.Site
        Get

            Return _Site


        End Get
    End Property
    Private ReadOnly Property SelectedCalendarResource() As MindFusion.Scheduling.Resource
        Get
            Return _CalendarResource
        End Get
    End Property
    Private ReadOnly Property IsNormalBookingOnly() As Boolean
        Get
            ' Reads the Tag written by AddResource; a resource set up for casual bookings carries
            ' "Casual" and answers False.
            Return SelectedCalendarResource.Tag = "NormalOnly"
        End Get
    End Property
    Private ReadOnly Property SelectedTimeSlot() As DateTime
        Get
            Return _SelectedTimeSlot
        End Get
    End Property
    Private ReadOnly Property SelectedBooking() As OTIISSystemLib.BookingView
        Get
            Return _SelectedBooking
        End Get
    End Property
    ''' <summary>
    ''' Entry point for the form. It refuses to open, closing and disposing itself, when the user
    ''' has no credential or primary site, then sets up the site, filters and calendar before
    ''' showing the form.
    ''' </summary>
    Friend Sub ShowBookingView()
        If CurrentUser.MyCredential Is Nothing Then
            OTIISMessageBox.Show("Please create your personal credential before accessing this service.", "Credential Not Found", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If
        If CurrentUser.PrimarySite Is Nothing Then
            OTIISMessageBox.Show("Please set your primary site before accessing this service.", "Primary Site Not Found", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If
        ' Working hours shown on the timetable come from the weekly rule for the picker's day;
        ' when no rule exists, the calendar keeps its current hours.
        Dim BkRule As BookingWeeklyRule = CurrentSite.GetBookingRule(dtpBookingDate.Value.DayOfWeek)
        If BkRule IsNot Nothing Then
            cdOnlineBookingView.TimetableSettings.WorkTimeStartHour = BkRule.OpenTime.Hour
            cdOnlineBookingView.TimetableSettings.WorkTimeEndHour = BkRule.AfterTime.Hour
        End If
        _Site = CurrentSite
        Try
            ' Sets the cursor on the MDI parent, so the form must already have MdiParent set when
            ' this is called.
            MdiParent.Cursor = Cursors.WaitCursor
            BookingViewList = New ArrayList
            ResourceList = New ArrayList
            txtSiteName.Text = SelectedSite.SiteName
            StatusBarPanel1.Text = String.Empty
            ' The resource-type combo box is still empty here, so this call passes its guard only
            ' if the box already holds a selection; the full load happens when LoadResourceType
            ' selects the first entry.
            LoadResourcesOnCalendar()
            dtpBookingDate.Value = DateAndTime.Today.Date
            cdOnlineBookingView.Date = dtpBookingDate.Value
            ' The handler is attached only after the date and calendar are set, so setting today's
            ' date does not trigger a booking reload before resources exist.
            AddHandler dtpBookingDate.ValueChanged, AddressOf dtpBookingDate_ValueChanged
            ' Setting SelectedIndex to 0 inside this call raises
            ' cboResourceType_SelectedIndexChanged, which loads the resource columns and then the
            ' bookings.
            LoadResourceType()
            ShowButtonTooltip()
        Finally
            MdiParent.Cursor = Cursors.Default
        End Try
        Me.Show()
    End Sub
    Private Sub ShowButtonTooltip()
        Dim UserButtonToolTip As ToolTip
        UserButtonToolTip = New ToolTip()
        UserButtonToolTip.ShowAlways = True
        UserButtonToolTip.SetToolTip(btnNewCasualUser, "Create New Casual User")
        UserButtonToolTip.SetToolTip(btnSearchCasualUser, "Search Existing Casual User")

    End Sub
    ''' <summary>
    ''' Entry 0 is "- View All -", so combo index i maps to resource type i - 1; LoadBaseResource
    ''' and LoadBookingView depend on this offset.
    ''' </summary>
    Private Sub LoadResourceType()
        cboResourceType.Items.Clear()
        cboResourceType.Items.Add("- View All -")
        Dim i As Integer
        Dim ResType As ResourceType
        For i = 0 To theSystem.ResourceTypeCount - 1
            ResType = theSystem.GetResourceType(i)
            cboResourceType.Items.Add(ResType.Description)
        Next
        ' Selecting index 0 fires SelectedIndexChanged, which loads resources and bookings for the
        ' current site.
        cboResourceType.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Clearing the items can raise this event with index -1; the guard skips loading in that case.
    ''' </summary>
    Private Sub cboResourceType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboResourceType.SelectedIndexChanged
        If cboResourceType.SelectedIndex > -1 Then
            LoadResourcesOnCalendar()
            LoadBookingView()
        End If
    End Sub
    ''' <summary>
    ''' Fills ResourceList from the selected site's resources. Available and Bookable resources are
    ''' always considered, and Offline ones only when Show Inactive is ticked.
    ''' </summary>
    Private Sub LoadBaseResource()
        ResourceList.Clear()
        For Each Res As OTIISSystemLib.Resource In SelectedSite.Resources
            If Res.Status = OTIISResourceStatus.Available Or Res.Status = OTIISResourceStatus.Bookable OrElse (Res.Status = OTIISResourceStatus.Offline And chkShowInactive.Checked = True) Then
                ' With "View All", every resource type is kept except SecretaryService, which is
                ' kept only when its check box is ticked. With a specific type, only resources of
                ' that type are kept and the secretary box has no effect.
                If cboResourceType.SelectedIndex = 0 Then
                    If Not (Res.ResourceType.ResourceTypeID = OTIISResourceType.SecretaryService And chkIncSecretary.Checked = False) Then
                        ResourceList.Add(Res)
                    End If
                ElseIf cboResourceType.SelectedIndex > 0 Then
                    Dim ResType As ResourceType = theSystem.GetResourceType(cboResourceType.SelectedIndex - 1)
                    If Res.ResourceType.ResourceTypeID = ResType.ResourceTypeID Then
                        ResourceList.Add(Res)
                    End If
                End If
            End If
        Next
        ' ArrayList.Sort uses the Resource type's own comparison, so column order follows that
        ' ordering rather than the site's list order.
        ResourceList.Sort()
    End Sub
    ''' <summary>
    ''' Rebuilds the calendar columns from scratch: it clears the calendar's resources, refilters
    ''' ResourceList and adds one column per entry in the same sorted order.
    ''' </summary>
    Private Sub LoadResourcesOnCalendar()
        If cboResourceType.SelectedIndex > -1 Then
            cdOnlineBookingView.Resources.Clear()
            LoadBaseResource()
            Dim Resource As OTIISSystemLib.Resource
            Dim i As Integer
            For i = 0 To ResourceList.Count - 1
                Resource = CType(ResourceList.Item(i), OTIISSystemLib.Resource)
                AddResource(Resource)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Maps a system resource to a calendar column. The Id is ResourceIDDesc, which must equal
    ''' BookingView.ResourceID for AddBookingView to place bookings in that column.
    ''' </summary>
    Private Sub AddResource(ByVal Res As OTIISSystemLib.Resource)
        Dim CalResource As New MindFusion.Scheduling.Resource
        CalResource.Id = Res.ResourceIDDesc
        CalResource.Name = Res.Description
        ' The tag records whether the resource takes casual bookings; DateClick reads it through
        ' IsNormalBookingOnly to choose the menu type.
        CalResource.Tag = IIf(Res.IsResourceAvaibleforCasualBooking, "Casual", "NormalOnly")
        If Res.IsResourceAvaibleforCasualBooking Then
            CalResource.CustomBrushes.SecondaryBrush = New SolidBrush(Color.LightCyan)
        End If
        cdOnlineBookingView.Resources.Add(CalResource)
        ' Making every column visible keeps all resources on screen together; the count grows by
        ' one as each column is added.
        Me.cdOnlineBookingView.TimetableSettings.VisibleColumns = Me.cdOnlineBookingView.Resources.Count
    End Sub
    ''' <summary>
    ''' Plain column with no tag and no casual shading, built from an id and a name only.
    ''' </summary>
    Private Sub AddResource(ByVal resourceID As String, ByVal resourceName As String)
        Dim CalRes As New MindFusion.Scheduling.Resource()
        CalRes.Id = resourceID
        CalRes.Name = resourceName
        Me.cdOnlineBookingView.Resources.Add(CalRes)
        Me.cdOnlineBookingView.TimetableSettings.VisibleColumns = Me.cdOnlineBookingView.Resources.Count
    End Sub
    Private Sub chkIncSecretary_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIncSecretary.CheckedChanged
        LoadResourcesOnCalendar()
        LoadBookingView()
    End Sub
    Private Sub chkShowInactive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowInactive.CheckedChanged
        LoadResourcesOnCalendar()
        LoadBookingView()
    End Sub
    ''' <summary>
    ''' Lets the user pick another site. The selected site replaces the current one only when it
    ''' qualifies, and the calendar is then reloaded with that site's hours, resources and bookings.
    ''' </summary>
    Private Sub btnSearchSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchSite.Click
        Dim CurrentSiteForm As New frmCurrentSite
        CurrentSiteForm.ShowAllActiveSiteList(SelectedSite)
        If CurrentSiteForm.DialogResult = Windows.Forms.DialogResult.OK Then
            CurrentSiteForm.SelectedSite.LoadResource()
            ' The selected site's resources are loaded before this check. Only sites with
            ' UseRentanixV2 replace the current site; otherwise the view stays on the old site.
            If CurrentSiteForm.SelectedSite.UseRentanixV2 Then
                _Site = CurrentSiteForm.SelectedSite
                txtSiteName.Text = SelectedSite.SiteName
                ' Working hours are reapplied for the new site, because the weekly rules belong to
                ' the site.
                Dim BkRule As BookingWeeklyRule = SelectedSite.GetBookingRule(dtpBookingDate.Value.DayOfWeek)
                If BkRule IsNot Nothing Then
                    cdOnlineBookingView.TimetableSettings.WorkTimeStartHour = BkRule.OpenTime.Hour
                    cdOnlineBookingView.TimetableSettings.WorkTimeEndHour = BkRule.AfterTime.Hour
                End If
                LoadResourcesOnCalendar()
                LoadBookingView()
            Else
                OTIISMessageBox.Show("You requires Rentanix Ver 2.0 or higher to make booking", "Resource Not Found", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            End If
        End If
        ' The site dialog is disposed whatever the user chose.
        CurrentSiteForm.Dispose()
    End Sub
    ''' <summary>
    ''' Attached by ShowBookingView rather than through Handles. It updates the working hours for
    ''' the new weekday, reloads bookings for the picked date, then moves the calendar to that date.
    ''' </summary>
    Private Sub dtpBookingDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim BkRule As BookingWeeklyRule = SelectedSite.GetBookingRule(dtpBookingDate.Value.DayOfWeek)
        If BkRule IsNot Nothing Then
            cdOnlineBookingView.TimetableSettings.WorkTimeStartHour = BkRule.OpenTime.Hour
            cdOnlineBookingView.TimetableSettings.WorkTimeEndHour = BkRule.AfterTime.Hour
        End If
        LoadBookingView()
        cdOnlineBookingView.Date = dtpBookingDate.Value
    End Sub
    ''' <summary>
    ''' Turns one booking into a calendar appointment in its resource's column. The appointment
    ''' cannot be moved, and casual bookings get a green brush, their own icon and a lock.
    ''' </summary>
    Private Sub AddBookingView(ByVal BookingView As OTIISSystemLib.BookingView)
        Dim App As New Appointment
        App.AllDayEvent = False
        App.Subject = BookingView.CompanyName
        App.StartTime = BookingView.StartTime
        App.EndTime = BookingView.EndTime
        ' Header example: company "Acme", time text "9:00-10:00" and RefNo 1234 give "Acme
        ' 9:00-10:00 (RefNo:1234)".
        App.HeaderText = BookingView.CompanyName & " " & BookingView.BookingTimeDescription & " (" & "RefNo:" & BookingView.RefNo & ")"
        App.DescriptionText = BookingView.Comments
        ' The reference number in Tag is the only link from an appointment back to its
        ' BookingView; every click, modify and delete handler reads it.
        App.Tag = BookingView.RefNo
        ' Looks up the column by the booking's ResourceID, so the resource must already be on the
        ' calendar; LoadBookingView ensures this by filtering through IsResourceInList.
        App.Resources.Add(cdOnlineBookingView.Resources(BookingView.ResourceID))
        App.AllowMove = False
        App.Style.Image = My.Resources.OTIIS_Icon_New
        If BookingView.IsCasualBooking Then
            App.Style.Brush = New SolidBrush(Color.LightGreen)
            App.Style.Image = My.Resources.Casual
            App.Locked = True

        End If
        cdOnlineBookingView.Schedule.Items.Add(App)
    End Sub
    ''' <summary>
    ''' Replaces every appointment with the bookings for the picked date. It always refetches from
    ''' the site, so edits made elsewhere appear after a refresh.
    ''' </summary>
    Private Sub LoadBookingView()
        Try
            Cursor = Cursors.WaitCursor
            cdOnlineBookingView.Schedule.Items.Clear()
            ' BookingViewList is replaced here, so GetBookingView afterwards finds only bookings
            ' for this date.
            BookingViewList = SelectedSite.GetAllBookingView(dtpBookingDate.Value.Date)
            Dim rt As ResourceType
            If cboResourceType.SelectedIndex > 0 Then
                rt = theSystem.GetResourceType(cboResourceType.SelectedIndex - 1)
            End If
            Dim BookingView As OTIISSystemLib.BookingView
            For Each BookingView In BookingViewList
                ' Skips bookings whose resource is filtered out, since AddBookingView needs the
                ' resource's column to exist.
                If IsResourceInList(BookingView.ResourceID) Then
                    AddBookingView(BookingView)
                End If

            Next
            cdOnlineBookingView.Refresh()
            ' Shows the server time of the last fetch so the user can tell how old the display is.
            StatusBarPanel1.Text = "Last booking data check :" & OTIISServerTime.ToLongTimeString
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Linear search of ResourceList by ResourceIDDesc; it returns False when the list is empty.
    ''' </summary>
    Private Function IsResourceInList(ByVal ResourceID As String) As Boolean
        For Each ResourceIDDesc As OTIISSystemLib.Resource In ResourceList
            If ResourceIDDesc.ResourceIDDesc = ResourceID Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Finds a booking in BookingViewList by reference number. It converts the tag text with CDbl
    ''' before comparing and returns Nothing when no booking matches, for example after the list was
    ''' reloaded for another date.
    ''' </summary>
    Private Function GetBookingView(ByVal RefNo As String) As OTIISSystemLib.BookingView
        For Each BookingView As OTIISSystemLib.BookingView In BookingViewList
            If BookingView.RefNo = CDbl(RefNo) Then
                Return BookingView
            End If
        Next
        Return Nothing
    End Function
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadBookingView()
    End Sub
    ''' <summary>
    ''' Builds a new context menu on each right-click, disposing the previous one so only one strip
    ''' is alive. The menu is attached to the form, and its items are added when it opens.
    ''' </summary>
    Private Sub CreateRightClickMenu()
        If BookingContextMenuStrip IsNot Nothing Then BookingContextMenuStrip.Dispose()
        BookingContextMenuStrip = New ContextMenuStrip()
        BookingContextMenuStrip.LayoutStyle = ToolStripLayoutStyle.StackWithOverflow

        AddHandler BookingContextMenuStrip.Opening, AddressOf cms_Opening
        AddHandler BookingContextMenuStrip.ItemClicked, AddressOf cms_ItemClicked
        ContextMenuStrip = BookingContextMenuStrip
    End Sub
    ''' <summary>
    ''' Rebuilds the items every time the menu opens, according to CurrentType, so the menu always
    ''' matches the last clicked cell or appointment.
    ''' </summary>
    Private Sub cms_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        BookingContextMenuStrip.Items.Clear()
        Select Case CurrentType
            Case BookingType.NewCasualBooking
                BookingContextMenuStrip.Items.Add(NewBooking, My.Resources.OTIIS_Icon_New)
                BookingContextMenuStrip.Items.Add(NewCasualBooking)
                BookingContextMenuStrip.Items.Add(RepeatCasualBooking, My.Resources.Casual)
                BookingContextMenuStrip.Items.Add("-")
                BookingContextMenuStrip.Items.Add(Checkout, My.Resources.Log_Out_icon)
            Case BookingType.NewNormalBooking
                BookingContextMenuStrip.Items.Add(NewBooking, My.Resources.OTIIS_Icon_New)
                BookingContextMenuStrip.Items.Add(NewCasualBooking)
                BookingContextMenuStrip.Items.Add(RepeatCasualBooking, My.Resources.Casual)
                BookingContextMenuStrip.Items.Add("-")
                BookingContextMenuStrip.Items.Add(Checkout, My.Resources.Log_Out_icon)
            Case BookingType.UpdateCasualBooking
                BookingContextMenuStrip.Items.Add(AddExtraCharge)
                BookingContextMenuStrip.Items.Add(Checkout, My.Resources.Log_Out_icon)
                BookingContextMenuStrip.Items.Add(CancelCasualBooking, My.Resources.Cancel_icon)
            Case BookingType.UpdateNormalBooking
                BookingContextMenuStrip.Items.Add(UpdateCurrentBooking)
                BookingContextMenuStrip.Items.Add(CancelNormalBooking, My.Resources.Cancel_icon)
            Case BookingType.CheckedOutBooking
                BookingContextMenuStrip.Items.Add(View)
                BookingContextMenuStrip.Items.Add(Print)
        End Select
        ' Indexes 1, 2 and 4 exist only in the two New layouts, where 3 is the separator. For a
        ' normal-only resource they are always disabled. For a casual resource they are disabled
        ' when the next 30 minutes fall in after-hours time, a closed day or a holiday. For
        ' example, a slot at 18:00 that the weekly rule marks as after hours makes
        ' IsBookingAfterHour return False, so those items are greyed out.
        If CurrentType = BookingType.NewNormalBooking OrElse (CurrentType = BookingType.NewCasualBooking AndAlso Not IsBookingAfterHour(SelectedTimeSlot, SelectedTimeSlot.AddMinutes(30))) Then
            BookingContextMenuStrip.Items(1).Enabled = False
            BookingContextMenuStrip.Items(2).Enabled = False
            BookingContextMenuStrip.Items(4).Enabled = False
        End If
        ' Leaves the menu open even when it shows no items.
        e.Cancel = False
    End Sub
    ''' <summary>
    ''' Dispatches on the clicked item's text, matched against the same constants used to build the
    ''' menu.
    ''' </summary>
    Private Sub cms_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs)
        Select Case e.ClickedItem.Text
            Case NewBooking
                AddBooking(SelectedTimeSlot, SelectedCalendarResource.Id)
            Case NewCasualBooking
                BookingContextMenuStrip.Close()
                OTIISMessageBox.Show("This function will add new casual client and it is under construction at the moment, please try it later", "Add New Casual Client", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Case RepeatCasualBooking
                AddCasualBooking(SelectedTimeSlot, SelectedCalendarResource.Id)
            Case AddExtraCharge
                UpdateCasualBooking()
            Case Checkout
                BookingContextMenuStrip.Close()
                OTIISMessageBox.Show("This function will check out the casual client and issue receipt and it is under contruction at the moment, please try it later", "Check Out Casual Client", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Case View
                BookingContextMenuStrip.Close()
                OTIISMessageBox.Show("Function is under construction, please try it later", "Under Construction", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Case Print
                BookingContextMenuStrip.Close()
                OTIISMessageBox.Show("Function is under construction, please try it later", "Under Construction", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Case CancelNormalBooking
                DeleteBooking()
            Case CancelCasualBooking
                BookingContextMenuStrip.Close()
                OTIISMessageBox.Show("Function is under construction, please try it later", "Under Construction", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Select
    End Sub
    ''' <summary>
    ''' Acts on a left double-click or any right-click on an appointment. It selects the booking
    ''' from the tag, refuses bookings that are no longer current, sets CurrentType from the casual
    ''' flag, then opens the menu or an edit dialog.
    ''' </summary>
    Private Sub cdOnlineBookingView_ItemClick(ByVal sender As Object, ByVal e As ItemMouseEventArgs) Handles cdOnlineBookingView.ItemClick
        If (e.Clicks = 2 And e.Button = MouseButtons.Left) Or e.Button = MouseButtons.Right Then
            ' Cancels any drag the click began, so opening a dialog does not also start moving or
            ' resizing the appointment.
            cdOnlineBookingView.ResetDrag()
            _SelectedBooking = GetBookingView(CStr(e.Item.Tag))
            If Not SelectedBooking.IsCurrent Then
                OTIISMessageBox.Show("This booking has been processed as a transaction and cannot be modified", "Cannot Update Booking", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If SelectedBooking.IsCasualBooking Then
                CurrentType = BookingType.UpdateCasualBooking
            Else
                CurrentType = BookingType.UpdateNormalBooking
            End If
            If e.Button = MouseButtons.Right Then
                CreateRightClickMenu()
            End If
            ' A double-click opens the full booking dialog for normal bookings and the casual
            ' dialog for casual ones.
            If e.Clicks = 2 And e.Button = MouseButtons.Left Then
                If CurrentType = BookingType.UpdateNormalBooking Then
                    UpdateBooking(CType(e.Item, MindFusion.Scheduling.Appointment))
                Else
                    UpdateCasualBooking()
                End If
            End If


        End If
    End Sub
    ''' <summary>
    ''' Opens the casual booking dialog for SelectedBooking and reloads the day only when the dialog
    ''' ends with OK.
    ''' </summary>
    Private Sub UpdateCasualBooking()
        Dim CasualDialog As New frmCasualBookingView
        CasualDialog.ShowCasualBookingView(SelectedSite, SelectedBooking)
        If CasualDialog.DialogResult = Windows.Forms.DialogResult.OK Then
            LoadBookingView()
        End If
        CasualDialog.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the booking editor for the booking behind the appointment's tag; a result of OK
    ''' reloads the day so the calendar shows the saved values.
    ''' </summary>
    Private Sub UpdateBooking(ByVal App As MindFusion.Scheduling.Appointment)
        Dim BookDialog As New frmBookingView
        BookDialog.ShowEdit(SelectedSite, GetBookingView(CStr(App.Tag)))
        If BookDialog.DialogResult = Windows.Forms.DialogResult.OK Then
            LoadBookingView()
        End If
        BookDialog.Dispose()
    End Sub
    ''' <summary>
    ''' Writes a dragged or resized time to the system, keeping the booking's comment text and
    ''' complimentary flag. If the resource is taken by another booking, the appointment is put back
    ''' to its old times.
    ''' </summary>
    Private Sub UpdateBooking(ByVal e As ItemModifiedEventArgs)
        Dim BV As OTIISSystemLib.BookingView = GetBookingView(CStr(e.Item.Tag))
        Try
            theSystem.UpdateBooking(CInt(e.Item.Tag), e.Item.StartTime, e.Item.EndTime, e.Item.DescriptionText, BV.IsComplimentary, CurrentUser.MyCredential.username)
        Catch ex As ElmeZo.ResourceAlreadyBookedException
            OTIISMessageBox.Show("This resource has already been booked by other users. Please refresh your data and try differnt time.", "Resource Already Booked", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
        End Try

    End Sub
    ''' <summary>
    ''' Runs after a drag or resize. Each guard (unknown booking, booking no longer current,
    ''' read-only account, after-hours refusal, user says No) puts the appointment back to its old
    ''' start and end, so the calendar never shows a time that was not saved.
    ''' </summary>
    Private Sub cdOnlineBookingView_ItemModified(ByVal sender As Object, ByVal e As ItemModifiedEventArgs) Handles cdOnlineBookingView.ItemModified
        Dim BV As OTIISSystemLib.BookingView = GetBookingView(CStr(e.Item.Tag))
        If BV Is Nothing Then
            OTIISMessageBox.Show("The booking data was not found in the system. Please report this to O.T.I.I.S team", "Cannot Update Booking", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If
        If Not BV.IsCurrent Then
            OTIISMessageBox.Show("This booking has been processed as a transaction and cannot be modified", "Cannot Update Booking", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If
        If DataReadOnly Then
            OTIISMessageBox.Show("Your account does not have permission to update booking data", "Cannot Update Booking", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If
        ' CheckAfterHour asks the user to confirm after-hours, closed-day or holiday times and
        ' returns False on any No.
        If Not CheckAfterHour(e.Item.StartTime, e.Item.EndTime) Then
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If
        Dim DResult As DialogResult = OTIISMessageBox.Show("Are you sure you wish to update this booking time?", UpdateCurrentBooking, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If DResult = Windows.Forms.DialogResult.No Then
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If

        ' The day is reloaded after the write, so a time the server kept or reverted is shown as
        ' stored.
        UpdateBooking(e)
        LoadBookingView()
    End Sub
    Private Function CheckIfModifiable(ByVal StartTime As Date) As Boolean
        If StartTime < Now Then
            OTIISMessageBox.Show("This booking occured in the past and cannot be updated." & vbNewLine & "Please adjust any charge by updating booking transaction.", "Modify Past Booking", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Asks for confirmation once for each rule the new time touches: weekly after-hours, a weekly
    ''' closed day, then a holiday rule for the date. It returns True when no rule applies or the
    ''' user answers Yes to every prompt. For example, 17:30 to 18:30 passes hour 17, minute 30 and
    ''' a one-hour span to IsAfterHour.
    ''' </summary>
    Private Function CheckAfterHour(ByVal StartTime As DateTime, ByVal EndTime As DateTime) As Boolean
        Dim DResult As DialogResult
        Dim wr As BookingWeeklyRule = SelectedSite.GetBookingRule(StartTime.DayOfWeek)
        Dim hr As BookingHolidayRule = SelectedSite.GetBookingHolidayRule(StartTime)
        If Not wr Is Nothing Then
            If wr.IsAfterHour(StartTime.Hour, StartTime.Minute, EndTime.Subtract(StartTime)) Then
                DResult = OTIISMessageBox.Show("This booking includes the time marked as an after hour. " & vbNewLine & "Are you sure you wish to edit this booking?", "After Hour Booking", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If DResult = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If
            If wr.CloseAllDay Then
                DResult = OTIISMessageBox.Show("The booking date is marked as Weekend (closed day). " & vbNewLine & "Are you sure you wish to edit this booking?", "After Hour Booking", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If DResult = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If
        End If
        If Not hr Is Nothing Then
            DResult = OTIISMessageBox.Show("This booking date is marked as public holiday. " & vbNewLine & "Are you sure you wish to edit this booking?", "After Hour Booking", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If DResult = Windows.Forms.DialogResult.No Then
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Handles clicks on empty cells. It stores the resource and slot, chooses a New type from the
    ''' resource's tag, opens the add dialog on a left double-click, and builds the context menu on
    ''' a right-click.
    ''' </summary>
    Private Sub cdOnlineBookingView_DateClick(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.ResourceDateEventArgs) Handles cdOnlineBookingView.DateClick
        If Not e.Resource Is Nothing Then
            _CalendarResource = e.Resource
            _SelectedTimeSlot = e.Date
            If IsNormalBookingOnly Then
                CurrentType = BookingType.NewNormalBooking
            Else
                CurrentType = BookingType.NewCasualBooking
            End If
            If e.Clicks = 2 And e.Button = MouseButtons.Left Then
                cdOnlineBookingView.ResetDrag()
                AddBooking(SelectedTimeSlot, SelectedCalendarResource.Id)
            End If
            If e.Button = MouseButtons.Right Then
                CreateRightClickMenu()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Opens the normal booking dialog at the clicked slot and resource id; a result of OK reloads
    ''' the day.
    ''' </summary>
    Private Sub AddBooking(ByVal StartTime As DateTime, ByVal ResourceID As String)
        Dim BookDialog As New frmBookingView
        BookDialog.ShowAdd(SelectedSite, StartTime, ResourceID)
        If BookDialog.DialogResult = Windows.Forms.DialogResult.OK Then
            LoadBookingView()
        End If
        BookDialog.Dispose()
    End Sub
    ''' <summary>
    ''' Opens frmOnlineBookingView for a repeat casual booking at the clicked slot; a result of OK
    ''' reloads the day.
    ''' </summary>
    Private Sub AddCasualBooking(ByVal StartTime As DateTime, ByVal ResourceID As String)
        Dim CasualDialog As New frmOnlineBookingView
        CasualDialog.ShowAdd(SelectedSite, StartTime, ResourceID)
        If CasualDialog.DialogResult = Windows.Forms.DialogResult.OK Then
            LoadBookingView()
        End If
        CasualDialog.Dispose()
    End Sub
    ''' <summary>
    ''' Returns True only when the weekly rule finds no after-hours overlap, the day is not closed
    ''' all day, and no holiday rule exists for the date; without a weekly rule only the holiday
    ''' test applies. cms_Opening uses it to test a 30-minute slot.
    ''' </summary>
    Private Function IsBookingAfterHour(ByVal StartTime As Date, ByVal EndTime As Date) As Boolean
        Dim wr As BookingWeeklyRule = SelectedSite.GetBookingRule(StartTime.DayOfWeek)
        Dim hr As BookingHolidayRule = SelectedSite.GetBookingHolidayRule(StartTime)
        If Not wr Is Nothing Then
            If wr.IsAfterHour(StartTime.Hour, StartTime.Minute, EndTime.Subtract(StartTime)) Then Return False
            If wr.CloseAllDay Then Return False
        End If
        If Not hr Is Nothing Then Return False
        Return True
    End Function
    ''' <summary>
    ''' Handles deletion started in the calendar. Setting e.Confirm tells the calendar whether to
    ''' remove the appointment, so it is set False whenever the booking is not cancelled.
    ''' </summary>
    Private Sub cdOnlineBookingView_ItemDeleting(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.ItemConfirmEventArgs) Handles cdOnlineBookingView.ItemDeleting
        Dim BookingID As String = CStr(CType(e.Item, MindFusion.Scheduling.Appointment).Tag)
        Dim BV As OTIISSystemLib.BookingView = GetBookingView(BookingID)
        If Not BV.IsCurrent Then
            OTIISMessageBox.Show("This booking has been processed as a transaction and cannot be deleted.", "Cannot Update Booking", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            e.Confirm = False
            Exit Sub
        End If
        Dim DResult As DialogResult = OTIISMessageBox.Show("Are you sure you want to cancel this booking?", CancelNormalBooking, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If DResult = Windows.Forms.DialogResult.Yes Then
            ' The system delete runs before the appointment is removed, using server time and the
            ' current user's name.
            theSystem.DeleteBooking(CInt(BookingID), BV, OTIISServerTime, CurrentUser.MyCredential.username)
            e.Confirm = True
        Else
            e.Confirm = False
        End If
    End Sub
    ''' <summary>
    ''' Cancels SelectedBooking from the context menu. Unlike ItemDeleting, the calendar does not
    ''' remove anything here, so the day is reloaded after the delete.
    ''' </summary>
    Private Sub DeleteBooking()
        If Not SelectedBooking Is Nothing Then
            If Not SelectedBooking.IsCurrent Then
                OTIISMessageBox.Show("This booking has been processed as a transaction and cannot be deleted.", "Cannot Update Booking", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim DResult As DialogResult = OTIISMessageBox.Show("Are you sure you want to cancel this booking?", CancelNormalBooking, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If DResult = Windows.Forms.DialogResult.Yes Then
                theSystem.DeleteBooking(SelectedBooking.RefNo, SelectedBooking, OTIISServerTime, CurrentUser.MyCredential.username)
                LoadBookingView()
            End If
        End If
    End Sub
End Class
