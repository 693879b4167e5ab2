' Drives a modal dialog for creating a casual booking with card payment at one site. ShowAdd fills
' the resource, 10-minute time, card type, expiry and country lists from the site and the system,
' then opens the form. The user picks a client contact through a search dialog. On OK,
' ValidateEntry checks every field in a fixed order, and AddBooking then creates the booking,
' takes payment and saves the invoice transaction. If payment fails, the booking is deleted again
' and the form stays open. The combo boxes and the parallel ArrayLists must stay index-aligned,
' because the Selected* properties read the lists by combo index.
Imports System.Text.RegularExpressions
Imports OTIISSystemLib
Imports OTIISSystemLib.OTIISCreditCardType
Imports ElmeZo

Public Class frmOnlineBookingView
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Add is the only mode. ShowAdd always sets it, and ValidateEntry checks it before requiring a
    ''' contact.
    ''' </summary>
    Private Enum Mode
        Add
    End Enum

    ''' <summary>
    ''' Resource ID passed to ShowAdd. LoadResource preselects the resource whose ResourceIDDesc
    ''' equals it.
    ''' </summary>
    Private _ProposedResourceID As String
    ''' <summary>
    ''' Date part of the requested start. The all-day times and the day-of-week rule lookups are
    ''' built from it.
    ''' </summary>
    Private _BookingDate As Date
    Private _SelectedSite As Site
    Private CurrentMode As Mode
    ''' <summary>
    ''' Holds the site's resources in the same order as cboResource items, so a combo index reads
    ''' its Resource directly.
    ''' </summary>
    Private _ResourceList As ArrayList
    ''' <summary>
    ''' Holds 145 Date values, one per dlstStartTime item, in 10-minute steps from midnight of the
    ''' start date.
    ''' </summary>
    Private _StartTimeList As ArrayList
    ''' <summary>
    ''' Same layout as the start list, but counted from midnight of the end date, one per
    ''' dlstEndTime item.
    ''' </summary>
    Private _EndTimeList As ArrayList
    Private _Booking As BookingView
    ''' <summary>
    ''' Item code of the meeting item. Half its current price is added to every booking charge.
    ''' </summary>
    Private Const ITEMCODE_MEETING As String = "IM000013"
    ''' <summary>
    ''' Card types in system order. Combo index k maps to entry k-1 because the combo's first item
    ''' is a placeholder.
    ''' </summary>
    Private _CreditCardList As ArrayList
    Private _Contact As Contact
    Private _User As User
    Private _Client As Client

    ''' <summary>
    ''' Cache for the meeting item, filled on first read of MyMeeting.
    ''' </summary>
    Private _MyMeeting As AvailableItem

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
    ''' cboResource has no placeholder item, so its index maps one-to-one onto _ResourceList. It
    ''' returns Nothing when nothing is selected.
    ''' </summary>
    Friend ReadOnly Property SelectedResource() As Resource
        Get
            If cboResource.SelectedIndex > -1 Then
                Return _ResourceList(cboResource.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' When All Day is ticked, the time lists are ignored. The start becomes the weekly rule's
    ''' OpenTime for that weekday, or 08:30 when the site has no rule for that day. Otherwise the
    ''' value is the Date stored behind the selected list item.
    ''' </summary>
    Friend ReadOnly Property SelectedStartTime() As Date
        Get
            If chkAllDay.Checked Then
                Dim CurrentRule As BookingWeeklyRule = SelectedSite.GetBookingRule(_BookingDate.DayOfWeek)
                If CurrentRule IsNot Nothing Then
                    Return New Date(_BookingDate.Year, _BookingDate.Month, _BookingDate.Day, CurrentRule.OpenTime.Hour, CurrentRule.OpenTime.Minute, 0)
                Else
                    Return New Date(_BookingDate.Year, _BookingDate.Month, _BookingDate.Day, 8, 30, 0)
                End If
            Else
                Return _StartTimeList(dlstStartTime.SelectedIndex)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Mirrors SelectedStartTime. All-day uses the rule's AfterTime, or 17:30 without a rule;
    ''' otherwise the end list's Date at the selected index.
    ''' </summary>
    Friend ReadOnly Property SelectedEndTime() As Date
        Get
            If chkAllDay.Checked Then
                Dim CurrentRule As BookingWeeklyRule = SelectedSite.GetBookingRule(_BookingDate.DayOfWeek)
                If CurrentRule IsNot Nothing Then
                    Return New Date(_BookingDate.Year, _BookingDate.Month, _BookingDate.Day, CurrentRule.AfterTime.Hour, CurrentRule.AfterTime.Minute, 0)
                Else
                    'Default AfterTime
                    Return New Date(_BookingDate.Year, _BookingDate.Month, _BookingDate.Day, 17, 30, 0)
                End If
            Else
                Return _EndTimeList(dlstEndTime.SelectedIndex)
            End If
        End Get
    End Property
    Private ReadOnly Property SelectedDuration() As TimeSpan
        Get
            Return SelectedEndTime.Subtract(SelectedStartTime)
        End Get
    End Property
    Friend ReadOnly Property SelectedContact() As Contact
        Get
            Return _Contact
        End Get
    End Property
    Friend ReadOnly Property SelectedUser() As User
        Get
            Return _User
        End Get
    End Property
    Friend ReadOnly Property SelectedClient() As Client
        Get
            Return _Client
        End Get
    End Property

    ''' <summary>
    ''' Length in 10-minute units, used to multiply the unit price. For example, 09:00 to 10:30 is
    ''' 90 minutes, giving 9 units. The list times are 10-minute steps, so the division is exact for
    ''' them.
    ''' </summary>
    Private ReadOnly Property DurationUnit() As Integer
        Get
            Return DateDiff(DateInterval.Minute, SelectedStartTime, SelectedEndTime) / 10
        End Get
    End Property
    ''' <summary>
    ''' Fetched from CurrentSite rather than SelectedSite and cached for the form's lifetime. If the
    ''' item is missing, the lookup repeats on each read.
    ''' </summary>
    Private ReadOnly Property MyMeeting() As AvailableItem
        Get
            If _MyMeeting Is Nothing Then _MyMeeting = CurrentSite.GetAvailableItem(ITEMCODE_MEETING)
            Return _MyMeeting
        End Get
    End Property
    ''' <summary>
    ''' Formatted through the selected site. It is 0 when the meeting item does not exist, so the
    ''' half-price add-on then drops out of the charge.
    ''' </summary>
    Private ReadOnly Property MyMeetingPrice() As Decimal
        Get
            If MyMeeting IsNot Nothing Then Return SelectedSite.FormatDecimalValue(MyMeeting.CurrentPrice)
            Return 0
        End Get
    End Property
    ''' <summary>
    ''' Index 0 is "- Please select -", so any index of 0 or less yields Nothing, which
    ''' ValidateEntry reports.
    ''' </summary>
    Private ReadOnly Property SelectedCreditCardType() As CreditCardType
        Get
            If cboCreditCardType.SelectedIndex > 0 Then
                Return CType(_CreditCardList(cboCreditCardType.SelectedIndex - 1), CreditCardType)
            Else
                Return Nothing
            End If
        End Get
    End Property
    ''' <summary>
    ''' Index 0 is "- N/A -". Other indexes are shifted by one into theSystem.ISOCountryList, the
    ''' same list LoadISOCountry iterates, so the order matches.
    ''' </summary>
    Private ReadOnly Property SelectedISOCountry() As ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ISOCountryList(cboISOCountry.SelectedIndex - 1), ISOCountry)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Shifted by one past the "- N/A -" item into the selected country's state list. It must only
    ''' be read while a country is selected.
    ''' </summary>
    Private ReadOnly Property SelectedState() As State
        Get
            If cboState.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(Me.SelectedISOCountry.GetStateList(cboState.SelectedIndex - 1), State)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Order matters: the status panel is created first because ValidateEntry writes into it. The
    ''' site and proposed resource ID are stored before LoadResource reads them. The end time is
    ''' preset to 30 minutes after the start. ShowDialog blocks until the form closes, so callers
    ''' read SelectedBooking afterwards.
    ''' </summary>
    Friend Sub ShowAdd(ByVal SelectedSite As Site, ByVal StartTime As DateTime, ByVal ResourceID As String)
        LoadColorPanel()
        Me.CurrentMode = Mode.Add
        _BookingDate = StartTime.Date
        _SelectedSite = SelectedSite
        txtUsername.Text = String.Empty
        _ProposedResourceID = ResourceID
        txtClientName.Text = String.Empty
        txtEmail.Text = String.Empty
        txtPhoneNo.Text = String.Empty
        txtComments.Text = String.Empty
        LoadResource()
        LoadStartTime(StartTime, StartTime.AddMinutes(30))
        LoadCreditCardType()
        txtCardHolder.Text = String.Empty
        txtCardNumber.Text = String.Empty
        LoadYear()
        LoadMonth()
        txtCVC.Text = String.Empty
        LoadISOCountry()
        txtPostCode.Text = String.Empty
        Me.ShowDialog()

    End Sub

    ''' <summary>
    ''' Adds each resource to the list and the combo in the same step, which keeps their indexes
    ''' aligned. It selects the matching proposed resource, else the first one; with no resources
    ''' nothing is selected.
    ''' </summary>
    Private Sub LoadResource()
        Dim count As Integer
        Dim selectedIndex As Integer = -1
        Dim aResource As Resource
        _ResourceList = New ArrayList()
        cboResource.Items.Clear()
        For Each aResource In SelectedSite.Resources
            _ResourceList.Add(aResource)
            cboResource.Items.Add(aResource.Description)
            If _ProposedResourceID = aResource.ResourceIDDesc Then selectedIndex = count
            count += 1
        Next
        If selectedIndex > -1 Then
            cboResource.SelectedIndex = selectedIndex
        ElseIf cboResource.Items.Count > 0 Then
            cboResource.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Builds two lists of 145 entries each, 00:00 through 00:00 of the next day, in 10-minute
    ''' steps, and selects the entry equal to the given time. For example, a 09:00 start selects
    ''' index 54 and the 09:30 end selects index 57. A time not on a 10-minute boundary matches
    ''' nothing and leaves the list unselected.
    ''' </summary>
    Private Sub LoadStartTime(ByVal StartTime As DateTime, ByVal EndTime As DateTime)
        Dim CounterDate As Date
        Dim i As Integer
        Dim selectedIndex As Integer = -1

        _StartTimeList = New ArrayList
        _EndTimeList = New ArrayList
        CounterDate = StartTime.Date
        For i = 0 To 24 * 6
            dlstStartTime.Items.Add(Format(CounterDate.Hour, "00") & ":" & Format(CounterDate.Minute, "00"))
            If CounterDate = StartTime Then selectedIndex = i
            _StartTimeList.Add(CounterDate)
            CounterDate = CounterDate.AddMinutes(10)
        Next
        If selectedIndex > -1 Then
            dlstStartTime.SelectedIndex = selectedIndex
        End If

        selectedIndex = -1
        CounterDate = EndTime.Date
        For i = 0 To 24 * 6
            dlstEndTime.Items.Add(Format(CounterDate.Hour, "00") & ":" & Format(CounterDate.Minute, "00"))
            If CounterDate = EndTime Then selectedIndex = i
            _EndTimeList.Add(CounterDate)
            CounterDate = CounterDate.AddMinutes(10)
        Next
        If selectedIndex > -1 Then
            dlstEndTime.SelectedIndex = selectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Disabled because the time properties ignore these lists while All Day is ticked.
    ''' </summary>
    Private Sub chkAllDay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllDay.CheckedChanged
        dlstStartTime.Enabled = Not chkAllDay.Checked
        dlstEndTime.Enabled = Not chkAllDay.Checked
    End Sub
    Friend WithEvents sbpCasualBookingView As ValbeRel.CustomControl.ColorPanel
    ''' <summary>
    ''' Replaces the status bar's panels with one owner-drawn red panel that springs to full width.
    ''' ValidateEntry shows its messages there.
    ''' </summary>
    Private Sub LoadColorPanel()
        StatusBar1.Panels.Clear()

        sbpCasualBookingView = New ValbeRel.CustomControl.ColorPanel(StatusBar1)
        StatusBar1.Panels.Add(sbpCasualBookingView)

        With sbpCasualBookingView
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With
    End Sub
    ''' <summary>
    ''' Only a result in SelectClientUser mode fills the client fields and sets _Client and
    ''' _Contact. Any other OK result just shows a notice, so a booking still cannot pass validation
    ''' without a contact.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim aForm As New frmSearchClientCredential
        aForm.ShowClientCredential()
        If aForm.DialogResult = DialogResult.OK Then
            If aForm.CurrentMode = frmSearchClientCredential.Mode.SelectClientUser Then
                txtClientName.Text = aForm.SelectedContact.Client.CompanyName
                txtUsername.Text = aForm.SelectedContact.MyCredential.username
                txtEmail.Text = aForm.SelectedContact.Email
                txtPhoneNo.Text = aForm.SelectedContact.ContactPhone
                _Client = aForm.SelectedContact.Client
                _Contact = aForm.SelectedContact
            Else
                OTIISMessageBox.Show("Casual Booking is only available for casual client", "Not Available", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If


        End If
        aForm.Dispose()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Any exception in AddBooking exits before Close, so the form stays open with its entries for
    ''' another try. A payment failure is caught silently because MakePayment has already shown its
    ''' message. The Finally resets the cursor on every path, including Exit Sub.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() Then
            Try
                Me.Cursor = Cursors.WaitCursor

                AddBooking()
                DialogResult = System.Windows.Forms.DialogResult.OK
            Catch aException As ResourceAlreadyBookedException
                OTIISMessageBox.Show("This resource has already been booked by other users. Please refresh your data and try differnt time.", "Resource Already Booked", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            Catch pe As PymentTransactionFailedException
                'Handled in the child routine
                Exit Sub
            Catch ex As Exception
                LogErr(ex.ToString())
                OTIISMessageBox.Show(ex.Message & vbNewLine & "Please refresh your data and try again.", "Error in creating new booking", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            Finally
                Me.Cursor = Cursors.Default
            End Try
            Me.Close()
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Choosing "- N/A -", or nothing, clears and disables the state and post code. Any real
    ''' country reloads the states.
    ''' </summary>
    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboISOCountry.SelectedIndexChanged
        If cboISOCountry.SelectedIndex <= 0 Then
            cboState.SelectedIndex = -1
            cboState.Enabled = False
            txtPostCode.Enabled = False
        Else
            LoadState()
        End If
    End Sub
    ''' <summary>
    ''' Steps run in this order: create the booking view, register it to get a booking ID, take
    ''' payment, then save the invoice transaction. On a failed payment, the registered booking is
    ''' deleted by that ID and the exception rethrown, so no unpaid booking or invoice remains.
    ''' </summary>
    Private Sub AddBooking()
        _Booking = CurrentSite.AddBookingView(SelectedResource, SelectedContact, SelectedStartTime, SelectedEndTime, txtComments.Text)

        Dim tempBookingID As Integer
        tempBookingID = theSystem.AddCasualBooking(_Booking, CurrentUser.MyCredential.username, _
                                    chkCompliment.Checked, CurrentSite.GetBookingRule(SelectedStartTime.Date.DayOfWeek).CloseAllDay)
        Try
            MakePayment()
        Catch aPE As PymentTransactionFailedException
            ' Undo the booking added above before passing the failure on to btnOK_Click.
            theSystem.DeleteBooking(tempBookingID, _Booking, OTIISServerTime, "Administrator")
            Throw aPE
        End Try

        'Generating Booking Invoice with Booking charge
        theSystem.SaveCasualBookingTransaction(SelectedClient.ClientID, SelectedClient.ClientCode, _
                                    SelectedSite.SiteID, SelectedResource.UnitItemID, _
                                    theSystem.GetItemMaster(SelectedResource.UnitItemID).ItemCode, _
                                    Now, CalBookingChargeAmt, txtComments.Text, CurrentUser.Username, CurrentUser.Username, _
                                    tempBookingID, False, True)


    End Sub

    ''' <summary>
    ''' The booking costs the lower of the time-based or flat rate, plus half the meeting item
    ''' price. For example, a unit price of 5 for 9 units gives 45. With a flat rate of 40, the flat
    ''' branch applies, and a meeting price of 20 makes 40 + 10 = 50.
    ''' </summary>
    Private Function CalBookingChargeAmt() As Decimal
        If IsFlatRateBooking() Then

            Return SelectedResource.FlatRateItemPrice + MyMeetingPrice * 0.5

        Else

            Return SelectedResource.UnitItemPrice * DurationUnit + MyMeetingPrice * 0.5

        End If

    End Function


    ''' <summary>
    ''' True when the time-based total reaches or passes the flat rate, which caps the charge at the
    ''' flat rate.
    ''' </summary>
    Private Function IsFlatRateBooking() As Boolean
        With SelectedResource
            Return .UnitItemPrice * DurationUnit >= .FlatRateItemPrice
        End With

    End Function
    ''' <summary>
    ''' Checks run in a fixed order and the first failure returns False. It puts a message in the
    ''' status panel, or a message box for the weekday and holiday rules, and focuses the offending
    ''' control. Both regex matches are computed up front, even when the fields they test are never
    ''' reached.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        Dim rgxIsAlpha As Regex = New Regex("^[a-zA-Z ]+$")
        Dim matchAlpha As Match
        matchAlpha = rgxIsAlpha.Match(txtCardHolder.Text)

        ' Accepts 5 digits, 5 digits plus a hyphen and 4 digits, or the letter-digit-letter space
        ' digit-letter-digit form. The capital letters must be upper case.
        Dim rgxPostCode As Regex = New Regex("^((\d{5}-\d{4})|(\d{5})|([A-Z]\d[A-Z]\s\d[A-Z]\d))$")
        Dim matchPostCode As Match
        matchPostCode = rgxPostCode.Match(txtPostCode.Text)

        If CurrentMode = Mode.Add And _Contact Is Nothing Then
            sbpCasualBookingView.Text = "Please select user to make a booking for"
            txtUsername.SelectAll()
            txtUsername.Focus()
            Return False
        ElseIf SelectedStartTime >= SelectedEndTime Then
            sbpCasualBookingView.Text = "Invalid Start / End Time"
            dlstStartTime.Focus()
            dlstEndTime.Focus()
            Return False
        ElseIf SelectedResource Is Nothing Then
            sbpCasualBookingView.Text = "Please select resource"
            cboResource.Focus()
            Return False
        ElseIf SelectedCreditCardType Is Nothing Then
            sbpCasualBookingView.Text = "Please select a credit card type"
            cboCreditCardType.SelectAll()
            cboCreditCardType.Focus()
            Return False
        ElseIf txtCardHolder.Text.Trim.Length <= 0 Or matchAlpha.Success = False Then 'Note that length is also checked for counterchecking of regex.
            sbpCasualBookingView.Text = "Name on card cannot be blank"
            txtCardHolder.SelectAll()
            txtCardHolder.Focus()
            Return False
        ElseIf SelectedCreditCardType IsNot Nothing AndAlso SelectedCreditCardType.CardTypeID = AMEX Then
            'Logic: Valid amex number = 15 digits
            If txtCardNumber.Text.Trim.Length <> 15 Then
                sbpCasualBookingView.Text = "Please enter valid card number"
                txtCardNumber.SelectAll()
                txtCardNumber.Focus()
                Return False
            End If
        ElseIf SelectedCreditCardType IsNot Nothing AndAlso SelectedCreditCardType.CardTypeID = DINERS Then
            'Logic: Valid Diners cc number = 14 digits
            If txtCardNumber.Text.Trim.Length <> 14 Then
                sbpCasualBookingView.Text = "Please enter valid card number"
                txtCardNumber.SelectAll()
                txtCardNumber.Focus()
                Return False
            End If
        Else
            'Logic Other than Amex & Diners cc number have lengeth of 16
            If txtCardNumber.Text.Trim.Length <> 16 Then
                sbpCasualBookingView.Text = "Please enter valid card number"
                txtCardNumber.SelectAll()
                txtCardNumber.Focus()
                Return False
            End If


        End If

        If cboMonth.SelectedIndex <= -1 Then
            sbpCasualBookingView.Text = "Please select credit card expiry date"
            cboMonth.SelectAll()
            cboMonth.Focus()
            Return False
        ElseIf cboYear.SelectedIndex <= -1 Then
            sbpCasualBookingView.Text = "Please select credit card expiry date"
            cboYear.SelectAll()
            cboYear.Focus()
            Return False
        Else
            ' Takes the last day of the chosen month, so a card stays valid through its expiry
            ' month. For example, 2025 / 02 gives 1 Feb 2025, plus one month minus one day, which
            ' is 28 Feb 2025.
            Dim ExpiryDate As Date = CDate(New Date(Val(cboYear.SelectedItem), Val(cboMonth.SelectedItem), 1)).AddMonths(1).AddDays(-1)
            If ExpiryDate < Today Then
                sbpCasualBookingView.Text = "Please select valid credit card expiry date"
                cboYear.SelectAll()
                cboYear.Focus()
                Return False
            End If
        End If

        'CVC enter cehck logics:
        'a) if one enter the CVC you need to enter 3 digits but not for AMEX
        'b) but if AMEX 4 digits
        If txtCVC.Text.Trim.Length > 0 Then 'Input the CVC value
            ' CVC is optional. When entered, it must be numeric with 4 characters for AMEX and 3
            ' for any other type.
            If SelectedCreditCardType.CardTypeID = AMEX Then
                If IsNumeric(txtCVC.Text.Trim) = False Or txtCVC.Text.Trim.Length <> 4 Then
                    sbpCasualBookingView.Text = "Please enter valid CVC"
                    txtCVC.SelectAll()
                    txtCVC.Focus()
                    Return False
                End If
            Else 'Other than AMEX
                If IsNumeric(txtCVC.Text.Trim) = False Or txtCVC.Text.Trim.Length <> 3 Then
                    sbpCasualBookingView.Text = "Please enter valid CVC"
                    txtCVC.SelectAll()
                    txtCVC.Focus()
                    Return False
                End If

            End If

        End If

        ' A country is required when the site's country is flagged PCI, or when the system
        ' requires it for the client's default-site currency. This relies on _Client being set,
        ' which the contact check above ensures.
        If SelectedSite.Country.IsPCICountry OrElse theSystem.IsISOCountryRequired(_Client.DefaultSite.Country.Currency.CurrencyCode) Then
            If SelectedISOCountry Is Nothing Then
                sbpCasualBookingView.Text = "Please select a country"
                cboISOCountry.Focus()
                Return False
            End If
        End If

        ' The state and post code are checked only for a country with states. The post code must
        ' then match the regex above.
        If SelectedISOCountry IsNot Nothing Then
            If SelectedISOCountry.HasState Then
                If cboState.SelectedIndex <= 0 Then
                    sbpCasualBookingView.Text = "Please select a state"
                    cboState.Focus()
                    Return False
                Else
                    If txtPostCode.Text.Trim = String.Empty OrElse matchPostCode.Success = False Then
                        sbpCasualBookingView.Text = "Please enter a correct post code for the state"
                        txtPostCode.Focus()
                        Return False
                    End If
                End If

            End If
        End If


        ' Casual bookings are refused after hours, for a start plus duration the weekly rule
        ' treats as after hours, on a closed day, or on any date with a holiday rule. A weekday
        ' without a weekly rule skips the after-hours check.
        Dim bookingWeeklyRule As BookingWeeklyRule
        Dim bookingHolidayRule As BookingHolidayRule
        bookingWeeklyRule = SelectedSite.GetBookingRule(SelectedStartTime.DayOfWeek)
        bookingHolidayRule = SelectedSite.GetBookingHolidayRule(SelectedStartTime)
        If bookingWeeklyRule IsNot Nothing Then
            If bookingWeeklyRule.IsAfterHour(SelectedStartTime.Hour, SelectedStartTime.Minute, SelectedDuration) = True Or bookingWeeklyRule.CloseAllDay = True Then
                OTIISMessageBox.Show("Casual booking is not available for after hour or weekend . ", "After Hour Booking", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
                dlstStartTime.Focus()
                Return False
            End If
        End If

        If bookingHolidayRule IsNot Nothing Then
            OTIISMessageBox.Show("Casual booking is not available for public holiday. ", "Public Holiday Booking", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            dlstStartTime.Focus()
            Return False
        End If


        Return True
    End Function
    ''' <summary>
    ''' Puts the placeholder first, then one item per system card type. Selecting index 0 forces the
    ''' user to choose a type.
    ''' </summary>
    Private Sub LoadCreditCardType()
        Dim i As Integer
        Dim cc As CreditCardType

        cboCreditCardType.Items.Clear()
        _CreditCardList = New ArrayList()
        cboCreditCardType.Items.Add("- Please select -")
        For i = 0 To theSystem.CreditCardTypeCount - 1
            cc = theSystem.GetCreditCard(i)
            _CreditCardList.Add(cc)
            cboCreditCardType.Items.Add(cc.Description)
        Next
        If cboCreditCardType.Items.Count > 0 Then cboCreditCardType.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Starts on "- N/A -", which also disables the state and post code through the
    ''' SelectedIndexChanged handler.
    ''' </summary>
    Private Sub LoadISOCountry()
        Dim count As Integer = 1
        Dim aISOCountry As ISOCountry

        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("- N/A -")
        For Each aISOCountry In theSystem.ISOCountryList
            cboISOCountry.Items.Add(aISOCountry.ISOCountryName)
            count += 1
        Next

        If cboISOCountry.Items.Count > 0 Then cboISOCountry.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Rebuilt for each country change. The "- N/A -" item stays at index 0, so SelectedState needs
    ''' a real state pick.
    ''' </summary>
    Private Sub LoadState()
        Dim count As Integer = 1

        Dim aState As State
        cboState.Items.Clear()
        cboState.Items.Add("- N/A -")


        If SelectedISOCountry IsNot Nothing Then

            If SelectedISOCountry.HasState = True Then

                cboState.Enabled = True
                txtPostCode.Enabled = True

                For Each aState In SelectedISOCountry.GetStateList
                    cboState.Items.Add(aState.StateName)
                    count += 1
                Next
            Else
                cboState.Enabled = False
                txtPostCode.Enabled = False
            End If

            If cboState.Items.Count > 0 Then cboState.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Lists "01" to "12" and preselects the server's current month; for example, March selects
    ''' index 2, "03".
    ''' </summary>
    Private Sub LoadMonth()
        Dim count As Integer
        Dim selectedValue As Integer

        cboMonth.Items.Clear()
        For count = 0 To 11
            cboMonth.Items.Add(Format(count + 1, "00"))
            If OTIISServerTime.Month = count + 1 Then selectedValue = count
        Next
        cboMonth.SelectedIndex = selectedValue
    End Sub

    ''' <summary>
    ''' Takes the last two digits of the server year and adds 2000, listing 15 years from the
    ''' current one. For example, 2024 gives 2024 through 2038, with 2024 selected.
    ''' </summary>
    Private Sub LoadYear()
        Dim count As Integer
        Dim iCurYear As Integer
        Dim iBK_CurYear As Integer

        iCurYear = Strings.Right(OTIISServerTime.Year, 2)
        iBK_CurYear = iCurYear

        cboYear.Items.Clear()
        iCurYear = iBK_CurYear
        For count = 0 To 14
            cboYear.Items.Add(Format(2000 + iCurYear + count, "####"))
        Next

        cboYear.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Charges CalBookingChargeAmt to the entered card, choosing the path by whether the site's
    ''' country is PCI-flagged. Success returns normally. Every other outcome shows a message and
    ''' ends in PymentTransactionFailedException, which AddBooking relies on to delete the booking.
    ''' </summary>
    Private Sub MakePayment()

        If SelectedSite.Country.IsPCICountry Then

            Try

                Me.Cursor = Cursors.WaitCursor
                ' Starts as Nothing; the step-up branch below runs only when the payment call has
                ' left a reply in it.
                Dim enrolReply As CreditCardPayment3DSecurePayerAuthEnrolReply

                Dim ccPaymentView As CreditCardPaymentView
                ccPaymentView = SelectedSite.MakeOneOffPaymentWithNoReceipt(SelectedClient, _
                SelectedCreditCardType, txtCardNumber.Text, txtCVC.Text.Trim, Me.cboYear.SelectedItem, _
                Me.cboMonth.SelectedItem, Me.CalBookingChargeAmt(), Me.SelectedISOCountry, Me.SelectedState, _
                txtPostCode.Text, enrolReply)

                ' For merchant error code "475" with an enrol reply, the step-up authentication
                ' dialog runs for the reply's order number. Only if it returns OK is the payment
                ' retried through CheckValidationAndMakePayment. The ResultCode check below then
                ' reads whichever result came last.
                Select Case ccPaymentView.MerchantErrorCode
                    Case "475"

                        'Note that for PayerAuthEnrollReply, refParam1's field is auto-generated orderNumber
                        If enrolReply IsNot Nothing Then
                            '1) Make a separate secureAccpt call for stepup validatio
                            Dim frmObject As New frmStepUpAuthentication
                            frmObject.ShowStepUpAuthenticationDialog(enrolReply.OrderNumber)
                            If frmObject.DialogResult = Windows.Forms.DialogResult.OK Then
                                '2) Then make a ccs call for complete auth + ccAuth service
                                ccPaymentView = CurrentSite.CheckValidationAndMakePayment(enrolReply.OrderNumber, Me.SelectedClient, Me.SelectedISOCountry, _
                                                                Me.SelectedState, txtPostCode.Text, Me.SelectedCreditCardType, _
                                                                Me.txtCardNumber.Text, Me.txtCVC.Text.Trim, Me.cboYear.SelectedItem, _
                                                                Me.cboMonth.SelectedItem, False, "")

                            End If
                        End If
                End Select

                ' Success leaves through Exit Sub, and Finally still resets the cursor. Each
                ' failure type shows its own message with the merchant error code and message,
                ' then falls through to the throw.
                Select Case ccPaymentView.ResultCode
                    Case Is = CreditCardPaymentResultType.PaymentTransactionSuccessful
                        Exit Sub
                    Case Is = CreditCardPaymentResultType.PaymentTransationDeclined
                        OTIISMessageBox.Show("The payment request has been declined. " + Chr(13) + Chr(13) + "Error No," + ccPaymentView.MerchantErrorCode + Chr(13) + ccPaymentView.MerchantErrorMsg + Chr(13) + "(For further queries, please contact your local accounting team)", "Declined", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Case Is = CreditCardPaymentResultType.PaymentTransationFailed
                        OTIISMessageBox.Show("The payment transaction failed. " + Chr(13) + Chr(13) + "Error No," + ccPaymentView.MerchantErrorCode + Chr(13) + ccPaymentView.MerchantErrorMsg + Chr(13) + "(For further queries, please contact your local accounting team)", "Error in transaction", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Case Is = CreditCardPaymentResultType.PaymentTransationRejected
                        OTIISMessageBox.Show("The payment request has been rejected. " + Chr(13) + Chr(13) + "Error No," + ccPaymentView.MerchantErrorCode + Chr(13) + ccPaymentView.MerchantErrorMsg + Chr(13) + "(For further queries, please contact your local accounting team)", "Rejected", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Case Else
                        OTIISMessageBox.Show("The payment transaction is failed. Please refer to View CC Payment Result for more details." + Chr(13) + "(For further queries, please contact your local accounting team)", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                End Select

                Throw New PymentTransactionFailedException

            Catch pe As PymentTransactionFailedException
                Throw
            Catch ex As Exception
                LogErr(ex.ToString())
                OTIISMessageBox.Show("Error occured in payment transaction processing." + Chr(13) + Chr(10) + "Please contact support team with log files.", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Throw New PymentTransactionFailedException
            Finally
                Me.Cursor = Cursors.Default
            End Try

        Else
            Try

                Me.Cursor = Cursors.WaitCursor
                Dim sResult As Object
                ' This path also sends the card holder name. Only the first element of the
                ' returned result is compared against the result types.
                sResult = SelectedSite.MakeCreditCardPaymentWithClientDetails(SelectedClient, SelectedCreditCardType, txtCardNumber.Text, _
                txtCardHolder.Text.Trim, txtCVC.Text.Trim, Me.cboYear.SelectedItem, Me.cboMonth.SelectedItem, _
                Me.CalBookingChargeAmt(), Me.SelectedISOCountry, Me.SelectedState, txtPostCode.Text)(0)

                If sResult = CreditCardPaymentResultType.PaymentTransactionSuccessful Then
                    Exit Sub
                Else
                    If sResult = CreditCardPaymentResultType.PaymentTransationDeclined Then
                        OTIISMessageBox.Show("The payment request has been decliened. Please refer to View CC Payment Result for more details." + Chr(13) + "(For further queries, please contact your local accounting team)", "Declined", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    ElseIf sResult = CreditCardPaymentResultType.PaymentTransationFailed Then
                        OTIISMessageBox.Show("The payment ransaction failed. Please refer to View CC Payment Result for more details." + Chr(13) + "(For further queries, please contact your local accounting team)", "Error in transaction", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    ElseIf sResult = CreditCardPaymentResultType.PaymentTransationRejected Then
                        OTIISMessageBox.Show("The payment request has been rejected. Please refer to View CC Payment Result for more details." + Chr(13) + "(For further queries, please contact your local accounting team)", "Rejected", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Else
                        OTIISMessageBox.Show("The payment ransaction is failed. Please refer to View CC Payment Result for more details." + Chr(13) + "(For further queries, please contact your local accounting team)", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    End If

                End If
                Throw New PymentTransactionFailedException

            Catch pe As PymentTransactionFailedException
                Throw
            Catch ex As Exception
                LogErr(ex.ToString())
                OTIISMessageBox.Show("Error occured in transaction processing." + Chr(13) + Chr(10) + "Please contact support team with log files.", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Throw New PymentTransactionFailedException
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If


    End Sub
End Class
