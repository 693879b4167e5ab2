' Shows a modal dialog that creates or edits one booking of a site resource on a single day.
' ShowAdd or ShowEdit sets the mode, booking date and site, then fills the resource combo and two
' ten-minute time lists; parallel ArrayLists hold the values behind each list entry, and the
' Selected properties read them back by selected index. Picking a person through the search dialog
' switches the add mode to client, OBRETRO or prospect and stores that person. On OK,
' ValidateEntry checks the entry and asks for confirmation on after-hour, closed-day or holiday
' dates, then AddBooking or UpdateBooking hands the selection to Globals.theSystem and the dialog
' closes with DialogResult OK.
Imports OTIISSystemLib
Imports ElmeZo
Imports SASPExceptionLib

Partial Public Class frmBookingView
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Properties "

    ''' <summary>
    ''' Resource ID given to ShowAdd; LoadResource preselects the resource whose ResourceIDDesc
    ''' equals it.
    ''' </summary>
    Dim _ProposedResourceID As String
    ''' <summary>
    ''' Holds only the date part; when All Day is checked it is combined with the weekly rule's
    ''' times.
    ''' </summary>
    Dim _BookingDate As Date
    Dim _SelectedSite As Site

    ''' <summary>
    ''' The mode decides which person field ValidateEntry checks and which AddBooking branch runs;
    ''' its lowercased name also appears in the confirmation prompts, e.g. "edit" in "Are you sure
    ''' you wish to edit this booking?".
    ''' </summary>
    Private Enum Mode
        AddClient
        AddObretro
        Edit
        AddProspect
    End Enum

    ''' <summary>
    ''' Set by ShowAdd or ShowEdit and changed again by btnSearchClient_Click after a person is
    ''' picked.
    ''' </summary>
    Dim CurrentMode As Mode

    ''' <summary>
    ''' Kept parallel to cboResource.Items: entry i of this list is the Resource whose Description
    ''' is shown at combo index i.
    ''' </summary>
    Dim _ResourceList As ArrayList
    ''' <summary>
    ''' Kept parallel to dlstStartTime and dlstEndTime, so a list's SelectedIndex picks the matching
    ''' DateTime here.
    ''' </summary>
    Dim _StartTimeList As ArrayList
    Dim _EndTimeList As ArrayList

    ''' <summary>
    ''' In edit mode the booking being changed; after a successful add, the BookingView returned by
    ''' AddBookingView, which the caller can read through SelectedBooking.
    ''' </summary>
    Dim _Booking As BookingView

    ''' <summary>
    ''' Filled by the search dialog; only the field for the current mode is used, and a later search
    ''' of another kind leaves an earlier field as it was.
    ''' </summary>
    Dim _Contact As Contact
    Dim _User As User
    Dim _Prospect As ProspectUser

    Friend ReadOnly Property SelectedBooking() As BookingView
        Get
            Return _Booking
        End Get
    End Property

    Friend ReadOnly Property SelectedSite() As Site
        Get
            Return _SelectedSite
        End Get
    End Property

    ''' <summary>
    ''' Maps the combo's index back to _ResourceList; Nothing when no entry is selected, which
    ''' ValidateEntry reports as a missing resource.
    ''' </summary>
    Friend ReadOnly Property SelectedResource() As [Resource]
        Get
            If cboResource.SelectedIndex > -1 Then
                Return _ResourceList(cboResource.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' With All Day checked the time lists are ignored and the start is the weekly rule's OpenTime
    ''' on _BookingDate, or 08:30 when the site has no rule for that weekday. Otherwise the value
    ''' comes from _StartTimeList at the selected index, so ValidateEntry confirms a selection
    ''' exists before reading it.
    ''' </summary>
    Friend ReadOnly Property SelectedStartTime() As DateTime
        Get
            If chkAllDay.Checked = True Then
                Dim _MyBookingRule As BookingWeeklyRule = SelectedSite.GetBookingRule(_BookingDate.DayOfWeek)
                If Not _MyBookingRule Is Nothing Then
                    Return New DateTime(_BookingDate.Year, _BookingDate.Month, _BookingDate.Day, _MyBookingRule.OpenTime.Hour, _MyBookingRule.OpenTime.Minute, 0)
                Else
                    Return New DateTime(_BookingDate.Year, _BookingDate.Month, _BookingDate.Day, 8, 30, 0)
                End If
            Else
                Return _StartTimeList(dlstStartTime.SelectedIndex)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Mirrors SelectedStartTime using the rule's AfterTime, or 17:30 with no rule; e.g. a rule
    ''' opening at 09:00 with AfterTime 18:00 gives an all-day booking of 09:00 to 18:00.
    ''' </summary>
    Friend ReadOnly Property SelectedEndTime() As DateTime
        Get
            If chkAllDay.Checked = True Then
                Dim _MyBookingRule As BookingWeeklyRule = SelectedSite.GetBookingRule(_BookingDate.DayOfWeek)
                If Not _MyBookingRule Is Nothing Then
                    Return New DateTime(_BookingDate.Year, _BookingDate.Month, _BookingDate.Day, _MyBookingRule.AfterTime.Hour, _MyBookingRule.AfterTime.Minute, 0)
                Else
                    Return New DateTime(_BookingDate.Year, _BookingDate.Month, _BookingDate.Day, 17, 30, 0)
                End If
            Else
                Return _EndTimeList(dlstEndTime.SelectedIndex)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Passed to IsAfterHour; ValidateEntry rejects start &gt;= end before this is used, so the
    ''' span is positive there.
    ''' </summary>
    Private ReadOnly Property SelectedDuration() As TimeSpan
        Get
            Return SelectedEndTime.Subtract(SelectedStartTime)
        End Get
    End Property

    Friend ReadOnly Property SelectedContact() As contact
        Get
            Return _Contact
        End Get
    End Property

    Friend ReadOnly Property SelectedUser() As User
        Get
            Return _User
        End Get
    End Property

    Friend ReadOnly Property SelectedProspect() As ProspectUser
        Get
            Return _Prospect
        End Get
    End Property

#End Region

#Region " Sites Selection "

    ''' <summary>
    ''' Opens in client-add mode with blank entry fields. The end time is preset thirty minutes
    ''' after the start, e.g. 14:20 gives 14:50; a start that is not on a ten-minute step leaves the
    ''' lists unselected.
    ''' </summary>
    Friend Sub ShowAdd(ByVal SelectedSite As Site, ByVal StartTime As DateTime, ByVal ResourceID As String)

        CurrentMode = Mode.AddClient
        _BookingDate = StartTime.Date
        _SelectedSite = SelectedSite
        txtUsername.Text = String.Empty
        _ProposedResourceID = ResourceID
        txtClientName.Text = String.Empty
        txtComments.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        ' Must run after CurrentMode and _ProposedResourceID are set, because LoadResource reads
        ' both.
        LoadResource()
        LoadStartTime(StartTime, StartTime.AddMinutes(30))
        ' Blocks until the dialog closes; the caller then reads DialogResult and the Selected
        ' properties.
        Me.ShowDialog()


    End Sub

    ''' <summary>
    ''' Edit mode locks the username, client and search button, since UpdateBooking only sends
    ''' times, comments and the complimentary flag for the booking's RefNo.
    ''' </summary>
    Friend Sub ShowEdit(ByVal SelectedSite As Site, ByVal theBooking As BookingView)

        CurrentMode = Mode.Edit
        _Booking = theBooking
        _BookingDate = theBooking.StartTime.Date
        _SelectedSite = SelectedSite

        txtUsername.Text = _Booking.Username
        txtClientName.Text = _Booking.CompanyName
        txtComments.Text = _Booking.Comments
        StatusBarPanel1.Text = _Booking.Username

        LoadResource()
        LoadStartTime(_Booking.StartTime, _Booking.EndTime)

        txtUsername.ReadOnly = True
        btnSearchClient.Enabled = False
        txtClientName.ReadOnly = True

        txtUsername.TabStop = False
        btnSearchClient.TabStop = False
        txtClientName.TabStop = False

        chkCompliment.Checked = _Booking.IsComplimentary

        Me.ShowDialog()

    End Sub

