' Shows one site's bookings for a single day in a calendar, one column per resource, and lets the
' user add, edit, drag to new times or cancel bookings. ShowBookingView checks the user, takes the
' current site and fills the resource type combo. Setting that combo's selection starts the first
' load. LoadResourcesOnCalendar builds ResourceList and the calendar columns, then LoadBookingView
' fetches BookingViewList and adds only bookings whose resource is in ResourceList. Each
' appointment's Tag holds the booking RefNo, which GetBookingView uses to map calendar events back
' to BookingView records.
Imports ElmeZo.ResourceAlreadyBookedException
Imports OTIISSystemLib

Public Class frmSelectBookingView
    ''' <summary>
    ''' Bookings of the selected site for the picked date, replaced on every LoadBookingView call;
    ''' GetBookingView searches it by RefNo.
    ''' </summary>
    Private BookingViewList As ArrayList
    ''' <summary>
    ''' Resources currently shown as calendar columns, rebuilt by LoadBaseResource; IsResourceInList
    ''' uses it to decide which bookings get drawn.
    ''' </summary>
    Private ResourceList As ArrayList
    ''' <summary>
    ''' Site being viewed; starts as CurrentSite and changes only when the site search picks a site
    ''' with UseHottdeskV2 set.
    ''' </summary>
    Private _Site As Site

    Private ReadOnly Property SelectedSite() As Site
        Get
            Return _Site
        End Get
    End Property

    ''' <summary>
    ''' Both guards close and dispose the form and return before the form is shown, so a user
    ''' without a credential or primary site never sees the calendar.
    ''' </summary>
    Friend Sub ShowBookingView()

        If CurrentUser.MyCredential Is Nothing = True Then
            'Please create nricpassno for your credential before you can submit login
            OTIISMessageBox.Show("Please create your personal credential before accessing this service.", _
                          "Credential Not Found", _
                          MessageBoxButtons.OK, _
                          MessageBoxIcon.Information, _
                          MessageBoxDefaultButton.Button1)

            Me.Close()
            Me.Dispose()

            Exit Sub
        End If

        If CurrentUser.PrimarySite Is Nothing = True Then
            OTIISMessageBox.Show("Please set your primary site before accessing this service.", _
                                 "Primary Site Not Found", _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Information, _
                                 MessageBoxDefaultButton.Button1)

            Me.Close()
            Me.Dispose()
            Exit Sub
        End If

        ' Work hours come from the weekly rule for the picker's weekday at this moment, before the
        ' picker is reset to today below; with no rule, the calendar keeps its current work hours.
        Dim ABookingWeeklyRule As BookingWeeklyRule = CurrentSite.GetBookingRule(dtpBookingDate.Value.DayOfWeek)
        If ABookingWeeklyRule Is Nothing = False Then
            cdBookingView.TimetableSettings.WorkTimeStartHour = ABookingWeeklyRule.OpenTime.Hour
            cdBookingView.TimetableSettings.WorkTimeEndHour = ABookingWeeklyRule.AfterTime.Hour
        End If
        _Site = CurrentSite
        ' The Finally restores the parent window's cursor even if loading throws.
        Try
            MdiParent.Cursor = Cursors.WaitCursor
            BookingViewList = New ArrayList
            ResourceList = New ArrayList
            txtSiteName.Text = SelectedSite.SiteName
            StatusBarPanel1.Text = String.Empty
            ' On the first call the combo has no selection yet, so this returns at its
            ' SelectedIndex guard; the real load happens when LoadResourceType sets the selection.
            LoadResourcesOnCalendar()

            dtpBookingDate.Value = Today.Date
            cdBookingView.Date = dtpBookingDate.Value
            ' The handler is attached only after the picker is set to today, so that assignment
            ' does not trigger a booking reload through dtpBookingDate_ValueChanged.
            AddHandler dtpBookingDate.ValueChanged, AddressOf dtpBookingDate_ValueChanged

            LoadResourceType()

        Finally
            MdiParent.Cursor = Cursors.Default
        End Try

        Me.Show()
    End Sub

    ''' <summary>
    ''' Items.Clear drops the selection to -1, which the change handler ignores; setting
    ''' SelectedIndex to 0 afterwards raises SelectedIndexChanged, which loads the columns and the
    ''' bookings.
    ''' </summary>
    Private Sub LoadResourceType()
        cboResourceType.Items.Clear()
        ' Combo index 0 is the view-all entry, so index n maps to theSystem.GetResourceType(n -
        ' 1); for example, index 3 is resource type 2.
        cboResourceType.Items.Add("- View All -")
        Dim i As Integer, AResourceType As ResourceType
        For i = 0 To theSystem.ResourceTypeCount - 1
            AResourceType = theSystem.GetResourceType(i)
            cboResourceType.Items.Add(AResourceType.Description)
        Next
        cboResourceType.SelectedIndex = 0
    End Sub

    Private Sub cboResourceType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboResourceType.SelectedIndexChanged
        If cboResourceType.SelectedIndex > -1 Then
            LoadResourcesOnCalendar()
            LoadBookingView()
        End If
    End Sub

    ''' <summary>
    ''' Fills ResourceList from the site's resources: NEW_ and READY resources always pass the
    ''' status test, and INACTIVE ones pass only when chkShowInactive is ticked.
    ''' </summary>
    Private Sub LoadBaseResource()
        ResourceList.Clear()
        Dim AResource As Resource
        For Each AResource In SelectedSite.Resources
            If AResource.Status = OTIISResourceStatus.NEW_ Or AResource.Status = OTIISResourceStatus.READY OrElse (AResource.Status = OTIISResourceStatus.INACTIVE And chkShowInactive.Checked) Then
                ' In view-all mode every resource type is kept except secretarial services, which
                ' need chkIncSecretary ticked.
                If cboResourceType.SelectedIndex = 0 Then

                    If AResource.ResourceType.ResourceTypeID = OTIISResourceType.SECRETARIALSERVICES And chkIncSecretary.Checked = False Then
                        'do nothing 
                    Else
                        ResourceList.Add(AResource)
                    End If

                ElseIf cboResourceType.SelectedIndex > 0 Then
                    Dim ASelectedResourceType As ResourceType = theSystem.GetResourceType(cboResourceType.SelectedIndex - 1)
                    If AResource.ResourceType.ResourceTypeID = ASelectedResourceType.ResourceTypeID Then
                        ResourceList.Add(AResource)
                    End If
                End If
            End If
        Next

        ' The sort uses the Resource objects' own comparison and sets the left-to-right column
        ' order.
        ResourceList.Sort()

        Return
    End Sub



    ''' <summary>
    ''' Clears the calendar columns and adds one for each resource in the rebuilt ResourceList.
    ''' Existing appointments are not touched here, so callers follow it with LoadBookingView.
    ''' </summary>
    Private Sub LoadResourcesOnCalendar()

        If cboResourceType.SelectedIndex <= -1 Then
            Exit Sub
        End If

        cdBookingView.Resources.Clear()

        LoadBaseResource()

        Dim AResource As Resource
        Dim i As Integer
        For i = 0 To ResourceList.Count - 1
            AResource = CType(ResourceList.Item(i), Resource)
            ' The column Id is ResourceIDDesc, the same key IsResourceInList and AddBookingView
            ' use to match bookings to columns.
            AddResource(AResource.ResourceIDDesc, AResource.Description)
        Next

    End Sub

    Private Sub AddResource(ByVal resourceID As String, ByVal resourceName As String)
        Dim resource As New MindFusion.Scheduling.Resource()
        resource.Id = resourceID
        resource.Name = resourceName
        cdBookingView.Resources.Add(resource)
        ' Visible columns are reset to the resource count after each add, so after five resources
        ' all five columns show without scrolling.
        cdBookingView.TimetableSettings.VisibleColumns = cdBookingView.Resources.Count
    End Sub

    Private Sub chkIncSecretary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIncSecretary.CheckedChanged
        LoadResourcesOnCalendar()
        LoadBookingView()
    End Sub

    Private Sub chkShowInactive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowInactive.CheckedChanged
        LoadResourcesOnCalendar()
        LoadBookingView()
    End Sub

    Private Sub btnSearchSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchSite.Click
        Dim f As New frmCurrentSite
        ' The dialog is shown modally, so its DialogResult can be read right after this call
        ' returns.
        f.ShowAllActiveSiteList(SelectedSite)
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            'load the resource details
            f.SelectedSite.LoadResource()
            ' A site without UseHottdeskV2 is rejected with a message, and the current site,
            ' columns and bookings stay unchanged.
            If f.SelectedSite.UseHottdeskV2 Then
                _Site = f.SelectedSite
                txtSiteName.Text = SelectedSite.SiteName
                ' Work hours are recomputed because the new site can have different weekly rules
                ' for the same weekday.
                Dim ABookingWeeklyRule As BookingWeeklyRule = SelectedSite.GetBookingRule(dtpBookingDate.Value.DayOfWeek)
                If ABookingWeeklyRule Is Nothing = False Then
                    cdBookingView.TimetableSettings.WorkTimeStartHour = ABookingWeeklyRule.OpenTime.Hour
                    cdBookingView.TimetableSettings.WorkTimeEndHour = ABookingWeeklyRule.AfterTime.Hour
                End If
                LoadResourcesOnCalendar()
                LoadBookingView()

            Else
                'hottdesk version is less than 2
                OTIISMessageBox.Show("You requires Hottdesk Ver 2.0 or higher to make booking", _
                                     "Resource Not Found", _
                                     MessageBoxButtons.OK, _
                                     MessageBoxIcon.Information, _
                                     MessageBoxDefaultButton.Button1)
            End If

        End If
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Attached in ShowBookingView rather than through Handles. It updates the work hours for the
    ''' new weekday first, keeping the old hours if no rule exists, then reloads bookings for the
    ''' date before moving the calendar to it.
    ''' </summary>
    Private Sub dtpBookingDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ABookingWeeklyRule As BookingWeeklyRule = SelectedSite.GetBookingRule(dtpBookingDate.Value.DayOfWeek)
        If ABookingWeeklyRule Is Nothing = False Then
            cdBookingView.TimetableSettings.WorkTimeStartHour = ABookingWeeklyRule.OpenTime.Hour
            cdBookingView.TimetableSettings.WorkTimeEndHour = ABookingWeeklyRule.AfterTime.Hour
        End If
        LoadBookingView()
        cdBookingView.Date = dtpBookingDate.Value
    End Sub

    ''' <summary>
    ''' Draws one booking as an appointment in its resource column. The header combines company,
    ''' time description and RefNo, and Tag keeps the RefNo for later lookups.
    ''' </summary>
    Private Sub AddBookingView(ByVal BookingView As BookingView)

        Dim app As New MindFusion.Scheduling.Appointment()
        app.AllDayEvent = False
        app.Subject = BookingView.CompanyName
        app.StartTime = BookingView.StartTime
        app.EndTime = BookingView.EndTime
        app.HeaderText = BookingView.CompanyName & " " & BookingView.BookingTimeDescription & " (RefNo:" & BookingView.RefNo & ")"
        app.DescriptionText = BookingView.Comments
        app.Tag = BookingView.RefNo
        ' The column is found by the booking's ResourceID. LoadBookingView only calls this for IDs
        ' present in ResourceList, which are exactly the columns added by AddResource.
        app.Resources.Add(cdBookingView.Resources.Item(BookingView.ResourceID))
        ' The appointment cannot be moved. Time changes that do reach the calendar are handled in
        ' cdBookingView_ItemModified.
        app.AllowMove = False
        cdBookingView.Schedule.Items.Add(app)
    End Sub


    ''' <summary>
    ''' Replaces all appointments with the site's bookings for the date part of the picker. Bookings
    ''' on resources that are filtered out are skipped, and the status bar records the server time
    ''' of this check.
    ''' </summary>
    Private Sub LoadBookingView()

        Try
            Cursor = Cursors.WaitCursor
            cdBookingView.Schedule.Items.Clear()
            BookingViewList = SelectedSite.GetAllBookingView(dtpBookingDate.Value.Date)

            Dim tempResourceType As ResourceType

            If cboResourceType.SelectedIndex > 0 Then
                tempResourceType = theSystem.GetResourceType(cboResourceType.SelectedIndex - 1)
            End If

            Dim ABookingView As BookingView
            For Each ABookingView In BookingViewList
                If IsResourceInList(ABookingView.ResourceID) = True Then
                    AddBookingView(ABookingView)
                End If

            Next
            cdBookingView.Refresh()
            StatusBarPanel1.Text = "Last booking data check :" & OTIISServerTime.ToLongTimeString
        Finally

            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Linear search by ResourceIDDesc; returns False when ResourceList is empty.
    ''' </summary>
    Private Function IsResourceInList(ByVal ResourceID As String) As Boolean
        Dim AResource As Resource
        For Each AResource In ResourceList
            If AResource.ResourceIDDesc = ResourceID Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Returns the booking whose RefNo matches an appointment Tag, or Nothing when the list no
    ''' longer holds it, for example after a reload.
    ''' </summary>
    Private Function GetBookingView(ByVal RefNo As String) As BookingView
        Dim ABookingView As BookingView
        For Each ABookingView In BookingViewList
            If ABookingView.RefNo = RefNo Then
                Return ABookingView
            End If
        Next
        Return Nothing

    End Function

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadBookingView()
    End Sub

    ''' <summary>
    ''' Only a left double click opens the editor. Bookings with IsCurrent False are already
    ''' transactions and are refused before the editor opens.
    ''' </summary>
    Private Sub cdBookingView_ItemClick(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.ItemMouseEventArgs) Handles cdBookingView.ItemClick
        'it supports double click only
        If e.Clicks = 2 And e.Button = Windows.Forms.MouseButtons.Left Then
            cdBookingView.ResetDrag()
            Dim ABookingView = GetBookingView(e.Item.Tag)
            If ABookingView.IsCurrent = False Then
                OTIISMessageBox.Show("This booking has been processed as a transaction and cannot be modified", _
                             "Cannot Update Booking", _
                             MessageBoxButtons.OK, _
                             MessageBoxIcon.Information, _
                             MessageBoxDefaultButton.Button1)

                Exit Sub
            End If
            UpdateBooking(CType(e.Item, MindFusion.Scheduling.Appointment))
        End If

    End Sub

    ''' <summary>
    ''' Opens the full edit dialog for the clicked booking and redraws all bookings only when it
    ''' closes with OK.
    ''' </summary>
    Private Sub UpdateBooking(ByVal App As MindFusion.Scheduling.Appointment)
        Dim f As New frmBookingView
        f.ShowEdit(SelectedSite, GetBookingView(App.Tag))

        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            LoadBookingView()

        End If
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Saves the new times using the RefNo from Tag, keeping the booking's IsComplimentary value
    ''' and recording the user's name. Only a ResourceAlreadyBookedException is caught here; other
    ''' exceptions pass up to the caller.
    ''' </summary>
    Private Sub UpdateBooking(ByVal e As MindFusion.Scheduling.WinForms.ItemModifiedEventArgs)
        Dim ABookingView As BookingView = GetBookingView(e.Item.Tag)
        Try
            theSystem.UpdateBooking(e.Item.Tag, e.Item.StartTime, e.Item.EndTime, e.Item.DescriptionText, ABookingView.IsComplimentary, CurrentUser.MyCredential.username)
        Catch ex As ElmeZo.ResourceAlreadyBookedException
            OTIISMessageBox.Show("This resource has already been booked by other users. Please refresh your data and try differnt time.", _
                          "Resource Already Booked", _
                          MessageBoxButtons.OK, _
                          MessageBoxIcon.Information, _
                          MessageBoxDefaultButton.Button1)
            ' On a clash the appointment is put back to its old times so the calendar does not
            ' show an unsaved change.
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
        End Try

    End Sub

    ''' <summary>
    ''' Runs after the user changes an appointment's times in the calendar. Each guard that fails
    ''' puts the old start and end back and exits: unknown booking, booking already processed,
    ''' read-only account, declined after-hour prompt, or the user answering No. Only when all pass
    ''' is the change saved.
    ''' </summary>
    Private Sub cdBookingView_ItemModified(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.ItemModifiedEventArgs) Handles cdBookingView.ItemModified
        Dim ABookingView As BookingView = GetBookingView(e.Item.Tag)
        If ABookingView Is Nothing Then
            OTIISMessageBox.Show("The booking data was not found in the system. Please report this to O.T.I.I.S team", _
                        "Cannot Update Booking", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information, _
                        MessageBoxDefaultButton.Button1)
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If

        If ABookingView.IsCurrent = False Then
            OTIISMessageBox.Show("This booking has been processed as a transaction and cannot be modified", _
                         "Cannot Update Booking", _
                         MessageBoxButtons.OK, _
                         MessageBoxIcon.Information, _
                         MessageBoxDefaultButton.Button1)
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If

        If DataReadOnly = True Then
            OTIISMessageBox.Show("Your account does not have permission to update booking data", _
                      "Cannot Update Booking", _
                      MessageBoxButtons.OK, _
                      MessageBoxIcon.Information, _
                      MessageBoxDefaultButton.Button1)
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If
        If CheckAfterHour(e.Item.StartTime, e.Item.EndTime) = False Then
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If

        If OTIISMessageBox.Show("Are you sure you wish to update this booking time?", _
                           "Update Booking", _
                           MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question, _
                           MessageBoxDefaultButton.Button1) = DialogResult.No Then
            e.Item.StartTime = e.OldStartTime
            e.Item.EndTime = e.OldEndTime
            Exit Sub
        End If

        ' The reload after saving redraws from the site's data, so the calendar shows what was
        ' stored, including the reverted times after a clash.
        UpdateBooking(e)
        'item is updated
        LoadBookingView()
    End Sub

    ''' <summary>
    ''' Returns False and explains why when the start is earlier than the local clock's Now; a start
    ''' at or after Now returns True without a prompt.
    ''' </summary>
    Private Function CheckIfModifiable(ByVal StartTime As Date) As Boolean
        If StartTime < Now Then
            OTIISMessageBox.Show("This booking occured in the past and cannot be updated." & vbNewLine & _
                                "Please adjust any charge by updating booking transaction.", _
                        "Modify Past Booking", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information, _
                        MessageBoxDefaultButton.Button1)

            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Asks for confirmation once for each rule that applies to the new times: after-hour time
    ''' under the weekday rule, a closed-all-day weekday, and a holiday on that date. It returns
    ''' False as soon as any prompt is answered No. For example, a closed day that is also a holiday
    ''' gives two prompts, and Yes to both returns True. With no weekly rule and no holiday, it
    ''' returns True with no prompts.
    ''' </summary>
    Private Function CheckAfterHour(ByVal StartTime As Date, ByVal EndTime As Date) As Boolean
        Dim BookingRule As BookingWeeklyRule = SelectedSite.GetBookingRule(StartTime.DayOfWeek)
        Dim HolidayRule As BookingHolidayRule = SelectedSite.GetBookingHolidayRule(StartTime)
        If BookingRule Is Nothing = False Then
            ' The rule is given the start hour and minute plus the duration; for 17:30 to 19:00
            ' that is 17, 30 and 1.5 hours.
            If BookingRule.IsAfterHour(StartTime.Hour, StartTime.Minute, EndTime.Subtract(StartTime)) = True Then
                ' Button2 makes No the default, so pressing Enter cancels the change.
                If OTIISMessageBox.Show("This booking includes the time marked as an after hour. " & vbNewLine & _
                                 "Are you sure you wish to edit this booking?", _
                                 "After Hour Booking", _
                                 MessageBoxButtons.YesNo, _
                                 MessageBoxIcon.Question, _
                                 MessageBoxDefaultButton.Button2) = DialogResult.No Then
                    Return False

                End If
            End If

            If BookingRule.CloseAllDay = True Then
                If OTIISMessageBox.Show("The booking date is marked as Weekend (closed day). " & vbNewLine & _
                                 "Are you sure you wish to edit this booking?", _
                                 "After Hour Booking", _
                                 MessageBoxButtons.YesNo, _
                                 MessageBoxIcon.Question, _
                                 MessageBoxDefaultButton.Button2) = DialogResult.No Then
                    Return False

                End If

            End If
        End If

        If HolidayRule Is Nothing = False Then
            If OTIISMessageBox.Show("This booking date is marked as public holiday. " & vbNewLine & _
                  "Are you sure you wish to edit this booking?", _
                  "After Hour Booking", _
                  MessageBoxButtons.YesNo, _
                  MessageBoxIcon.Question, _
                  MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Return False
            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' A left double click on a time slot inside a resource column opens a new booking there.
    ''' Clicks outside any resource, where e.Resource is Nothing, are ignored.
    ''' </summary>
    Private Sub cdBookingView_DateClick(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.ResourceDateEventArgs) Handles cdBookingView.DateClick
        If e.Resource Is Nothing = False Then
            If e.Clicks = 2 And e.Button = Windows.Forms.MouseButtons.Left Then
                cdBookingView.ResetDrag()
                'add the entry
                AddBooking(e.Date, e.Resource.Id)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the add dialog at the clicked time and resource. The resource Id is the ResourceIDDesc
    ''' set in AddResource. All bookings are reloaded only if the dialog returns OK.
    ''' </summary>
    Private Sub AddBooking(ByVal StartTime As DateTime, ByVal ResourceID As String)
        Dim f As New frmBookingView
        f.ShowAdd(SelectedSite, StartTime, ResourceID)

        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            LoadBookingView()
        End If

        f.Dispose()
    End Sub

    ''' <summary>
    ''' Returns False when the time is after hours under the weekday rule, the weekday is closed all
    ''' day, or the date has a holiday rule. It returns True only when none of these apply, and it
    ''' shows no prompts.
    ''' </summary>
    Private Function IsBookingAfterHour(ByVal StartTime As Date, ByVal EndTime As Date) As Boolean

        Dim BookingRule As BookingWeeklyRule = SelectedSite.GetBookingRule(StartTime.DayOfWeek)
        Dim HolidayRule As BookingHolidayRule = SelectedSite.GetBookingHolidayRule(StartTime)
        If BookingRule Is Nothing = False Then
            If BookingRule.IsAfterHour(StartTime.Hour, StartTime.Minute, EndTime.Subtract(StartTime)) = True Then
                Return False
            End If
        End If

        If BookingRule.CloseAllDay = True Then
            Return False
        End If

        If HolidayRule Is Nothing = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' e.Confirm tells the calendar whether to remove the appointment. It is False for processed
    ''' bookings and when the user declines, so the item stays.
    ''' </summary>
    Private Sub cdBookingView_ItemDeleting(ByVal sender As Object, ByVal e As MindFusion.Scheduling.WinForms.ItemConfirmEventArgs) Handles cdBookingView.ItemDeleting
        Dim RefNo As String = CType(e.Item, MindFusion.Scheduling.Appointment).Tag
        Dim ABookingView As BookingView = GetBookingView(RefNo)
        If ABookingView.IsCurrent = False Then
            OTIISMessageBox.Show("This booking has been processed as a transaction and cannot be deleted.", _
                      "Cannot Update Booking", _
                      MessageBoxButtons.OK, _
                      MessageBoxIcon.Information, _
                      MessageBoxDefaultButton.Button1)
            e.Confirm = False

            Exit Sub
        End If

        If OTIISMessageBox.Show("Are you sure you want to cancel this booking?", _
                           "Cancel Booking", _
                           MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question, _
                           MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' The booking is deleted with the server time and the user's name before the calendar
            ' is allowed to remove the item; if this call throws, Confirm stays unset at this
            ' point.
            theSystem.DeleteBooking(RefNo, ABookingView, OTIISServerTime(), CurrentUser.MyCredential.username)
            e.Confirm = True
        Else
            e.Confirm = False
        End If

    End Sub
End Class
