' Lists prospects (opportunities) in the dgProspect grid, filtered by city, site, enquiry type,
' date range, free text in txtCriteria and optionally the current user. LoadForm must run before
' the form is shown. It sets the defaults, fills the enquiry-type and city combos, and only then
' attaches the date, enquiry-type and user handlers, so setting defaults triggers no search from
' those controls. Choosing the default city loads its sites, and selecting a site runs the first
' search. SearchProspect is the single re-query that every filter change and every add or edit
' action goes back to. Row actions build a Prospect from the current row of theView, and in dialog
' mode the chosen one is handed back through SelectedProspect.
Option Explicit On

Imports OTIISSystemLib

Public Class frmSelectProspect
    ''' <summary>
    ''' Holds the result of the last search and is the grid's data source, so grid row indexes are
    ''' indexes into this view.
    ''' </summary>
    Dim theView As ProspectView
    ''' <summary>
    ''' Runs parallel to cboSite but is offset by one, because cboSite item 0 is the "- View All -"
    ''' entry.
    ''' </summary>
    Dim _SiteList As ArrayList
    Dim _CityList As ArrayList
    ''' <summary>
    ''' Set only when a row is chosen while the form is shown modally.
    ''' </summary>
    Dim _Prospect As Prospect

    Private ReadOnly Property SelectedSite() As Site
        Get
            ' Index 0 is "- View All -" and -1 is no selection; both mean no site filter. For
            ' example, index 3 maps to _SiteList(2).
            If cboSite.SelectedIndex <= 0 Then
                Return Nothing
            End If
            Return DirectCast(_SiteList(cboSite.SelectedIndex - 1), Site)
        End Get
    End Property

    ''' <summary>
    ''' cboCity has no header entry, so its index maps straight into _CityList.
    ''' </summary>
    Private ReadOnly Property SelectedCity() As City
        Get
            If cboCity.SelectedIndex <= -1 Then
                Return Nothing
            End If
            Return DirectCast(_CityList(cboCity.SelectedIndex), City)
        End Get
    End Property

    Private ReadOnly Property SelectedEnquiryType() As OTIISEnquiryType
        Get
            ' The combo index is used as the enum value, so the item order in LoadEnquiryType must
            ' match the enum's numbers. "- View All -" gives -1.
            If cboEnquiryType.SelectedIndex <= 0 Then
                Return CType(-1, OTIISEnquiryType)
            End If
            Return CType(cboEnquiryType.SelectedIndex, OTIISEnquiryType)
        End Get
    End Property

    Private ReadOnly Property SelectedUser() As User
        Get
            ' Index 1 limits the search to the current user; any other index returns Nothing and
            ' leaves the city and site filters in force.
            If cboUser.SelectedIndex = 1 Then
                Return CurrentUser
            End If
            Return Nothing
        End Get
    End Property

    Friend ReadOnly Property SelectedProspect() As Prospect
        Get
            Return _Prospect
        End Get
    End Property

    Friend Sub ShowProspects()
        LoadForm()
        Me.Show()

    End Sub

    ''' <summary>
    ''' Hides the buttons that act on a prospect, keeping only selection and client creation, and
    ''' blocks until a choice is made or the form is cancelled.
    ''' </summary>
    Friend Sub ShowProspectsDialog()
        LoadForm()
        Me.btnDelete.Visible = False
        Me.btnTenancy.Visible = False
        Me.btnNew.Visible = False
        Me.btnViewProposal.Visible = False
        Me.btnCopy.Visible = False
        Me.btnCreateClient.Visible = True
        Me.ShowDialog()
    End Sub

    Private Sub LoadForm()
        ' The tenancy wizard button shows for admins, or when the current site's country code is
        ' in the fixed list below.
        btnDelete.Visible = CurrentUser.IsAdmin
        'tenancy wizard
        If CurrentUser.IsAdmin OrElse CurrentSite.Location.City.Country.CountryCode = "AU" OrElse CurrentSite.Location.City.Country.CountryCode = "NZ" _
                OrElse CurrentSite.Location.City.Country.CountryCode = "CN" OrElse CurrentSite.Location.City.Country.CountryCode = "MY" OrElse CurrentSite.Location.City.Country.CountryCode = "SQ" _
                OrElse CurrentSite.Location.City.Country.CountryCode = "GB" OrElse CurrentSite.Location.City.Country.CountryCode = "US" _
                OrElse CurrentSite.Location.City.Country.CountryCode = "HK" OrElse CurrentSite.Location.City.Country.CountryCode = "PH" OrElse CurrentSite.Location.City.Country.CountryCode = "JP" _
                OrElse CurrentSite.Location.City.Country.CountryCode = "DE" Then

            Me.btnTenancy.Visible = True
        Else
            Me.btnTenancy.Visible = False
        End If

        Me.btnViewProposal.Visible = CurrentUser.IsAdmin  ''make available to admin only 

        StatusBarPanel1.Text = String.Empty
        StatusBarPanel1.Text = "No of Opportunites found : 0"
        ''load default date
        dtpTo.Value = Today.AddDays(1).Date
        dtpFrom.Value = Today.AddDays(-14).Date
        cboUser.SelectedIndex = 0

        LoadEnquiryType()
        ' Sets cboCity.SelectedItem, which fires cboCity_SelectedIndexChanged, then LoadSiteList,
        ' then a cboSite change, and so runs the initial search.
        LoadCityList()

        ' These handlers are attached by code rather than Handles, so the default values set above
        ' do not each start a search. Every call to LoadForm adds another subscription.
        AddHandler dtpFrom.ValueChanged, AddressOf Me.dtpFrom_ValueChanged
        AddHandler dtpTo.ValueChanged, AddressOf Me.dtpTo_ValueChanged
        AddHandler cboEnquiryType.SelectedIndexChanged, AddressOf Me.cboEnquiryType_SelectedIndexChanged
        AddHandler cboUser.SelectedIndexChanged, AddressOf Me.cboUser_SelectedIndexChanged
    End Sub

    Private Sub cboCity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        If SelectedCity IsNot Nothing Then
            LoadSiteList()
        End If
    End Sub

    Private Sub cboSite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSite.SelectedIndexChanged
        SearchProspect()
    End Sub

    Private Sub cboEnquiryType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SearchProspect()
    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SearchProspect()
    End Sub

    Private Sub dtpTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SearchProspect()
    End Sub

    Private Sub dgProspect_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProspect.CurrentCellChanged
        ' Selects the whole current row. Create Client is enabled only when that row's enquiry
        ' status is Submitted.
        If dgProspect.CurrentRowIndex > -1 Then
            dgProspect.Select(dgProspect.CurrentRowIndex)
            If New Prospect(CType(theView.Item(dgProspect.CurrentRowIndex).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow)).EnquiryStatus.EnquiryStatus = OTIISEnquiryStatus.Submitted Then
                Me.btnCreateClient.Enabled = True
            Else
                Me.btnCreateClient.Enabled = False
            End If
        End If
    End Sub

    Private Sub cboUser_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SearchProspect()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Passes the current view together with the grid's table style, so the copy follows the
        ' grid's column layout.
        CopyToClipboard(Me.theView, Me.DataGridTableStyle1)
    End Sub

    Private Sub btnViewProposal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewProposal.Click
        If Me.dgProspect.CurrentRowIndex <= -1 Then Exit Sub

        ' Opens as a child of the same MDI parent, with the prospect rebuilt from the current grid
        ' row.
        Dim theForm As New frmMakePayment
        theForm.MdiParent = Me.MdiParent
        theForm.ShowMakePayment(New Prospect(CType(theView.Item(dgProspect.CurrentRowIndex).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow)))

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()
        ' A form shown with ShowDialog is only hidden by Close, so only the non-modal form is
        ' disposed here.
        If Not Me.Modal Then Me.Dispose()
    End Sub

    Private Sub btnView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgProspect.DoubleClick
        If dgProspect.CurrentRowIndex <= -1 Then Exit Sub

        ' In dialog mode the row is returned to the caller. Otherwise it opens the edit form and
        ' searches again afterwards, so edits show up in the grid.
        If Me.Modal Then
            _Prospect = New Prospect(CType(theView.Item(dgProspect.CurrentRowIndex).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow))

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            Dim theForm As New frmProspect
            theForm.ShowEdit(New Prospect(CType(theView.Item(dgProspect.CurrentRowIndex).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow)))
            SearchProspect()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchProspect()
    End Sub
    ''' <summary>
    ''' Searches again after the add form returns, so a new prospect shows up if it matches the
    ''' current filters.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim theForm As New frmProspect
        theForm.ShowAdd()
        SearchProspect()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgProspect.CurrentRowIndex <= -1 Then Exit Sub
        ' Deletes only after the user confirms with Yes.
        If OTIISMessageBox.Show("Are you sure you wish to delete this opportunity?", "Achieve Opportunity Data", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim theProspect As Prospect

            theProspect = New Prospect(CType(theView.Item(dgProspect.CurrentRowIndex).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow))
            theProspect.Delete()
        End If
    End Sub

    Private Sub btnTenancy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTenancy.Click
        If dgProspect.CurrentRowIndex <= -1 Then Exit Sub

        Dim frmwizard As New frmProposedTenancyWizard
        frmwizard.MdiParent = Me.MdiParent
        frmwizard.ShowWizard(New Prospect(CType(theView.Item(dgProspect.CurrentRowIndex).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow)))
    End Sub

    Private Sub btnCreateClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreateClient.Click
        If dgProspect.CurrentRowIndex <= -1 Then Exit Sub
        Dim frmClientSetupWizard As New frmClientSetUpWizard()
        frmClientSetupWizard.ShowForm(New Prospect(CType(theView.Item(dgProspect.CurrentRowIndex).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow)))
    End Sub

    ''' <summary>
    ''' Flattens every country's cities into one list. The display text "Country - City" is the key
    ''' used to preselect the current site's city.
    ''' </summary>
    Private Sub LoadCityList()
        cboCity.Items.Clear()
        _CityList = New ArrayList

        For Each theCountry As Country In theSystem.Countries
            For Each theCity As City In theCountry.Cities
                _CityList.Add(theCity)
                cboCity.Items.Add(theCountry.Description + " - " + theCity.Description)
            Next
        Next

        If cboCity.Items.Count > 0 Then
            ' Matches on that display text, so its format must stay the same as the items added
            ' above.
            cboCity.SelectedItem = (CurrentSite.Country.Description + " - " + CurrentSite.Location.City.Description)
        End If
    End Sub

    Private Sub LoadSiteList()
        cboSite.Items.Clear()
        _SiteList = New ArrayList()

        Dim theSite As Site
        Dim j As Integer
        Dim idx As Integer = -1
        ' Only active sites are kept. They are sorted before display, and that sort depends on how
        ' Site compares its instances.
        For Each theLocation As Location In SelectedCity.Locations
            For i As Integer = 0 To theLocation.SiteCount - 1
                theSite = theLocation.GetSite(i)
                If theSite.ActiveSite Then
                    _SiteList.Add(theSite)
                End If
            Next
        Next

        j = 0
        _SiteList.Sort()
        cboSite.Items.Add("- View All -")
        For Each theSite In _SiteList
            cboSite.Items.Add(theSite.SiteName)
            ' idx records the current site's position in the sorted list. For example, if it sorts
            ' third, then j = 2 and cboSite.SelectedIndex becomes 3 once the header is counted. If
            ' the current site is not in this city, "- View All -" is selected.
            If theSite.SiteID = CurrentSite.SiteID Then
                idx = j
            End If
            j = j + 1
        Next

        If idx > -1 Then
            ' Setting SelectedIndex fires cboSite_SelectedIndexChanged, which runs the search.
            cboSite.SelectedIndex = idx + 1
        Else
            cboSite.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The item order is tied to the enum values read through SelectedEnquiryType.
    ''' </summary>
    Private Sub LoadEnquiryType()
        cboEnquiryType.Items.Clear()
        cboEnquiryType.Items.Add("- View All - ")
        cboEnquiryType.Items.Add("Serviced Office")
        cboEnquiryType.Items.Add("Virtual Office")

        cboEnquiryType.SelectedIndex = 0
    End Sub

    Private Sub SearchProspect()
        ' Keeps the grid's current sort so a column sort survives each re-query.
        Dim sortExpression As String = String.Empty
        If theView IsNot Nothing Then
            sortExpression = theView.Sort
        End If

        Me.cboSite.Enabled = True
        Me.cboCity.Enabled = True

        ' The user filter takes precedence and searches the whole system, so the city and site
        ' combos are disabled while it is active. With no user filter and no city, the method
        ' exits and leaves the previous results in place.
        If SelectedUser Is Nothing Then
            If SelectedCity Is Nothing Then
                Exit Sub
            ElseIf SelectedSite Is Nothing Then
                ' With no site chosen, the search covers the whole city. The .Date calls drop the
                ' time part from both date pickers.
                theView = SelectedCity.GetAllProspects(Me.txtCriteria.Text.Trim(), Me.dtpFrom.Value.Date, dtpTo.Value.Date, SelectedEnquiryType)
            Else
                theView = SelectedSite.GetAllProspects(Me.txtCriteria.Text.Trim(), Me.dtpFrom.Value.Date, dtpTo.Value.Date, SelectedEnquiryType)
            End If
        Else
            theView = theSystem.GetAllProspects(Me.txtCriteria.Text.Trim(), CurrentUser, Me.dtpFrom.Value.Date, dtpTo.Value.Date, SelectedEnquiryType)
            Me.cboSite.Enabled = False
            Me.cboCity.Enabled = False
        End If

        If Not String.IsNullOrEmpty(sortExpression) Then
            theView.Sort = sortExpression
        End If

        Me.dgProspect.DataSource = theView

        ' Rebinding may change the current row, so the Create Client state is re-evaluated by
        ' calling the handler directly.
        dgProspect_CurrentCellChanged(Nothing, Nothing)
        ShowStatusbar()

    End Sub

    Private Sub ShowStatusbar()
        If Me.theView Is Nothing Then
            StatusBarPanel1.Text = "No of Opportunity found: 0"
        Else
            ' Counts the rows in the filtered view, not the rows in the underlying table.
            StatusBarPanel1.Text = "No of Prospect found: " & theView.Count
        End If
    End Sub

    Private Sub FormatDataGrid()
        ' Gives each text column the current site's culture, so dates and numbers display in that
        ' site's format.
        For Each DataGridTableStyle As DataGridTableStyle In dgProspect.TableStyles
            For Each tgtColumn As DataGridTextBoxColumn In DataGridTableStyle.GridColumnStyles
                If TypeOf tgtColumn Is DataGridTextBoxColumn Then
                    tgtColumn.FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

End Class