#End Region

#Region " Functions "

    ''' <summary>
    ''' Fills cboResource and _ResourceList in the same order. In edit mode only the booking's own
    ''' resource is added; in AddClient or AddObretro mode every site resource is added and the
    ''' proposed one, or else the first, is selected. A site with no resources leaves nothing
    ''' selected.
    ''' </summary>
    Private Sub LoadResource()

        Dim iResource As Integer
        Dim iSelectedResource As Integer = -1

        _ResourceList = New ArrayList
        cboResource.Items.Clear()
        For Each MyResource As [Resource] In SelectedSite.Resources
            If CurrentMode = Mode.Edit Then
                If _Booking.ResourceID = MyResource.ResourceIDDesc Then
                    iSelectedResource = iResource
                    _ResourceList.Add(MyResource)
                    cboResource.Items.Add(MyResource.Description)
                End If
            ElseIf CurrentMode = Mode.AddClient Or CurrentMode = Mode.AddObretro Then
                _ResourceList.Add(MyResource)
                cboResource.Items.Add(MyResource.Description)
                If _ProposedResourceID = MyResource.ResourceIDDesc Then
                    iSelectedResource = iResource
                End If
            End If
            ' Counts every site resource, not only those added, so in add modes it equals the
            ' combo index of the current resource.
            iResource += 1
        Next

        If CurrentMode = Mode.Edit Then
            ' Edit mode adds at most one entry, so its index is 0 rather than iSelectedResource,
            ' which counts all site resources.
            cboResource.SelectedIndex = 0
        Else
            If iSelectedResource > -1 Then
                cboResource.SelectedIndex = iSelectedResource
            ElseIf cboResource.Items.Count > 0 Then
                cboResource.SelectedIndex = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each list gets 145 entries in ten-minute steps from midnight of its date, 00:00 up to 00:00
    ''' of the next day. Preselection needs an exact DateTime match, so a time like 09:05 or one
    ''' with seconds selects nothing and ValidateEntry asks for a time.
    ''' </summary>
    Private Sub LoadStartTime(ByVal StartTime As DateTime, ByVal EndTime As DateTime)

        Dim dTime As DateTime = StartTime.Date
        Dim iCntr As Integer
        Dim iSelectedIndex As Integer = -1

        _StartTimeList = New ArrayList
        _EndTimeList = New ArrayList

        ' 0 To 144 is inclusive: 145 entries covering 144 × 10 = 1440 minutes.
        For iCntr = 0 To 144
            ' Display text is zero-padded hour and minute; the DateTime at the same index in
            ' _StartTimeList is what the form uses.
            dlstStartTime.Items.Add(Format(dTime.Hour, "00") & ":" & Format(dTime.Minute, "00"))
            If dTime = StartTime Then
                iSelectedIndex = iCntr
            End If
            _StartTimeList.Add(dTime)
            dTime = dTime.AddMinutes(10)
        Next

        If iSelectedIndex > -1 Then
            dlstStartTime.SelectedIndex = iSelectedIndex
        End If

        iSelectedIndex = -1
        ' The end list is built from EndTime's own date, independent of the start list.
        dTime = EndTime.Date
        For iCntr = 0 To 144
            dlstEndTime.Items.Add(Format(dTime.Hour, "00") & ":" & Format(dTime.Minute, "00"))
            If dTime = EndTime Then
                iSelectedIndex = iCntr
            End If
            _EndTimeList.Add(dTime)
            dTime = dTime.AddMinutes(10)
        Next

        If iSelectedIndex > -1 Then
            dlstEndTime.SelectedIndex = iSelectedIndex
        End If
    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Disabling the lists reflects that the Selected time properties take their values from the
    ''' weekly rule while All Day is checked.
    ''' </summary>
    Private Sub chkAllDay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllDay.CheckedChanged
        dlstStartTime.Enabled = Not chkAllDay.Checked
        dlstEndTime.Enabled = Not chkAllDay.Checked
    End Sub

    ''' <summary>
    ''' The search dialog's final mode says which kind of person was chosen, and this form's mode
    ''' follows it. ShowEdit disables this button, so only add modes reach here. The search form is
    ''' disposed whether or not OK was pressed.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click

        Dim MySearchForm As New frmSearchClientCredential
        MySearchForm.ShowClientCredential()
        If MySearchForm.DialogResult = DialogResult.OK Then
            If MySearchForm.CurrentMode = frmSearchClientCredential.Mode.SelectClientUser Then
                txtClientName.Text = MySearchForm.SelectedContact.Client.CompanyName
                txtUsername.Text = MySearchForm.SelectedContact.MyCredential.username
                _Contact = MySearchForm.SelectedContact
                CurrentMode = Mode.AddClient
            ElseIf MySearchForm.CurrentMode = frmSearchClientCredential.Mode.SelectObretroUser Then
                ' OBRETRO users are shown with a fixed company name instead of one read from the
                ' selection.
                txtClientName.Text = "OBRETRO"
                txtUsername.Text = MySearchForm.SelectedUser.MyCredential.username
                _User = MySearchForm.SelectedUser
                CurrentMode = Mode.AddObretro
            ElseIf MySearchForm.CurrentMode = frmSearchClientCredential.Mode.SelectPropsectUser Then
                txtClientName.Text = MySearchForm.SelectedProspect.CompanyName
                txtUsername.Text = MySearchForm.SelectedProspect.Username
                _Prospect = MySearchForm.SelectedProspect
                CurrentMode = Mode.AddProspect

            End If
        End If
        MySearchForm.Dispose()


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A failed validation leaves the dialog open with the reason in the status bar. A failed save
    ''' also leaves it open, via Exit Sub, so the user can pick another time; Finally restores the
    ''' cursor on every path.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If ValidateEntry() Then

            Try

                Me.Cursor = Cursors.WaitCursor

                If CurrentMode = Mode.AddClient OrElse CurrentMode = Mode.AddObretro OrElse CurrentMode = Mode.AddProspect Then
                    AddBooking()
                ElseIf CurrentMode = Mode.Edit Then
                    UpdateBooking()
                End If

                ' Set before Close so a caller reading DialogResult after ShowDialog sees OK.
                Me.DialogResult = DialogResult.OK

            Catch e1 As ElmeZo.ResourceAlreadyBookedException
                OTIISMessageBox.Show("This resource has already been booked by other users. Please refresh your data and try differnt time.", "Resource Already Booked", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            Catch ex As Exception
                Call Globals.LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbNewLine & "Please refresh your data and try again.", "Error in creating new booking", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            Finally
                Me.Cursor = Cursors.Default
            End Try

            Me.Close()
            Me.Dispose()

        End If

    End Sub

#End Region

#Region "Bookings"

    ''' <summary>
    ''' Each branch builds the BookingView through Globals.CurrentSite with the selected person
    ''' object, then records it with theSystem.AddBooking. The client branch passes the logged-in
    ''' username; the OBRETRO and prospect branches pass the booking's username first, then the
    ''' logged-in username.
    ''' </summary>
    Private Sub AddBooking()
        If CurrentMode = Mode.AddClient Then
            'Create New Booking
            _Booking = Globals.CurrentSite.AddBookingView(Me.SelectedResource, _
                                          Me.SelectedContact, _
                                          Me.SelectedStartTime, _
                                          Me.SelectedEndTime, _
                                          txtComments.Text)
            Globals.theSystem.AddBooking(_Booking, Globals.CurrentUser.MyCredential.username, chkCompliment.Checked, StartDayClosed())
        ElseIf CurrentMode = Mode.AddObretro Then
            _Booking = Globals.CurrentSite.AddBookingView(Me.SelectedResource, _
                              Me.SelectedUser, _
                              Me.SelectedStartTime, _
                              Me.SelectedEndTime, _
                              txtComments.Text)
            Globals.theSystem.AddBooking(_Booking, _Booking.Username, Globals.CurrentUser.MyCredential.username, chkCompliment.Checked, StartDayClosed())
        ElseIf CurrentMode = Mode.AddProspect Then
            _Booking = Globals.CurrentSite.AddBookingView(Me.SelectedResource, _
                                            Me.SelectedProspect, _
                                            Me.SelectedStartTime, _
                                            Me.SelectedEndTime, _
                                            txtComments.Text)

            Globals.theSystem.AddBooking(_Booking, _Booking.Username, Globals.CurrentUser.MyCredential.username, chkCompliment.Checked, StartDayClosed())
        End If
    End Sub

    ''' <summary>
    ''' True only when the site has a weekly rule for the start's weekday and that rule is
    ''' CloseAllDay; no rule gives False.
    ''' </summary>
    Private Function StartDayClosed() As Boolean
        Dim _rule As BookingWeeklyRule = Globals.CurrentSite.GetBookingRule(Me.SelectedStartTime.Date.DayOfWeek)
        Return Not _rule Is Nothing AndAlso _rule.CloseAllDay
    End Function

    ''' <summary>
    ''' The booking is identified by RefNo alone; resource and person are not sent because edit mode
    ''' cannot change them.
    ''' </summary>
    Private Sub UpdateBooking()
        Globals.theSystem.UpdateBooking(_Booking.RefNo, _
                                Me.SelectedStartTime, _
                                Me.SelectedEndTime, _
                                txtComments.Text, _
                                chkCompliment.Checked, _
                                Globals.CurrentUser.MyCredential.username)
    End Sub

    ''' <summary>
    ''' Order matters: the time-list selection is checked before any Selected time property is read,
    ''' since those index the lists by SelectedIndex. The prompts then run one after another with No
    ''' as the default; any No returns False, so a closed day that is also a holiday can ask up to
    ''' three times.
    ''' </summary>
    Private Function ValidateEntry() As Boolean

        If CurrentMode = Mode.AddClient And _Contact Is Nothing Then
            StatusBarPanel1.Text = "Please select user to make a booking for"
            txtUsername.SelectAll()
            txtUsername.Focus()
            Return False
        ElseIf CurrentMode = Mode.AddObretro And _User Is Nothing Then
            StatusBarPanel1.Text = "Please select user to make a booking for"
            txtUsername.SelectAll()
            txtUsername.Focus()
            Return False
        ElseIf CurrentMode = Mode.AddProspect And _Prospect Is Nothing Then
            StatusBarPanel1.Text = "Please select user to make a booking for"
            txtUsername.SelectAll()
            txtUsername.Focus()
            Return False
        ElseIf Not chkAllDay.Checked AndAlso (dlstStartTime.SelectedIndex < 0 OrElse dlstEndTime.SelectedIndex < 0) Then
            StatusBarPanel1.Text = "Invalid Start / End Time"
            dlstStartTime.Focus()
            Return False
        ElseIf Me.SelectedStartTime >= Me.SelectedEndTime Then
            StatusBarPanel1.Text = "Invalid Start / End Time"
            dlstStartTime.Focus()
            dlstEndTime.Focus()
            Return False
        ElseIf Me.SelectedResource Is Nothing Then
            StatusBarPanel1.Text = "Please select resource"
            cboResource.Focus()
            Return False
        Else
            Dim _rule As BookingWeeklyRule = Me.SelectedSite.GetBookingRule(Me.SelectedStartTime.DayOfWeek)
            ' The holiday lookup uses the full start DateTime, while the weekly rule uses only its
            ' weekday.
            Dim _holidayRule As BookingHolidayRule = Me.SelectedSite.GetBookingHolidayRule(Me.SelectedStartTime)

            If Not _rule Is Nothing Then
                ' Start hour, minute and duration go to the rule, which decides whether any part
                ' of the booking falls in after hours.
                If _rule.IsAfterHour(Me.SelectedStartTime.Hour, Me.SelectedStartTime.Minute, Me.SelectedDuration) Then

                    If Windows.Forms.DialogResult.No = OTIISMessageBox.Show("This booking includes the time marked as an after hour. " & vbNewLine & "Are you sure you wish to " & Me.CurrentMode.ToString.ToLower & " this booking?", _
                                   "After Hour Booking", _
                                   MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Question, _
                                   MessageBoxDefaultButton.Button2) Then
                        dlstStartTime.Focus()
                        Return False
                    End If

                End If

                If _rule.CloseAllDay Then
                    If Windows.Forms.DialogResult.No = OTIISMessageBox.Show("The booking date is marked as Weekend (closed day). " & vbNewLine & "Are you sure you wish to " & Me.CurrentMode.ToString.ToLower & " this booking?", _
                                   "After Hour Booking", _
                                   MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Question, _
                                   MessageBoxDefaultButton.Button2) Then
                        dlstStartTime.Focus()
                        Return False
                    End If
                End If

            End If

            If Not _holidayRule Is Nothing Then
                If Windows.Forms.DialogResult.No = OTIISMessageBox.Show("This booking date is marked as public holiday. " & vbNewLine & "Are you sure you wish to " & Me.CurrentMode.ToString.ToLower & " this booking?", _
                               "After Hour Booking", _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question, _
                               MessageBoxDefaultButton.Button2) Then
                    dlstStartTime.Focus()
                    Return False
                End If
            End If



            ' Reached when no prompt was needed or every prompt was answered Yes.
            Return True
        End If
    End Function

#End Region

End Class
