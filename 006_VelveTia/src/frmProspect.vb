' Runs a modal dialog that creates a new prospect (an "opportunity") or edits an existing one. One
' of the three Show entry points sets the mode and the source object, fills the text boxes, then
' calls LoadForm, whose loaders fill each combo and radio group from the Globals.theSystem lists
' and, in edit mode, preselect the stored values. The Selected* properties map combo indexes back
' to those same lists, so combo contents and list order must stay in step. ValidateEntry checks
' the fields in a fixed order and reports the first failure on the coloured status panel;
' AddProspect builds and saves a new prospect, and UpdateProspect writes edited details back. The
' enquiry source and detail combos are chained through their change events, which enable or clear
' the details box.
Imports System.Text.RegularExpressions

Public Class frmProspect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form state chosen by the Show methods; the loaders and ValidateEntry branch on it, so it
    ''' must be set before LoadForm runs.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
        View
    End Enum

    ''' <summary>
    ''' Start-date choices. Their implicit values 0, 1 and 2 are what AddProspectLease receives and
    ''' what LoadStartDate compares with the stored StartingDateID.
    ''' </summary>
    Private Enum StartingDateID
        Unsure
        Immediately
        SpecifiedDate
    End Enum

#Region " Member Variables "

    ''' <summary>
    ''' Prospect being edited. Only ShowEdit sets it, so it stays Nothing in add mode, and the
    ''' loaders test it or the mode before reading it.
    ''' </summary>
    Private _Prospect As OTIISSystemLib.Prospect
    ''' <summary>
    ''' Follow-up items view bound to the grid. btnSelect_Click passes it with the current row index
    ''' to find the item, and it is filled only in edit mode.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Web enquiry that seeded an add. LoadProspectType reads it for the office type, and
    ''' AddProspect uses it to pick the prospect constructor overload.
    ''' </summary>
    Private _MyWebEnquiry As OTIISSystemLib.WebEnquiry
    ''' <summary>
    ''' Assigned team member, set by the user search dialog or by LoadAssignedUser from the stored
    ''' assignee. ValidateEntry rejects the form while it is Nothing.
    ''' </summary>
    Private _User As OTIISSystemLib.User

    ''' <summary>
    ''' Dates parallel to the items of dlstStartTime, index for index, so SelectedBookTourTime can
    ''' turn the selected string back into a time.
    ''' </summary>
    Private _StartTimeList As ArrayList
    Private Shadows CurrentMode As Mode

    Private ReadOnly Property MyWebEnquiry() As OTIISSystemLib.WebEnquiry
        Get
            Return _MyWebEnquiry
        End Get
    End Property

    ''' <summary>
    ''' Index 0 of cboBusinessType is the placeholder, so index k maps to BusinessTypeList(k - 1).
    ''' For example, index 3 gives the third business type, and the placeholder gives Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedIndustry() As OTIISSystemLib.BusinesssType
        Get
            If cboBusinessType.SelectedIndex > 0 Then
                Return Globals.theSystem.BusinessTypeList(cboBusinessType.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' The status combo has no placeholder, so its index maps straight onto EnquiryStatusList; the
    ''' result is Nothing only when nothing is selected.
    ''' </summary>
    Private ReadOnly Property SelectedStatus() As OTIISSystemLib.EnquiryStatus
        Get
            If cboStatus.SelectedIndex > -1 Then
                Return Globals.theSystem.EnquiryStatusList(cboStatus.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same placeholder offset as the business type: cboSite index 2 returns ActiveSites(1).
    ''' </summary>
    Private ReadOnly Property SelectedSite() As OTIISSystemLib.Site
        Get
            If cboSite.SelectedIndex > 0 Then
                Return Globals.theSystem.ActiveSites(cboSite.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Like the status combo, there is no placeholder offset here; LoadLanguage always selects
    ''' index 0 first.
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As OTIISSystemLib.Language
        Get
            If cboLanguage.SelectedIndex > -1 Then
                Return Globals.theSystem.Languages(cboLanguage.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns -1, cast to the enum, when neither radio button is checked; ValidateEntry tests for
    ''' that value.
    ''' </summary>
    Private ReadOnly Property SelectedProspectType() As OTIISSystemLib.OTIISEnquiryType
        Get
            If rbtnOffice.Checked Then
                Return OTIISSystemLib.OTIISEnquiryType.SERVICED_OFFICE
            ElseIf rbtnVirtual.Checked Then
                Return OTIISSystemLib.OTIISEnquiryType.VIRTUAL_OFFICE
            Else
                Return -1
            End If
        End Get
    End Property

    ''' <summary>
    ''' Placeholder offset again: index 5, set by the web-enquiry ShowAdd, yields
    ''' ProspectEnquirySourceList(4).
    ''' </summary>
    Private ReadOnly Property SelectedProspectEnquirySource() As OTIISSystemLib.ProspectEnquirySource
        Get
            If cboEnquirySource.SelectedIndex > 0 Then
                Return Globals.theSystem.ProspectEnquirySourceList(cboEnquirySource.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Detail index k maps to item k - 1 of the selected source's detail list, so
    ''' SelectedProspectEnquirySource must be non-null whenever a real detail is chosen.
    ''' </summary>
    Private ReadOnly Property SelectedProspectEnquirySourceDetail() As OTIISSystemLib.ProspectEnquirySourceDetail
        Get
            If cboEnquirySourceDetail.SelectedIndex > 0 Then
                Return SelectedProspectEnquirySource.GetProspectEnquirySoruceDetailList(cboEnquirySourceDetail.SelectedIndex - 1)
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property SelectedUser() As OTIISSystemLib.User
        Get
            Return Me._User
        End Get
    End Property

#End Region

#Region " Format Data Grid "
    ''' <summary>
    ''' Sets each text column's FormatInfo to the current site's culture, so values in the follow-up
    ''' grid are formatted for that site.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim obj As Object
        Dim theTableStyle As DataGridTableStyle

        For Each theTableStyle In dgFollowUpItem.TableStyles
            For Each obj In theTableStyle.GridColumnStyles
                If TypeOf (obj) Is System.Windows.Forms.DataGridTextBoxColumn Then
                    CType(obj, System.Windows.Forms.DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub
#End Region

#Region " ColorPanel "
    Friend WithEvents sbpProspect As ValbeRel.CustomControl.ColorPanel
    ''' <summary>
    ''' Replaces every status bar panel with one owner-drawn, red-text panel that stretches over the
    ''' free width. ValidateEntry writes its messages to this panel.
    ''' </summary>
    Private Sub LoadColorPanel()
        StatusBar1.Panels.Clear()


        sbpProspect = New ValbeRel.CustomControl.ColorPanel(StatusBar1)
        StatusBar1.Panels.Add(sbpProspect)

        With sbpProspect
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = StatusBarPanelAutoSize.Spring
        End With

    End Sub
#End Region

#Region " Public Shadows Method "

    ''' <summary>
    ''' Add mode without a web enquiry. Clears every input and hides the follow-up tab and its
    ''' buttons, because no prospect exists yet. The tour defaults to today at 10:00. ShowDialog
    ''' blocks until the form closes.
    ''' </summary>
    Friend Shadows Sub ShowAdd()
        CurrentMode = Mode.Add

        txtUsername.ReadOnly = False
        txtUsername.BorderStyle = BorderStyle.Fixed3D
        LoadSalutation()
        txtCompanyName.Text = String.Empty
        txtUsername.Text = String.Empty
        txtEmail.Text = String.Empty
        txtMobile.Text = String.Empty
        txtPostCode.Text = String.Empty
        txtAddressLine3.Text = String.Empty
        txtAddressLine2.Text = String.Empty
        txtAddressLine1.Text = String.Empty
        txtFirstName.Text = String.Empty
        txtLastname.Text = String.Empty
        txtComments.Text = String.Empty
        rtxtNote.Text = String.Empty
        txtPhoneNo.Text = String.Empty
        txtDetails.Text = String.Empty
        txtNoOfPeople.Text = String.Empty
        DTStartingDate.Value = Today

        dgFollowUpItem.Enabled = False
        btnAdd.Enabled = False
        btnSelect.Enabled = False
        tbcProspect.TabPages.Remove(tbpFollowUpitems)
        ' Yesterday is the earliest allowed tour date, which keeps today's value valid.
        dtpBookTourDate.MinDate = Today.AddDays(-1).Date
        dtpBookTourDate.Value = Today.Date
        ' Today at midnight plus ten hours, so the time list opens at 10:00.
        LoadBookTourTime(Today.Date.AddHours(10))

        ' Must run after CurrentMode is set and the fields are reset, because the loaders read the
        ' mode.
        LoadForm()
        chkTourBooked.Checked = False

        txtUsername.SelectAll()
        txtUsername.Focus()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Add mode seeded from a web enquiry. Copies the name, company, email and phone, derives a
    ''' lowercase default username and carries over any tour request. It then preselects the enquiry
    ''' source and fills the details box with the enquiry domain's URL.
    ''' </summary>
    Friend Shadows Sub ShowAdd(ByVal WebEnquiry As OTIISSystemLib.WebEnquiry)
        CurrentMode = Mode.Add

        ' Stored before LoadForm so LoadProspectType can preselect the office type from the
        ' enquiry.
        _MyWebEnquiry = WebEnquiry

        Dim tmpEnquiry As OTIISSystemLib.WebEnquiry
        Dim theWebDomain As OTIISSystemLib.WebDomain
        txtUsername.ReadOnly = False
        txtUsername.BorderStyle = BorderStyle.Fixed3D
        txtDetails.Text = String.Empty
        DTStartingDate.Value = Today

        Try
            Cursor = Cursors.WaitCursor
            tmpEnquiry = WebEnquiry

            LoadSalutation()
            txtCompanyName.Text = tmpEnquiry.CompanyName
            txtEmail.Text = tmpEnquiry.Email
            txtMobile.Text = TrimToNumericChars(tmpEnquiry.PhoneNo)
            txtPostCode.Text = String.Empty
            txtAddressLine3.Text = String.Empty
            txtAddressLine2.Text = String.Empty
            txtAddressLine1.Text = String.Empty
            txtFirstName.Text = tmpEnquiry.Firstname
            txtLastname.Text = tmpEnquiry.Lastname
            ' The result of GetDefaultUsername is lowercased; ValidateEntry still checks its
            ' length and uniqueness before saving.
            txtUsername.Text = GetDefaultUsername(tmpEnquiry.Firstname, tmpEnquiry.Lastname).ToLower
            rtxtNote.Text = String.Empty
            txtPhoneNo.Text = TrimToNumericChars(tmpEnquiry.PhoneNo)
            txtComments.Text = MyWebEnquiry.Commetns

            If MyWebEnquiry.HasBookTour Then
                chkTourBooked.Checked = True
                dtpBookTourDate.Value = tmpEnquiry.BookTourDateTime.Date
                LoadBookTourTime(tmpEnquiry.BookTourDateTime)
                ' A tour already in the past needs a minimum date on or before its own day, or the
                ' picker could not hold it. Future tours limit the picker to today onward.
                If tmpEnquiry.BookTourDateTime < Now Then
                    dtpBookTourDate.MinDate = tmpEnquiry.BookTourDateTime.Date.AddDays(-1)
                Else
                    dtpBookTourDate.MinDate = Today
                End If
            Else
                chkTourBooked.Checked = False
                dtpBookTourDate.Value = Today.Date
                dtpBookTourDate.MinDate = Today.AddDays(-1).Date
                ' Tomorrow's midnight plus twelve hours. Only the hour and minute of the list
                ' entries are used, so this preselects 12:00.
                LoadBookTourTime(Today.AddDays(1).Date.AddHours(12))
            End If

            tmpEnquiry = Nothing
            txtNoOfPeople.Text = String.Empty
        Finally
            Cursor = Cursors.Default
        End Try

        'Select Default Enquiry Source to web enquiry
        LoadForm()
        ' Set after LoadForm, because LoadForm refills the source combo. The index change also
        ' fires the source handler, which reloads the detail combo.
        cboEnquirySource.SelectedIndex = 5
        ' When the domain code is unknown, the details box stays empty.
        theWebDomain = Globals.theSystem.GetWebDomain(WebEnquiry.DomainCode)
        If Not theWebDomain Is Nothing Then
            txtDetails.Text = theWebDomain.URL
        End If

        tbcProspect.TabPages.Remove(tbpFollowUpitems)
        btnAdd.Enabled = False
        btnSelect.Enabled = False
        dgFollowUpItem.Enabled = False
        txtUsername.SelectAll()
        txtUsername.Focus()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Edit mode. Copies the stored prospect into the fields, restores the tour and notes, and
    ''' binds the follow-up items to the grid. The username is kept out of the tab order.
    ''' </summary>
    Friend Shadows Sub ShowEdit(ByVal Prospect As OTIISSystemLib.Prospect)
        CurrentMode = Mode.Edit

        ' Stored first, because LoadSalutation and every loader in LoadForm read _Prospect in edit
        ' mode.
        _Prospect = Prospect
        txtUsername.TabStop = False
        txtDetails.Text = String.Empty
        With _Prospect
            LoadSalutation()
            txtCompanyName.Text = .CompanyName
            txtUsername.Text = .Username
            txtEmail.Text = .Email
            txtMobile.Text = .Mobile
            txtPhoneNo.Text = .Phone
            txtPostCode.Text = .PostCode
            txtAddressLine3.Text = .Address
            txtAddressLine2.Text = .City
            txtAddressLine1.Text = .Country
            txtFirstName.Text = .Firstname
            txtLastname.Text = .Lastname

            If .BookedTour Is Nothing Then

                LoadBookTourTime(Today.AddDays(1).Date.AddHours(10))
                chkTourBooked.Checked = False
                ' Placeholder note, replaced just below when the prospect has notes of its own.
                rtxtNote.Text = "Not yet organised"
            Else
                chkTourBooked.Checked = True
                ' MinDate is set before Value so that the picker accepts a past tour date.
                If .BookedTour.TourDateTime < Now Then
                    dtpBookTourDate.MinDate = .BookedTour.TourDateTime.Date.AddDays(-1)
                Else
                    dtpBookTourDate.MinDate = Today
                End If
                dtpBookTourDate.Value = .BookedTour.TourDateTime
                LoadBookTourTime(.BookedTour.TourDateTime)
            End If

            If .Notes <> String.Empty Then
                rtxtNote.Text = .Notes
            End If

            txtComments.Text = .CommentsFromEnquiry
            If .AssignTo Is Nothing Then
                txtUserAssigned.Text = String.Empty
            Else
                ' LoadAssignedUser, called from LoadForm, later rewrites this box as first name,
                ' last name and username.
                txtUserAssigned.Text = .AssignTo.Username
            End If

            If Not .isNoOfPeopleNull Then
                txtNoOfPeople.Text = .NoOfPeople
            Else
                txtNoOfPeople.Text = String.Empty
            End If
        End With

        LoadForm()

        ' Set after LoadForm, because loading the source combos fires handlers that can clear
        ' txtDetails.
        txtDetails.Text = _Prospect.EnquirySourceNote

        ' Kept in theView so btnSelect_Click can map a grid row back to its follow-up item.
        theView = _Prospect.GetAllProspectFollowUpItems
        dgFollowUpItem.DataSource = theView
        txtCompanyName.SelectAll()
        txtCompanyName.Focus()

        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills every combo and radio group for the current mode. Each combo loader clears its combo
    ''' first, so repeated calls do not stack items.
    ''' </summary>
    Private Sub LoadForm()
        LoadSite()
        LoadTerm()
        LoadProspectType()
        LoadBusinessType()
        LoadLanguage()
        LoadStatus()
        LoadAssignedUser()
        LoadFreeTrial()
        ' Selecting the source here triggers the detail combo load through
        ' cboEnquirySource_SelectedIndexChanged.
        LoadEnquriySource()
        LoadStartDate()


        ' Rebuilds the status panel on each call, replacing the previous one.
        LoadColorPanel()
        StatusBarPanel1.Text = String.Empty
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub
#End Region

#Region " User Control "

    ''' <summary>
    ''' Opens the user picker with an empty filter. On OK it shows the choice as "First Last
    ''' (username)", the same layout LoadAssignedUser uses, and keeps the user for validation and
    ''' saving. The picker is disposed whichever button closed it.
    ''' </summary>
    Private Sub btnSearchUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchUser.Click
        Dim frmSelectUser As New frmSelectUser
        Dim theUser As OTIISSystemLib.User

        frmSelectUser.ShowUserDialog(String.Empty)

        If frmSelectUser.DialogResult = DialogResult.OK Then
            theUser = frmSelectUser.SelectedUser
            txtUserAssigned.Text = String.Format("{0} {1} ({2})", theUser.Firstname, theUser.Lastname, theUser.Username)
            theUser = Nothing
            _User = frmSelectUser.SelectedUser
        End If
        frmSelectUser.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

#Region " Follow Up Items "

    ''' <summary>
    ''' Opens the highlighted follow-up item in its own form under this form's MDI parent. Nothing
    ''' happens when the grid has no current row.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim frmProspectFollowUpItem As frmProspectFollowUpItem

        If dgFollowUpItem.CurrentRowIndex > -1 Then
            frmProspectFollowUpItem = New frmProspectFollowUpItem
            frmProspectFollowUpItem.MdiParent = Me.MdiParent
            frmProspectFollowUpItem.ShowEdit(_Prospect.GetProspectFollowUpItems(theView, dgFollowUpItem.CurrentRowIndex))
        End If
    End Sub

    ''' <summary>
    ''' Opens a blank follow-up item form for the prospect being edited.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmProspectFollowUpItem As New frmProspectFollowUpItem

        frmProspectFollowUpItem.MdiParent = Me.MdiParent
        frmProspectFollowUpItem.ShowAdd(_Prospect)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' Selects the whole row whenever the current cell moves, so the highlighted row matches the
    ''' row btnSelect_Click will open.
    ''' </summary>
    Private Sub dgFollowUpItem_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFollowUpItem.CurrentCellChanged
        If dgFollowUpItem.CurrentRowIndex > -1 Then
            dgFollowUpItem.Select(dgFollowUpItem.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' The tour date and time can be edited only while a tour is booked; the list background
    ''' changes colour to show this.
    ''' </summary>
    Private Sub chkTourBooked_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTourBooked.CheckedChanged
        dtpBookTourDate.Enabled = chkTourBooked.Checked
        dlstStartTime.Enabled = chkTourBooked.Checked

        If chkTourBooked.Checked Then
            dlstStartTime.BackColor = SystemColors.Window
        Else
            dlstStartTime.BackColor = SystemColors.Control
        End If
    End Sub

    ''' <summary>
    ''' A real selection rebuilds the detail combo. With no selection, the detail combo is reset to
    ''' its first item and disabled.
    ''' </summary>
    Private Sub cboEnquirySource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEnquirySource.SelectedIndexChanged
        If cboEnquirySource.SelectedIndex > -1 Then
            LoadEnquriySourceDetail()
        Else
            cboEnquirySourceDetail.SelectedIndex = 0
            cboEnquirySourceDetail.Enabled = False
        End If
    End Sub

    'Update/Remove textbox details and other parts when this happens 
    Private Sub cboEnquirySourceDetail_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEnquirySourceDetail.SelectedIndexChanged
        ' Three cases. With no source, both detail controls are disabled and the text is cleared.
        ' A source without details disables the combo but allows free text. A source with details
        ' enables the combo, and enables the text box only when the chosen detail has
        ' DetailAvailable; otherwise the text box is cleared and disabled.
        If SelectedProspectEnquirySource Is Nothing Then
            cboEnquirySourceDetail.Enabled = False
            txtDetails.Text = String.Empty
            txtDetails.Enabled = False
        ElseIf Not SelectedProspectEnquirySource.HasDetail Then
            cboEnquirySourceDetail.Enabled = False
            txtDetails.Enabled = True
        Else
            If Not SelectedProspectEnquirySourceDetail Is Nothing AndAlso SelectedProspectEnquirySourceDetail.DetailAvailable Then
                cboEnquirySourceDetail.Enabled = True
                txtDetails.Enabled = True
            Else
                cboEnquirySourceDetail.Enabled = True
                txtDetails.Text = String.Empty
                txtDetails.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by all three start-date radios; the date picker can be used only for a specific date.
    ''' </summary>
    Private Sub rbnStartDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnSpecificDate.CheckedChanged, rbtnUnsure.CheckedChanged, rbtnImmediately.CheckedChanged
        If rbnSpecificDate.Checked Then
            DTStartingDate.Enabled = True
        Else
            DTStartingDate.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checks the inputs in a fixed order and stops at the first failure, writing its message to
    ''' sbpProspect and focusing the control at fault. True means every check passed. Username and
    ''' site are checked only in add mode, since edit mode does not change them.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        Dim EnterValidFullNameMsg As String = "Please enter a valid first name and surname"
        Dim SelectProspectTypeMsg As String = "Please select a type of prospect"
        Dim EnterCompanyNameMsg As String = "Please enter a valid company name"
        Dim EnterEmailMsg As String = "Please enter a valid email address"
        Dim EnterPhoneMsg As String = "Please only enter a numeric value. e.g. '-', is not required."
        Dim EnterMobileMsg As String = "Please only enter a numeric value. e.g. '-' is not required."
        Dim EnterValidAccountMsg As String = "Please enter a valid username name"
        Dim EnterValidAccountExistMsg As String = "Sorry, the username you entered already exists. Please enter another account name"
        Dim SelectBusinessCatergory As String = "Please select a business category"
        Dim SelectLanguage As String = "please select language"
        Dim SelectTitleMsg As String = "Please select Title"
        Dim SelectSiteMsg As String = "Please select Site"
        Dim EnterEnquirySourceDetail As String = "Please enter enquiry source detail"
        Dim SelectEnquirySource = "Please select an enquiry source"
        Dim SelectSourceDetail = "Please select an enquiry source"

        Dim SelectStartDateid = "Please select an approx start date"

        ' Phone and mobile use different patterns. The mobile pattern accepts only 5 to 20 digits,
        ' so "0412 345" fails on the space.
        Dim regPhoneFormat As Regex = New Regex("^[0-9]*${5,20}")
        Dim regEmailFormat As Regex = New Regex("^[_a-zA-Z0-9-]+(\.[_a-zA-Z0-9-]+)*@[a-zA-Z0-9-]+(\.[a-zA-Z0-9-]+)*(\.[a-zA-Z]{2,})$")
        Dim regUsernameFormat As Regex = New Regex("^[a-zA-Z0-9.]*${6,20}")
        Dim regPhoneNoFormat As Regex = New Regex("^[0-9]{5,20}$")
        Dim regFirstNameFormat As Regex = New Regex("[a-zA-Z]")
        Dim regLastNameFormat As Regex = New Regex("[a-zA-Z]")
        Dim regPostCodeFormat As Regex = New Regex("[a-zA-Z]*(\d{1,10})(-\d{1,10})?$")


        Dim regPhoneNoFormatMatch As Match = regPhoneFormat.Match(txtPhoneNo.Text)
        Dim regEmailFormatMatch As Match = regEmailFormat.Match(txtEmail.Text)
        Dim regUsernameFormatMatch As Match = regUsernameFormat.Match(txtUsername.Text)
        Dim regPhoneMobileFormatMatch As Match = regPhoneNoFormat.Match(txtMobile.Text)
        Dim regFirstNameFormatMatch As Match = regFirstNameFormat.Match(txtFirstName.Text)
        Dim regLastNameFormatMatch As Match = regLastNameFormat.Match(txtLastname.Text)
        Dim regPostCodeFormatMatch As Match = regPostCodeFormat.Match(txtPostCode.Text)

        StatusBarPanel1.Text = String.Empty

        If CurrentMode = Mode.Add Then
            ' Length is checked apart from the pattern and must be 6 to 20 characters.
            If txtUsername.Text.Length < 6 Or txtUsername.Text.Length > 20 Or Not regUsernameFormatMatch.Success Then
                sbpProspect.Text = EnterValidAccountMsg
                txtUsername.SelectAll()
                txtUsername.Focus()
                Return False
            Else
                ' The trimmed name is checked against existing accounts by the system library; a
                ' name already taken stops validation here.
                If Not OTIISSystemLib.OTIISSystem.ValidateUsername(txtUsername.Text.Trim) Then
                    sbpProspect.Text = EnterValidAccountExistMsg
                    txtUsername.SelectAll()
                    txtUsername.Focus()
                    Return False
                End If
            End If

            If SelectedSite Is Nothing Then
                sbpProspect.Text = SelectSiteMsg
                cboSite.SelectAll()
                cboSite.Focus()
                Return False
            End If
        End If

        ' _User comes from the search dialog or, in edit mode, from LoadAssignedUser.
        If SelectedUser Is Nothing Then
            sbpProspect.Text = "Please assign the Obretro Team member for this enquiry"
            txtUserAssigned.SelectAll()
            Me.btnSearchUser.Focus()
            Return False

        End If

        ' -1 is the value SelectedProspectType returns when neither office radio is checked.
        If SelectedProspectType = -1 Then
            sbpProspect.Text = SelectProspectTypeMsg
            rbtnOffice.Focus()
            rbtnOffice.Checked = False
            Return False

        End If


        ' Index 0 counts as no title chosen, so a real title must be at index 1 or later.
        If cboTitle.SelectedIndex <= 0 Then
            sbpProspect.Text = SelectTitleMsg
            cboTitle.SelectAll()
            cboTitle.Focus()
            Return False
        End If

        If txtFirstName.Text.Trim = String.Empty Then
            sbpProspect.Text = EnterValidFullNameMsg
            txtFirstName.SelectAll()
            txtFirstName.Focus()
            Return False
        End If

        If txtLastname.Text.Trim = String.Empty Then
            sbpProspect.Text = EnterValidFullNameMsg
            txtLastname.SelectAll()
            txtLastname.Focus()
            Return False
        End If

        If txtCompanyName.Text.Trim = String.Empty Then
            sbpProspect.Text = EnterCompanyNameMsg
            txtCompanyName.SelectAll()
            txtCompanyName.Focus()
            Return False
        End If

        If SelectedLanguage Is Nothing Then
            sbpProspect.Text = SelectLanguage
            cboLanguage.SelectAll()
            cboLanguage.Focus()
            Return False
        End If

        If txtMobile.Text = String.Empty Or Not regPhoneMobileFormatMatch.Success Then
            sbpProspect.Text = EnterMobileMsg
            txtMobile.SelectAll()
            txtMobile.Focus()
            Return False
        End If

        ' Rejects a phone entry with fewer than five trimmed characters or one that fails
        ' regPhoneFormat.
        If (txtPhoneNo.Text.Trim.Length < 5 Or Not regPhoneNoFormatMatch.Success) Then
            sbpProspect.Text = EnterPhoneMsg
            txtPhoneNo.SelectAll()
            txtPhoneNo.Focus()
            Return False
        End If

        If txtEmail.Text.Trim = String.Empty Or Not regEmailFormatMatch.Success Then
            sbpProspect.Text = EnterEmailMsg
            txtEmail.SelectAll()
            txtEmail.Focus()
            Return False
        End If

        If SelectedIndustry Is Nothing Then
            sbpProspect.Text = SelectBusinessCatergory
            cboBusinessType.Focus()
            Return False
        End If

        'Start date validation
        If Not rbnSpecificDate.Checked Then
            ' Fails only when none of the three start-date radios is checked. This can happen in
            ' add mode, because LoadStartDate does not set them there.
            If Not rbtnImmediately.Checked Then

                If Not rbtnUnsure.Checked Then
                    sbpProspect.Text = SelectStartDateid
                    rbnSpecificDate.Focus()
                    rbnSpecificDate.Checked = False
                    Return False

                End If

            End If
        End If

        ' The username is lowercased here, before the enquiry-source checks, so it changes even if
        ' one of those checks then fails.
        txtUsername.Text = txtUsername.Text.ToLower

        ' A source must be chosen; the checks after this one depend on it.
        If SelectedProspectEnquirySource Is Nothing Then
            sbpProspect.Text = SelectSourceDetail
            cboEnquirySource.Focus()
            Return False
        End If

        If Not SelectedProspectEnquirySource Is Nothing Then
            If Not SelectedProspectEnquirySourceDetail Is Nothing Then
                ' A detail that demands text cannot be saved with an empty details box.
                If SelectedProspectEnquirySourceDetail.DetailRequired AndAlso txtDetails.Text = String.Empty Then
                    sbpProspect.Text = EnterEnquirySourceDetail
                    txtDetails.SelectAll()
                    txtDetails.Focus()
                    Return False
                End If
            End If

            ' Free text is required when the box is open and no detail item is chosen, which is
            ' the case for sources without detail lists.
            If ((txtDetails.Enabled) AndAlso (SelectedProspectEnquirySourceDetail Is Nothing AndAlso txtDetails.Text = String.Empty)) Then
                sbpProspect.Text = EnterEnquirySourceDetail
                txtDetails.SelectAll()
                txtDetails.Focus()
                Return False
            End If

            ' With the box disabled and the detail combo still on its placeholder, the user is
            ' sent to choose a detail.
            If Not txtDetails.Enabled Then
                If SelectedProspectEnquirySourceDetail Is Nothing Then
                    sbpProspect.Text = SelectEnquirySource
                    cboEnquirySourceDetail.SelectAll()
                    cboEnquirySourceDetail.Focus()
                    Return False
                End If
            End If
        End If

        Return True
    End Function


    ''' <summary>
    ''' Returns True as soon as any character passes IsNumeric, and False for an empty string; for
    ''' example, "Suite 4" gives True.
    ''' </summary>
    Private Function StrContainNumeric(ByVal str As String) As Boolean
        Dim c As Char() = str.ToCharArray
        Dim i As Integer
        For i = 0 To c.Length - 1
            If IsNumeric(c(i)) Then
                Return True
            End If
        Next i
        Return False
    End Function

    ''' <summary>
    ''' Builds a new prospect from the form on the selected site, using the web-enquiry overload
    ''' when the form was seeded from one, and saves it with Update. It assumes ValidateEntry
    ''' passed, since SelectedSite and SelectedIndustry are used without checks. A failed save is
    ''' logged and reported in a message box, not rethrown.
    ''' </summary>
    Private Sub AddProspect()
        Dim theProspect As OTIISSystemLib.NewProspect

        If MyWebEnquiry Is Nothing Then
            theProspect = SelectedSite.GetNewProspectObject(txtUsername.Text.ToLower, SelectedUser)
        Else
            theProspect = SelectedSite.GetNewProspectObject(MyWebEnquiry, txtUsername.Text.ToLower, SelectedUser)
        End If


        With theProspect
            .Language = SelectedLanguage
            .Address = txtAddressLine3.Text
            .City = txtAddressLine2.Text
            .Country = txtAddressLine1.Text
            .AltCompanyName = txtCompanyName.Text
            .AltFirstName = txtFirstName.Text
            .AltLastName = txtLastname.Text
            .BusinessTypeID = SelectedIndustry.IndustryID
            .Email = txtEmail.Text
            .Mobile = txtMobile.Text
            .PostCode = txtPostCode.Text
            .Salutation = cboTitle.SelectedItem
            .Telephone = txtPhoneNo.Text
            .ProspectType = SelectedProspectType
            If chkTourBooked.Checked Then
                ' BookTourDateTime combines the picker's day with the time chosen in the list.
                .AddBookTour(BookTourDateTime, String.Empty)
            End If
            .Notes = rtxtNote.Text
            .EnquiryStatus = SelectedStatus
            If Not SelectedProspectEnquirySource Is Nothing Then
                .AddProspectClientEnquirySource(SelectedProspectEnquirySource, SelectedProspectEnquirySourceDetail, txtDetails.Text)
            End If


            'Add lease information
            Dim lSize As String = String.Empty
            ' Lease values stay Nothing or empty when not given, and lSDate keeps Date's default
            ' unless a specific date is chosen.
            Dim lSDID As Int32? = Nothing
            Dim lSDate As Date = Nothing
            Dim lTerm As Int32? = Nothing

            If txtNoOfPeople.Text.Trim.Length > 0 Then
                lSize = txtNoOfPeople.Text
            End If

            If cboLeaseTerm.SelectedIndex > 0 Then
                ' Term items are the integers 1 to 24 after the placeholder, so the index equals
                ' the stored term.
                lTerm = cboLeaseTerm.SelectedItem
            End If

            If rbnSpecificDate.Checked Then
                lSDID = StartingDateID.SpecifiedDate
                lSDate = DTStartingDate.Value
            ElseIf rbtnImmediately.Checked Then
                lSDID = StartingDateID.Immediately
            ElseIf rbtnUnsure.Checked Then
                lSDID = StartingDateID.Unsure
            End If
            .AddProspectLease(lSize, lTerm, lSDID, lSDate)

        End With


        Try
            theProspect.Update()

            OTIISMessageBox.Show("New opportunity has been created sucessfully.", "New Opportunity", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Catch ex As Exception
            LogErr(ex.ToString)

            OTIISMessageBox.Show("Network issue prevent to create new opportunity." & vbNewLine & "Please contact your local support.", "Error in creating opportunity", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the contact, address, language, title and business type fields back onto the edited
    ''' prospect and saves them with UpdateDetails. A failure is logged and shown rather than
    ''' rethrown, and the wait cursor is restored in every case.
    ''' </summary>
    Private Sub UpdateProspect()
        Try
            Cursor = Cursors.WaitCursor
            With _Prospect
                .MyLanguage = SelectedLanguage
                .Address = txtAddressLine3.Text
                .City = txtAddressLine2.Text
                .Country = txtAddressLine1.Text
                .CompanyName = txtCompanyName.Text
                .Firstname = txtFirstName.Text
                .Lastname = txtLastname.Text
                .BusinessType = SelectedIndustry
                .Email = txtEmail.Text
                .Mobile = txtMobile.Text
                .PostCode = txtPostCode.Text
                .Salutation = cboTitle.SelectedItem
                .Phone = txtPhoneNo.Text
            End With
            _Prospect.UpdateDetails()
            OTIISMessageBox.Show("Opportunity data has been updated.", "Opportunity Notes", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            LogErr(ex.ToString)

            OTIISMessageBox.Show("Failed to update opportunity data.", "Error in updating opportunity Details", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#Region " Load Controls "

    ''' <summary>
    ''' Reads the date stored at the list's selected index, so a selection is needed; an index of -1
    ''' would be out of range for the ArrayList.
    ''' </summary>
    Private ReadOnly Property SelectedBookTourTime() As Date
        Get
            Return CType(_StartTimeList(dlstStartTime.SelectedIndex), Date)
        End Get
    End Property

    ''' <summary>
    ''' Takes the picker's day and adds only the hour and minute of the selected list time, so the
    ''' list entry's own date is ignored. Picking "14:30" gives the picker's day at 14:30.
    ''' </summary>
    Private ReadOnly Property BookTourDateTime() As Date
        Get
            Dim theDateTime As Date
            theDateTime = dtpBookTourDate.Value
            theDateTime = theDateTime.Date
            theDateTime = theDateTime.AddHours(SelectedBookTourTime.Hour)
            Return theDateTime.AddMinutes(SelectedBookTourTime.Minute)
        End Get
    End Property

    ''' <summary>
    ''' Builds 145 time strings in ten-minute steps going backwards from midnight of StartTime's
    ''' day: 00:00, 23:50, 23:40, down to 00:10 and a second 00:00. Each is paired with its date in
    ''' _StartTimeList, so "14:30" lands at index 57, being 570 minutes before midnight. It then
    ''' preselects StartTime's hour and minute; a time off the ten-minute grid, such as 10:05, has
    ''' no matching item.
    ''' </summary>
    Private Sub LoadBookTourTime(ByVal StartTime As Date)
        Dim theDateTime As Date

        theDateTime = StartTime.Date
        _StartTimeList = New ArrayList

        For c As Integer = 144 To 0 Step -1
            dlstStartTime.Items.Add(Format(theDateTime.Hour, "00") & ":" & Format(theDateTime.Minute, "00"))
            _StartTimeList.Add(theDateTime)
            theDateTime = theDateTime.AddMinutes(-10)
        Next

        dlstStartTime.SelectedItem = Format(StartTime.Hour, "00") & ":" & Format(StartTime.Minute, "00")
    End Sub

    ''' <summary>
    ''' Adds the placeholder, then the active sites in list order, which SelectedSite relies on.
    ''' Preselects the prospect's site when editing, otherwise the current site.
    ''' </summary>
    Private Sub LoadSite()
        Dim theSite As OTIISSystemLib.Site

        cboSite.Items.Clear()
        cboSite.Items.Add("- Please select -")

        For Each theSite In Globals.theSystem.ActiveSites
            cboSite.Items.Add(theSite.Description)
        Next

        cboSite.SelectedIndex = 0

        If Not _Prospect Is Nothing Then
            cboSite.SelectedItem = _Prospect.Site.Description
        Else
            cboSite.SelectedItem = Globals.CurrentSite.Description
        End If

    End Sub

    ''' <summary>
    ''' Adds the placeholder, then the business types in list order. In edit mode the stored
    ''' business type, when there is one, is selected by description.
    ''' </summary>
    Private Sub LoadBusinessType()
        Dim BusinessType As OTIISSystemLib.BusinesssType

        cboBusinessType.Items.Clear()
        cboBusinessType.Items.Add("- Please select -")

        For Each BusinessType In Globals.theSystem.BusinessTypeList
            cboBusinessType.Items.Add(BusinessType.Description)
        Next

        cboBusinessType.SelectedIndex = 0

        If Not _Prospect Is Nothing Then
            If Not _Prospect.BusinessType Is Nothing Then
                cboBusinessType.SelectedItem = _Prospect.BusinessType.Description
            End If
        End If
    End Sub

    ''' <summary>
    ''' In add mode without a web enquiry, both radios are left as they are. Otherwise the web
    ''' enquiry's interest, or in edit mode the stored type, checks the matching radio; any other
    ''' value checks neither.
    ''' </summary>
    Private Sub LoadProspectType()
        If CurrentMode = Mode.Add Then
            If MyWebEnquiry Is Nothing Then
                Exit Sub
            End If
        End If

        If Not MyWebEnquiry Is Nothing Then
            If MyWebEnquiry.MyInterest = OTIISSystemLib.OTIISEnquiryType.SERVICED_OFFICE Then
                rbtnOffice.Checked = True
            ElseIf MyWebEnquiry.MyInterest = OTIISSystemLib.OTIISEnquiryType.VIRTUAL_OFFICE Then
                rbtnVirtual.Checked = True
            End If
        Else
            If _Prospect.ProspectType = OTIISSystemLib.OTIISEnquiryType.SERVICED_OFFICE Then
                rbtnOffice.Checked = True
            ElseIf _Prospect.ProspectType = OTIISSystemLib.OTIISEnquiryType.VIRTUAL_OFFICE Then
                rbtnVirtual.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty in add mode. In edit mode it shows the stored assignee as "First Last (username)",
    ''' where format argument 0 is the username. It also copies the assignee into _User so
    ''' validation passes without searching again.
    ''' </summary>
    Private Sub LoadAssignedUser()

        txtUserAssigned.Text = String.Empty

        If CurrentMode = Mode.Add Then
            txtUserAssigned.Text = String.Empty
            Exit Sub
        End If

        If _Prospect.AssignTo Is Nothing Then
            txtUserAssigned.Text = String.Empty
        Else
            txtUserAssigned.Text = String.Format("{1} {2} ({0})", _Prospect.AssignTo.Username, _Prospect.AssignTo.Firstname, _Prospect.AssignTo.Lastname)
            _User = _Prospect.AssignTo
        End If
    End Sub

    ''' <summary>
    ''' No placeholder here: index 0 is a real language, so add mode defaults to the first one.
    ''' </summary>
    Private Sub LoadLanguage()
        Dim Language As OTIISSystemLib.Language

        cboLanguage.Items.Clear()

        For Each Language In Globals.theSystem.Languages
            cboLanguage.Items.Add(Language.LanguageName)
        Next

        cboLanguage.SelectedIndex = 0

        If CurrentMode = Mode.Edit Then
            cboLanguage.SelectedItem = _Prospect.MyLanguage.LanguageName
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the languages: the first status is the add-mode default.
    ''' </summary>
    Private Sub LoadStatus()
        Dim EnquiryStatus As OTIISSystemLib.EnquiryStatus

        cboStatus.Items.Clear()

        For Each EnquiryStatus In Globals.theSystem.EnquiryStatusList
            cboStatus.Items.Add(EnquiryStatus.Description)
        Next
        cboStatus.SelectedIndex = 0

        If CurrentMode = Mode.Edit Then
            cboStatus.SelectedItem = _Prospect.EnquiryStatus.Description
        End If

    End Sub

    ''' <summary>
    ''' Add mode resets the title to its first item, which ValidateEntry treats as unselected.
    ''' </summary>
    Private Sub LoadSalutation()
        If CurrentMode = Mode.Add Then
            cboTitle.SelectedIndex = 0
        ElseIf CurrentMode = Mode.Edit Then
            cboTitle.SelectedItem = _Prospect.Salutation
        End If

    End Sub

    ''' <summary>
    ''' Shows "N/A" for all three trial fields in add mode. In edit mode it does the same for any
    ''' stored value equal to the empty string.
    ''' </summary>
    Private Sub LoadFreeTrial()
        If CurrentMode = Mode.Add Then
            txtTrialSite.Text = "N/A"
            txtTrialExpiryDate.Text = "N/A"
            txtTrialStatus.Text = "N/A"
        Else
            txtTrialSite.Text = IIf(String.Empty.Equals(_Prospect.ExtSiteName), "N/A", _Prospect.ExtSiteName)
            txtTrialExpiryDate.Text = IIf(String.Empty.Equals(_Prospect.FreeTrialExpiryDate), "N/A", _Prospect.FreeTrialExpiryDate)
            txtTrialStatus.Text = IIf(String.Empty.Equals(_Prospect.FreeTrialStatus), "N/A", _Prospect.FreeTrialStatus)
        End If

    End Sub

    ''' <summary>
    ''' The placeholder sits at index 0, so the counter starts at 1 to track each source's combo
    ''' index. In edit mode the source whose ID matches the prospect's is remembered and selected
    ''' after the loop.
    ''' </summary>
    Private Sub LoadEnquriySource()
        Dim theEnquiryIndex As Integer = 1
        Dim theSelectedID As Integer = 0

        cboEnquirySource.Items.Clear()
        cboEnquirySource.Items.Add("-Please select-")
        Dim theProspectEnquirySource As OTIISSystemLib.ProspectEnquirySource

        For Each theProspectEnquirySource In Globals.theSystem.ProspectEnquirySourceList
            cboEnquirySource.Items.Add(theProspectEnquirySource.Description)

            If (CurrentMode = Mode.Edit) Then
                If theProspectEnquirySource.EnquirySourceID = _Prospect.EnquirySourceID Then
                    theSelectedID = theEnquiryIndex
                End If
            End If
            theEnquiryIndex += 1
        Next

        If (cboEnquirySource.Items.Count > 0) Then
            cboEnquirySource.SelectedIndex = 0

            If theSelectedID > 0 Then
                ' This second assignment fires the change handler, which loads the detail list for
                ' the stored source.
                cboEnquirySource.SelectedIndex = theSelectedID
            End If
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the detail combo for the selected source. It holds only the placeholder when there
    ''' is no source or the source has no details. Otherwise it lists the source's details in order
    ''' and, in edit mode, preselects the one whose source and detail IDs both match the prospect.
    ''' </summary>
    Private Sub LoadEnquriySourceDetail()
        Dim SelectedID As Integer = 0
        Dim theEnquiryIndex As Integer = 1

        cboEnquirySourceDetail.Items.Clear()
        cboEnquirySourceDetail.Items.Add("- Please select -")

        If SelectedProspectEnquirySource Is Nothing Then
            cboEnquirySourceDetail.SelectedIndex = 0
            Exit Sub
        End If

        If SelectedProspectEnquirySource.HasDetail = True Then
            cboEnquirySourceDetail.Enabled = True

            Dim theEnquirySourceDetail As OTIISSystemLib.ProspectEnquirySourceDetail
            'Fill Combo with Details Available
            For Each theEnquirySourceDetail In SelectedProspectEnquirySource.GetProspectEnquirySoruceDetailList
                cboEnquirySourceDetail.Items.Add(theEnquirySourceDetail.Description)
                If (CurrentMode = Mode.Edit AndAlso _Prospect.EnquirySourceID = theEnquirySourceDetail.EnquirySourceID AndAlso _Prospect.EnquirySourceDetailID = theEnquirySourceDetail.EnquirySourceDetailID) Then
                    SelectedID = theEnquiryIndex
                End If
                theEnquiryIndex += 1
            Next

        End If

        If cboEnquirySourceDetail.Items.Count > 0 Then
            cboEnquirySourceDetail.SelectedIndex = 0

            If SelectedID > 0 Then
                cboEnquirySourceDetail.SelectedIndex = SelectedID
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the placeholder, then the integers 1 to 24. In edit mode the stored term is selected by
    ''' value; otherwise the placeholder is selected.
    ''' </summary>
    Private Sub LoadTerm()
        Dim cnt As Integer
        cboLeaseTerm.Items.Clear()
        cboLeaseTerm.Items.Add("- Please select -")
        For cnt = 1 To 24
            cboLeaseTerm.Items.Add(cnt)
        Next cnt
        If CurrentMode = Mode.Edit Then
            If Not _Prospect.IsLeaseTermNull Then
                cboLeaseTerm.SelectedItem = _Prospect.LeaseTerm
            Else
                cboLeaseTerm.SelectedIndex = 0
            End If
        Else
            cboLeaseTerm.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Edit mode only. Checks the radio for the stored start-date ID and shows the stored date for
    ''' a specific date, or today otherwise; any ID other than 0 or 1 is treated as a specific date.
    ''' Add mode and a null ID leave the radios untouched.
    ''' </summary>
    Private Sub LoadStartDate()
        If CurrentMode = Mode.Edit Then
            If Not _Prospect.IsStartingDateIDNull Then
                If _Prospect.StartingDateID = StartingDateID.Unsure Then
                    rbtnUnsure.Checked = True
                    DTStartingDate.Value = Today
                ElseIf _Prospect.StartingDateID = StartingDateID.Immediately Then
                    rbtnImmediately.Checked = True
                    DTStartingDate.Value = Today
                Else
                    rbnSpecificDate.Checked = True
                    DTStartingDate.Value = _Prospect.StartingDate
                End If
            End If
        End If
    End Sub

#End Region
End Class
