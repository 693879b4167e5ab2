' Lets the user search the credentials of client contacts, Obretro team users or prospect users,
' narrow the results by site and client type, and then either return the chosen record to the
' caller or open it in a detail form. The type combo picks which search runs. Each search stores
' its view in its own field, binds it to the grid and sets CurrentMode, which ApplyFilter and the
' OK and View buttons then use to pick the view to read. The site and client type combos hold a
' "Show All" entry at index 0, so their lookup lists are offset by one. Callers open the form
' either modally with ShowClientCredential and read the Selected properties after an OK result, or
' modelessly with ShowViewOnly.
Option Strict On
Imports OTIISSystemLib

Public Class frmSearchClientCredential
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
#End Region

	''' <summary>
	''' Last search result for each person type; each stays Nothing until its own search succeeds,
	''' and is kept while another type is shown.
	''' </summary>
	Private theView As ClientCredentialView
	Private theObretroView As ObretroCredentialView
	Private theProspectView As ProspectCredentialView
	''' <summary>
	''' Record picked by OK or View; only the field matching CurrentMode is set on each click, and
	''' the others keep earlier values.
	''' </summary>
	Private _Contact As Contact
	Private _User As User
	Private _Prospect As ProspectUser
    ''' <summary>
    ''' These lists run parallel to the combo items but are shifted by one, because combo index 0 is
    ''' "Show All".
    ''' </summary>
    Private _ClientTypeList As ArrayList
    Private _SiteList As ArrayList

    ''' <summary>
    ''' Set by the Show methods and replaced by every successful search; ApplyFilter, OK and View
    ''' branch on it.
    ''' </summary>
    Friend CurrentMode As Mode

    Friend Enum Mode
        SelectClientUser
        SelectObretroUser
        SelectPropsectUser
        ViewOnly
    End Enum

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

    Friend ReadOnly Property SelectedProspect() As ProspectUser
        Get
            Return _Prospect
        End Get
    End Property

	''' <summary>
	''' Example: SelectedIndex 3 maps to list item 2, while index 0 ("Show All") or -1 gives
	''' Nothing, meaning no client type filter.
	''' </summary>
	Private ReadOnly Property SelectedClientType() As ClientType
		Get
			If cboClientType.SelectedIndex <= 0 Then Return Nothing
			Return CType(_ClientTypeList.Item(cboClientType.SelectedIndex - 1), ClientType)
		End Get
	End Property

    Private ReadOnly Property SelectedSite() As Site
        Get
            If cboSite.SelectedIndex <= 0 Then Return Nothing
            Return CType(_SiteList.Item(cboSite.SelectedIndex - 1), Site)
        End Get
    End Property

    ''' <summary>
    ''' The mode is set before LoadType because LoadType enables OK from it. The focus steps come
    ''' before ShowDialog because ShowDialog blocks until the form closes. No search runs on open,
    ''' because the type index is already 0 when it is set again.
    ''' </summary>
    Friend Sub ShowClientCredential()
        CurrentMode = Mode.SelectClientUser
        txtCriteria.Text = "<Type Criteria Here>"
        StatusBarPanel1.Text = String.Empty
        LoadType()
        cboType.SelectedIndex = 0
        LoadClientTypeFilter()
        LoadSiteFilter()

        txtCriteria.SelectAll()
        txtCriteria.Focus()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The form is shown modeless, so the focus lines after Show run at once; OK is hidden, and
    ''' View is shown only to IT admins.
    ''' </summary>
    Friend Sub ShowViewOnly()
        CurrentMode = Mode.ViewOnly
        txtCriteria.Text = "<Type Criteria Here>"
        StatusBarPanel1.Text = String.Empty
        LoadClientTypeFilter()
        LoadSiteFilter()
        LoadType()
        btnOK.Visible = False
        btnView.Visible = Globals.CurrentUser.IsITAdmin
        Me.Show()


        txtCriteria.SelectAll()
        txtCriteria.Focus()
    End Sub

    ''' <summary>
    ''' The handler is attached only after the index is set to 0, so filling the list does not start
    ''' a search.
    ''' </summary>
    Private Sub LoadType()
        cboType.Items.Clear()
        cboType.Items.Add("- Client -")
        cboType.Items.Add("- Obretro Team -")
        cboType.Items.Add("- Prospect User -")
        cboType.SelectedIndex = 0
        btnOK.Enabled = (CurrentMode <> Mode.ViewOnly)

        AddHandler cboType.SelectedIndexChanged, AddressOf cboType_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Obretro team (index 1) disables the client type combo, whose value ApplyFilter does not pass
    ''' to that view; any change runs a new search of the chosen type with the current criteria.
    ''' </summary>
    Private Sub cboType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboType.SelectedIndex > -1 Then
            cboClientType.Enabled = (cboType.SelectedIndex <> 1)
            SearchCredentials()
        End If
    End Sub

    ''' <summary>
    ''' Setting index 0 at the end raises the Handles change event, which runs ApplyFilter; before
    ''' any search, that only writes a zero count.
    ''' </summary>
    Private Sub LoadClientTypeFilter()
        cboClientType.Items.Clear()
        cboClientType.Items.Add(" - Show All - ")
        _ClientTypeList = New ArrayList

        Dim i As Integer
        Dim theType As ClientType

        For i = 0 To Globals.theSystem.ClientTypeCount - 1
            theType = Globals.theSystem.GetClientType(i)
            _ClientTypeList.Add(theType)
            cboClientType.Items.Add(theType.Description)
        Next i

        cboClientType.SelectedIndex = 0

    End Sub

	Private Sub cboClientType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientType.SelectedIndexChanged
		ApplyFilter()
	End Sub

    ''' <summary>
    ''' Only active sites are listed, sorted by ArrayList.Sort, which relies on Site's IComparable
    ''' comparison; the combo always starts at "Show All".
    ''' </summary>
    Private Sub LoadSiteFilter()
        cboSite.Items.Clear()
        cboSite.Items.Add(" - Show All - ")
        _SiteList = New ArrayList

        Dim i As Integer
        Dim theSite As Site

        For i = 0 To Globals.theSystem.SiteCount - 1
            theSite = Globals.theSystem.GetSite(i)
            If theSite.ActiveSite Then
                _SiteList.Add(theSite)
            End If
		Next i
		_SiteList.Sort()
		For i = 0 To _SiteList.Count - 1
			theSite = CType(_SiteList.Item(i), Site)
			If theSite.SiteID = Globals.CurrentSite.SiteID Then
				Dim selectIndex As Integer = i + 1
			End If
			cboSite.Items.Add(theSite.SiteName)
		Next

        cboSite.SelectedIndex = 0
	End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        ApplyFilter()
    End Sub

    ''' <summary>
    ''' Selects the whole row of the current cell, so the highlighted row is the one OK and View
    ''' read through CurrentRowIndex.
    ''' </summary>
    Private Sub dgClientCredential_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientCredential.CurrentCellChanged
        If Me.dgClientCredential.CurrentRowIndex > -1 Then
            Me.dgClientCredential.Select(Me.dgClientCredential.CurrentRowIndex)
        End If
    End Sub

    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then
            SearchCredentials()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
		  SearchCredentials()
	End Sub

    ''' <summary>
    ''' CurrentMode is overwritten by each search, so after a search it follows the list being shown rather
    ''' than how the form was opened.
    ''' </summary>
    Private Sub SearchCredentials()
        ' An index of -1 matches no case, so nothing is searched.
        Select Case cboType.SelectedIndex
            Case 0 : SearchClientCredentials()
            Case 1 : SearchObretroCredentials()
            Case 2 : SearchProspectCredentials()
        End Select
    End Sub

	Private Sub SearchClientCredentials()
		' Trimmed criteria of three characters or fewer, empty included, need confirmation: "abc"
		' asks, "abcd" does not. The Return comes before Try, so the cursor has not yet changed.
		If txtCriteria.Text.Trim().Length <= 3 Then
			If OTIISMessageBox.Show("This search may take few minutes. Are you sure you wish to proceed?", _
			  "Globals User Search", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then Return
		End If
		Try
            Me.Cursor = Cursors.WaitCursor
            ' If this call throws, theView, the grid and CurrentMode keep their previous values,
            ' and the error is logged and shown.
            theView = Globals.theSystem.SearchClientCredential(txtCriteria.Text.Trim)
            Me.dgClientCredential.DataSource = theView
            CurrentMode = Mode.SelectClientUser
			' The count is taken before ApplyFilter narrows the rows by site and client type.
			StatusBarPanel1.Text = "No of user found:" & theView.Count
			ApplyFilter()
		Catch Ex As Exception
			Globals.LogErr(Ex.ToString())
			OTIISMessageBox.Show(Ex.Message, "Error in Globals Search", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		Finally
			Me.Cursor = Cursors.Default
		End Try
	End Sub

	Private Sub SearchObretroCredentials()
		' Same confirmation rule as the client search.
		If txtCriteria.Text.Trim().Length <= 3 Then
			If OTIISMessageBox.Show("This search may take few minutes. Are you sure you wish to proceed?", _
			  "Globals User Search", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then Return
		End If
		Try
            Me.Cursor = Cursors.WaitCursor
            theObretroView = Globals.theSystem.SearchObretroCredential(txtCriteria.Text.Trim)
            Me.dgClientCredential.DataSource = theObretroView
            ' Setting the mode here is what routes ApplyFilter, OK and View to theObretroView.
            CurrentMode = Mode.SelectObretroUser
			StatusBarPanel1.Text = "No of user found:" & theObretroView.Count
            ApplyFilter()
		Catch Ex As Exception
			Globals.LogErr(Ex.ToString())
			OTIISMessageBox.Show(Ex.Message, "Error in Globals Search", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		Finally
			Me.Cursor = Cursors.Default
		End Try
	End Sub

	Private Sub SearchProspectCredentials()
		If txtCriteria.Text.Trim().Length <= 3 Then
			If OTIISMessageBox.Show("This search may take few minutes. Are you sure you wish to proceed?", _
			  "Globals User Search", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then Return
		End If
		Try
            Me.Cursor = Cursors.WaitCursor
            theProspectView = Globals.theSystem.SearchProspectCredential(txtCriteria.Text.Trim)
            Me.dgClientCredential.DataSource = theProspectView
            ' Setting the mode here routes ApplyFilter, OK and View to theProspectView.
            CurrentMode = Mode.SelectPropsectUser
			StatusBarPanel1.Text = "No of user found:" & theProspectView.Count
			ApplyFilter()
		Catch Ex As Exception
			Globals.LogErr(Ex.ToString())
			OTIISMessageBox.Show(Ex.Message, "Error in Globals Search", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		Finally
            Me.Cursor = Cursors.Default
		End Try
	End Sub

	Private Sub ApplyFilter()
        Select Case CurrentMode
            ' ViewOnly shares the client branch; it is reached only before the first search,
            ' because each search replaces the mode.
            Case Mode.SelectClientUser, Mode.ViewOnly
                ' This early Return also skips SelectAll.
                If theView Is Nothing Then StatusBarPanel1.Text = "No of users found: 0" : Return
                theView.SelectedSite = SelectedSite
				theView.SelectedClientType = SelectedClientType
                theView.RefreshRowFilter()
            Case Mode.SelectObretroUser
                If theObretroView Is Nothing Then StatusBarPanel1.Text = "No of users found: 0" : Return
                theObretroView.SelectedSite = SelectedSite
                ' The Obretro and prospect views get the site and the current criteria text rather
                ' than the client type, so text typed after a search still narrows the existing
                ' rows when the filter reruns.
                theObretroView.Criteria = txtCriteria.Text.Trim
                theObretroView.RefreshRowFilter()
            Case Mode.SelectPropsectUser
                If theProspectView Is Nothing Then StatusBarPanel1.Text = "No of users found: 0" : Return
                theProspectView.SelectedSite = SelectedSite
                theProspectView.Criteria = txtCriteria.Text.Trim
                theProspectView.RefreshRowFilter()
        End Select

		txtCriteria.SelectAll()
	End Sub

	Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		Me.DialogResult = DialogResult.Cancel
		Me.Close()
        ' A ViewOnly form was opened with Show; Dispose runs only while the mode is still
        ' ViewOnly, that is, before any search.
        If CurrentMode = Mode.ViewOnly Then Me.Dispose()
	End Sub

	Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
		If CurrentMode = Mode.ViewOnly Then Return
		If ValidateEntry() = False Then Return
		Try
            Me.Cursor = Cursors.WaitCursor
			Select Case CurrentMode
				' The grid's row index is passed straight to the view; an IndexOutOfRangeException
				' from the lookup keeps the form open with no DialogResult set.
				Case Mode.SelectClientUser : _Contact = theView.GetContact(Me.dgClientCredential.CurrentRowIndex)
				Case Mode.SelectObretroUser : _User = theObretroView.GetUser(Me.dgClientCredential.CurrentRowIndex)
				Case Mode.SelectPropsectUser : _Prospect = theProspectView.GetProspectUser(Me.dgClientCredential.CurrentRowIndex)
			End Select
		Catch Ex As System.IndexOutOfRangeException
			OTIISMessageBox.Show("Error in downloading search results. Please try again", "Failed to retrieve search result", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
			Return
        Finally
            Me.Cursor = Cursors.Default
		End Try

		' Setting OK and closing returns control to the ShowDialog caller, which reads the
		' Selected properties.
		Me.DialogResult = DialogResult.OK
		Me.Close()
	End Sub

	Private Function ValidateEntry() As Boolean
        ' A missing row is reported in the status bar rather than a dialog.
        If Me.dgClientCredential.CurrentRowIndex <= -1 Then StatusBarPanel1.Text = "Please select client user" : Return False
        ' In Obretro mode validation fetches the user, so _User is already set before OK runs; a
        ' user without MyCredential is rejected.
        If CurrentMode = Mode.SelectObretroUser Then
            _User = theObretroView.GetUser(dgClientCredential.CurrentRowIndex)
            If _User.MyCredential Is Nothing Then
                OTIISMessageBox.Show("This user does not have personal credential set up yet.", "Credential Missing", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Return False
            End If
        End If
        Return True
	End Function

	Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
		If ValidateEntry() = False Then Return
		Try
			' A new detail form is created on each click as a child of the same MDI parent.
			Dim theForm As New frmCredential
			theForm.MdiParent = Me.MdiParent
			Me.Cursor = Cursors.WaitCursor
			' The form method used follows CurrentMode, that is, the type of the last search, not
			' the type now chosen in cboType.
			Select Case CurrentMode
				Case Mode.SelectClientUser
					_Contact = theView.GetContact(Me.dgClientCredential.CurrentRowIndex)
					theForm.ShowContact(_Contact)
				Case Mode.SelectObretroUser
                    _User = theObretroView.GetUser(Me.dgClientCredential.CurrentRowIndex)
                    theForm.ShowUser(_User)
                Case Mode.SelectPropsectUser
                    _Prospect = theProspectView.GetProspectUser(Me.dgClientCredential.CurrentRowIndex)
                    theForm.ShowProspect(_Prospect)
            End Select
		Catch Ex As System.IndexOutOfRangeException
            OTIISMessageBox.Show("Error in downloading search results. Please try again", "Failed to retrieve search result", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return
        Finally
        Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
