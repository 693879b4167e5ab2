' Runs the prospect, tenancy and client-details pages of the office client setup wizard: the user
' picks an optional prospect, then an optional unsigned proposed tenancy for it, and the client
' fields are prefilled from those choices. ShowWizard opens on a single tab and builds two ordered
' page lists, and MyPageList picks between them by CurrentMode, which the tenancy radio buttons
' switch. ValidateProspectPage and ValidateTenancyPage return False to keep the user on the page,
' and on success store the choice in _SelectedProspect or _SelectedTenancy. Changing either choice
' clears _ProposedData and the page-loaded flags so that later pages are rebuilt from the new
' selection.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports ValbeRel
Imports ValbeRel.Utils

Partial Public Class frmOfficeClientSetupWizard
    Inherits System.Windows.Forms.Form

#Region "Control Events Handlers "

#End Region

    ''' <summary>
    ''' Opens the wizard with no prospect chosen, so LoadPages starts on the prospect search page.
    ''' </summary>
    Friend Sub ShowWizard()
        LoadPages()
        FormatDataGrid()
        LoadColorPanel()
        sbpOrigClientSetUpWizard.Text = String.Empty

        Me.Show()
    End Sub

    ''' <summary>
    ''' The prospect has to be stored before LoadPages runs, because LoadPages checks
    ''' SelectedProspect to skip the prospect page and open directly on the tenancy page.
    ''' </summary>
    Friend Sub ShowWizard(ByVal Prospect As Prospect)
        _SelectedProspect = Prospect
        LoadPages()
        FormatDataGrid()
        LoadColorPanel()
        sbpOrigClientSetUpWizard.Text = String.Empty

        Me.Show()
    End Sub

    ''' <summary>
    ''' Resets CurrentMode to ProspectOnly and leaves exactly one tab visible, either tenancy or
    ''' prospect. Back is disabled because nothing comes before the starting page.
    ''' </summary>
    Private Sub LoadPages()
        CurrentMode = OTIISOfficeSetupWizardMode.ProspectOnly
        tbcOfficeClientSetUp.TabPages.Clear()
        SetupPageList()

        If SelectedProspect IsNot Nothing Then
            tbcOfficeClientSetUp.TabPages.Add(tbpTenancy)
            tbcOfficeClientSetUp.SelectedTab = tbpTenancy
            Me.CurrentPage = tbpTenancy

            btnBackTo.Enabled = False
            LoadTenancyPage()
        Else
            tbcOfficeClientSetUp.TabPages.Add(tbpProspect)
            tbcOfficeClientSetUp.SelectedTab = tbpProspect
            Me.CurrentPage = tbpProspect

            btnBackTo.Enabled = False
            LoadProspectPage()
        End If
    End Sub

    ''' <summary>
    ''' Builds the two page sequences that MyPageList indexes by CurrentMode, so the order of the
    ''' two _MyPageLists.Add calls fixes which mode gets which list. The second list is the first
    ''' one without tbpSuite. Both lists keep tbpProspect and tbpTenancy.
    ''' </summary>
    Private Sub SetupPageList()
        Dim tmpList As ArrayList
        Dim tmpListNoTenancy As ArrayList

        tmpList = New ArrayList
        tmpListNoTenancy = New ArrayList

        tmpList.Add(tbpProspect)
        tmpList.Add(tbpTenancy)
        tmpList.Add(tbpClient)
        tmpList.Add(tbpSuite)
        tmpList.Add(tbpContact)
        tmpList.Add(tbpInternet)
        tmpList.Add(tbpRecurring)
        tmpList.Add(tbpActivationFee)
        tmpList.Add(tbpPayment)
        tmpList.Add(tbpConfirm)

        tmpListNoTenancy.Add(tbpProspect)
        tmpListNoTenancy.Add(tbpTenancy)
        tmpListNoTenancy.Add(tbpClient)
        tmpListNoTenancy.Add(tbpContact)
        tmpListNoTenancy.Add(tbpInternet)
        tmpListNoTenancy.Add(tbpRecurring)
        tmpListNoTenancy.Add(tbpActivationFee)
        tmpListNoTenancy.Add(tbpPayment)
        tmpListNoTenancy.Add(tbpConfirm)

        _MyPageLists = New ArrayList
        _MyPageLists.Add(tmpList)
        _MyPageLists.Add(tmpListNoTenancy)
    End Sub

    '============================================================================
    ' Prospect Page
    '============================================================================
    Private ReadOnly Property MyProspectView() As DataView
        Get
            Return _MyProspectView
        End Get
    End Property

    Private ReadOnly Property SelectedProspect() As Prospect
        Get
            Return _SelectedProspect
        End Get
    End Property

    ''' <summary>
    ''' The search defaults to the last 14 days up to today. The ValueChanged handlers are attached
    ''' only after both dates are set, so setting the defaults does not trigger extra reloads before
    ''' the single explicit LoadProspect.
    ''' </summary>
    Private Sub LoadProspectPage()
        txtCriteria.Text = String.Empty
        dtpFrom.Value = Today.AddDays(-14)
        dtpTo.Value = Today

        LoadProspect()

        rbtnWithProspect.Checked = True
        AddHandler dtpFrom.ValueChanged, AddressOf dtpFrom_ValueChanged
        AddHandler dtpTo.ValueChanged, AddressOf dtpFrom_ValueChanged
    End Sub

    ''' <summary>
    ''' Reloads the prospect grid from the site using the trimmed search text and only the date part
    ''' of both pickers. The new DataView replaces the previous one, so the row indexes used by
    ''' ValidateProspectPage always refer to the current search.
    ''' </summary>
    Private Sub LoadProspect()
        _MyProspectView = CurrentSite.GetAllProspects(txtCriteria.Text.Trim, _
            dtpFrom.Value.Date, dtpTo.Value.Date, CType(-1, OTIISEnquiryType))
        dgProspect.DataSource = MyProspectView
    End Sub

    ''' <summary>
    ''' Attached to both date pickers in LoadProspectPage, so a change to either end of the range
    ''' re-runs the search.
    ''' </summary>
    Private Sub dtpFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadProspect()
    End Sub

    ''' <summary>
    ''' Highlights the whole row of the current cell. CurrentRowIndex is -1 when the grid has no
    ''' current row.
    ''' </summary>
    Private Sub dgProspect_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProspect.CurrentCellChanged

        If dgProspect.CurrentRowIndex > -1 Then
            dgProspect.Select(dgProspect.CurrentRowIndex)
        End If

    End Sub

    ''' <summary>
    ''' Assumes the prospect grid already has at least one table style, because it recolours
    ''' TableStyles(0) to grey out the disabled grid and resets those colours when it is enabled
    ''' again.
    ''' </summary>
    Private Sub rbtnNoProspect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnNoProspect.CheckedChanged
        dgProspect.Enabled = Not rbtnNoProspect.Checked
        dtpFrom.Enabled = Not rbtnNoProspect.Checked
        dtpTo.Enabled = Not rbtnNoProspect.Checked
        btnSearch.Enabled = Not rbtnNoProspect.Checked
        txtCriteria.Enabled = Not rbtnNoProspect.Checked

        If rbtnNoProspect.Checked Then
            dgProspect.TableStyles(0).BackColor = Color.LightGray
            dgProspect.TableStyles(0).AlternatingBackColor = Color.LightGray
            dgProspect.TableStyles(0).SelectionBackColor = Color.LightGray
            dgProspect.TableStyles(0).SelectionForeColor = Color.Black
        Else
            dgProspect.TableStyles(0).ResetBackColor()
            dgProspect.TableStyles(0).ResetAlternatingBackColor()
            dgProspect.TableStyles(0).ResetSelectionBackColor()
            dgProspect.TableStyles(0).ResetSelectionForeColor()
        End If

        ' Choosing no prospect discards everything derived from a prospect: the suites, the
        ' proposed tenancies, the proposed data and the loaded flags of the transaction and
        ' recurring pages. It also forces the tenancy choice to none.
        If rbtnNoProspect.Checked Then
            _SelectedProspect = Nothing
            SelectedSuiteList.ClearSuites()
            _MyProposedTenancyView = Nothing
            dgProposedTenancy.DataSource = Nothing
            rbtnNoTenancy.Checked = True

            _ProposedData = Nothing
            _IsTransactionPageLoaded = False
            _IsRecurringAllocationPageLoaded = False
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadProspect()
    End Sub

    ''' <summary>
    ''' Passes when no prospect is wanted. Otherwise a grid row must be current, and the Prospect is
    ''' built from the row at that index in MyProspectView.
    ''' </summary>
    Private Function ValidateProspectPage() As Boolean
        If rbtnWithProspect.Checked Then
            If dgProspect.CurrentRowIndex <= -1 Then
                sbpOfficeSetUpWizard.Text = "Please select prospect"
                Return False
            End If

            _SelectedProspect = New Prospect(DirectCast(MyProspectView(dgProspect.CurrentRowIndex).Row, ExtensionFreeTrialDataSet.view_AllProspectRow))
        End If

        ' Cleared on every successful pass, so LoadClientCodePage refills the client fields from
        ' the possibly new prospect instead of keeping the old ones.
        _IsClientPageLoaded = False
        Return True
    End Function

    '============================================================================
    ' Tenancy Page
    '============================================================================
    Private ReadOnly Property MyProposedTenancyView() As ProposedTenancyView
        Get
            Return _MyProposedTenancyView
        End Get
    End Property

    Private ReadOnly Property SelectedProposedTenancy() As ProposedTenancy
        Get
            Return _SelectedTenancy
        End Get
    End Property

    ''' <summary>
    ''' With no prospect there are no proposed tenancies to offer, so the page is locked to no
    ''' tenancy and focus goes to Next. _IsTenancyPageLoaded is set in both cases.
    ''' </summary>
    Private Sub LoadTenancyPage()
        If SelectedProspect Is Nothing Then
            rbtnNoTenancy.Checked = True
            rbtnWithTenancy.Enabled = False
            dtpDateSigned.Enabled = False
            lblDateSigned.Visible = False
            btnNext.Focus()
        Else
            LoadProposedTenancyView()
        End If

        _IsTenancyPageLoaded = True
    End Sub

    ''' <summary>
    ''' Starts from no tenancy and today's signing date. With tenancy is checked and enabled only
    ''' when the prospect has at least one unsigned proposed tenancy.
    ''' </summary>
    Private Sub LoadProposedTenancyView()
        rbtnNoTenancy.Checked = True

        dtpDateSigned.Value = Today.Date

        If SelectedProspect IsNot Nothing Then
            _MyProposedTenancyView = SelectedProspect.GetUnSignedProposedTenancy()
            dgProposedTenancy.DataSource = MyProposedTenancyView
            rbtnWithTenancy.Checked = (MyProposedTenancyView.Count <> 0)
            rbtnWithTenancy.Enabled = (MyProposedTenancyView.Count > 0)

            ' Fills the furniture counts only when a tenancy is still held in _SelectedTenancy at
            ' this point.
            If SelectedProposedTenancy IsNot Nothing Then
                txtCabinet.Text = CStr(SelectedProposedTenancy.Cabinet)
                txtExecutiveDesks.Text = CStr(SelectedProposedTenancy.ExecutiveDesk)
                txtExecutiveCharis.Text = CStr(SelectedProposedTenancy.ExecutiveChair)
                txtVisitorChairs.Text = CStr(SelectedProposedTenancy.VisitorsChar)
            End If
        Else
            rbtnWithTenancy.Checked = False
            rbtnWithTenancy.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Besides greying the grid, this switches CurrentMode between WithoutTenancy and ProspectOnly,
    ''' which changes the page list that MyPageList returns for navigation. Checking no tenancy also
    ''' drops the selected tenancy.
    ''' </summary>
    Private Sub rbtnNoTenancy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnNoTenancy.CheckedChanged
        dgProposedTenancy.Enabled = Not rbtnNoTenancy.Checked
        dtpDateSigned.Enabled = Not rbtnNoTenancy.Checked
        lblDateSigned.Visible = Not rbtnNoTenancy.Checked

        If rbtnNoTenancy.Checked Then
            dgProposedTenancy.TableStyles(0).BackColor = Color.LightGray
            dgProposedTenancy.TableStyles(0).AlternatingBackColor = Color.LightGray
            dgProposedTenancy.TableStyles(0).SelectionBackColor = Color.LightGray
            dgProposedTenancy.TableStyles(0).SelectionForeColor = Color.Black

            CurrentMode = OTIISOfficeSetupWizardMode.WithoutTenancy
        Else
            dgProposedTenancy.TableStyles(0).ResetBackColor()
            dgProposedTenancy.TableStyles(0).ResetAlternatingBackColor()
            dgProposedTenancy.TableStyles(0).ResetSelectionBackColor()
            dgProposedTenancy.TableStyles(0).ResetSelectionForeColor()

            CurrentMode = OTIISOfficeSetupWizardMode.ProspectOnly
        End If

        If rbtnNoTenancy.Checked Then
            _SelectedTenancy = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Picks the tenancy at the grid's current row when with tenancy is checked, and fails if no
    ''' row is current.
    ''' </summary>
    Private Function ValidateTenancyPage() As Boolean
        Dim tmpTenancy As ProposedTenancy = Nothing

        If rbtnWithTenancy.Checked Then
            If dgProposedTenancy.CurrentRowIndex <= -1 Then
                sbpOfficeSetUpWizard.Text = "Please select Tenancy Agreement"
                Return False
            End If

            tmpTenancy = MyProposedTenancyView.GetProposedTenancy(dgProposedTenancy.CurrentRowIndex)
        End If

        'IF got changing data on transaction and recurring page
        If SelectedProposedTenancy IsNot Nothing AndAlso _
                tmpTenancy IsNot Nothing AndAlso tmpTenancy.TenancyProposalNo <> SelectedProposedTenancy.TenancyProposalNo Then
            _ProposedData = Nothing
            _IsTransactionPageLoaded = False
            _IsRecurringAllocationPageLoaded = False
        End If

        ' Assigned before the suite checks, so a tenancy that fails a check below still remains in
        ' _SelectedTenancy while the method returns False.
        _SelectedTenancy = tmpTenancy

        ' Every suite of the chosen tenancy must exist in the current site and must not be in use.
        ' The first failing suite shows a message, naming the current leaseholder when the suite
        ' is leased, and stops validation.
        If SelectedProposedTenancy IsNot Nothing Then
            For Each tenancySuite As ProposedTenancySuite In SelectedProposedTenancy.GetAllSelectedSuites()
                Dim tmpSuite As Suite = CurrentSite.GetSuite(tenancySuite.SuiteNo)

                If tmpSuite Is Nothing Then
                    OTIISMessageBox.Show("O.T.I.I.S Cannot find the suite for this tenancy in current site. Please create a client from another tenancy", "Select Tenancy", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Return False
                End If

                If tmpSuite.IsInUse Then
                    OTIISMessageBox.Show("Suite No " & tmpSuite.SuiteNo & " on this tenancy agreement is currently on lease to " & tmpSuite.GetActiveSuite.Client.CompanyName _
                        & vbNewLine & "Please ensure the suite is available for the new lease.", "Select Tenancy", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            Next
        End If

        If rbtnNoTenancy.Checked Then
            _SelectedTenancy = Nothing
            SelectedSuiteList.ClearSuites()
        End If

        Return True
    End Function

    '============================================================================
    ' Client Page
    '============================================================================
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            ' Maps the combo position straight to theSystem.Languages, which relies on
            ' LoadLangauge adding the names in the collection's own order.
            If cboLanguage.SelectedIndex <= -1 Then Return Nothing
            Return theSystem.Languages.Item(cboLanguage.SelectedIndex)
        End Get
    End Property

    Private ReadOnly Property SelectedClientType() As ClientType
        Get
            ' Returns the first client type whose ID is Office, or Nothing when none matches; the
            ' combo boxes play no part here.
            For Each myClientType As ClientType In theSystem.ClientTypes
                If myClientType.ID = OTIISClientType.Office Then
                    Return myClientType
                End If
            Next

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Runs only once per prospect choice: ValidateProspectPage clears _IsClientPageLoaded, so
    ''' going back and forth keeps the user's edits until the prospect is validated again.
    ''' </summary>
    Private Sub LoadClientCodePage()
        If _IsClientPageLoaded Then Exit Sub

        txtClientCode.Text = GetDefaultClientCode()
        txtCompanyName.Text = String.Empty
        txtAddressLine1.Text = String.Empty
        txtAddressLine2.Text = String.Empty
        txtAddressLine3.Text = String.Empty
        txtPostCode.Text = String.Empty
        txtEmail.Text = String.Empty
        txtMobile.Text = String.Empty
        txtFax.Text = String.Empty
        txtPhoneNo.Text = String.Empty
        txtWebAddress.Text = String.Empty
        txtBusinessNumber.Text = String.Empty
        txtAltCompanyName.Text = String.Empty
        txtAltAddressLine1.Text = String.Empty
        txtAltAddressLine2.Text = String.Empty
        txtAltAddressLine3.Text = String.Empty

        LoadLangauge()

        txtTaxNumber.Text = String.Empty
        txtWithHoldingID.Text = String.Empty

        ' The withholding ID is shown only when the site's country has at least one withholding
        ' tax.
        lblWithHoldingID.Visible = CurrentSite.Country.WithHoldingTaxCount > 0
        txtWithHoldingID.Visible = CurrentSite.Country.WithHoldingTaxCount > 0

        ' The Alt fields keep the prospect's text as entered, while the main fields get the
        ' TrimToAlphaNumericWithSpace form.
        If SelectedProspect IsNot Nothing Then
            With SelectedProspect
                txtAltCompanyName.Text = .CompanyName
                txtCompanyName.Text = TextUtility.TrimToAlphaNumericWithSpace(.CompanyName)
                txtAddressLine1.Text = TextUtility.TrimToAlphaNumericWithSpace(.Address)
                txtAddressLine2.Text = TextUtility.TrimToAlphaNumericWithSpace(.City)
                txtAddressLine3.Text = TextUtility.TrimToAlphaNumericWithSpace(.Country)

                txtAltAddressLine1.Text = .Address
                txtAltAddressLine2.Text = .City
                txtAltAddressLine3.Text = .Country
                txtBusinessNumber.Text = .BusinessNumber
                txtMobile.Text = .Mobile
                txtPhoneNo.Text = .Phone
                txtEmail.Text = .Email
                txtWebAddress.Text = .WebAddress
                txtPostCode.Text = .PostCode
            End With
        End If

        ' Called last, so a selected tenancy's details overwrite those taken from the prospect.
        ReloadClientPage()
        _IsClientPageLoaded = True

    End Sub

    ''' <summary>
    ''' Fills the same fields as the prospect branch of LoadClientCodePage, following the same raw
    ''' and trimmed split. Does nothing when no tenancy is selected.
    ''' </summary>
    Private Sub ReloadClientPage()
        If SelectedProposedTenancy Is Nothing Then Exit Sub

        With SelectedProposedTenancy
            txtAltCompanyName.Text = .CompanyName
            txtCompanyName.Text() = TextUtility.TrimToAlphaNumericWithSpace(.CompanyName)
            txtAddressLine1.Text = TextUtility.TrimToAlphaNumericWithSpace(.AddressLine1)
            txtAddressLine2.Text = TextUtility.TrimToAlphaNumericWithSpace(.AddressLine2)
            txtAddressLine3.Text = TextUtility.TrimToAlphaNumericWithSpace(.AddressLine3)

            txtAltAddressLine1.Text = .AddressLine1
            txtAltAddressLine2.Text = .AddressLine2
            txtAltAddressLine3.Text = .AddressLine3
            txtBusinessNumber.Text() = .BusinessRegNumber
            txtMobile.Text() = .Mobile
            txtPhoneNo.Text() = .PhoneNo
            txtEmail.Text() = .Email
            txtWebAddress.Text() = .WebAddress
            txtPostCode.Text = .PostCode
        End With
    End Sub

    Private Sub LoadLangauge()
        cboLanguage.Items.Clear()

        For Each tmpLanguage As Language In theSystem.Languages
            cboLanguage.Items.Add(tmpLanguage.LanguageName)
        Next

        ' The item is selected by its language name. The company default applies without a
        ' prospect; otherwise the prospect's own language is used.
        If SelectedProspect Is Nothing Then
            cboLanguage.SelectedItem = CurrentSite.Company.DefaultLanguage.LanguageName
        Else
            cboLanguage.SelectedItem = SelectedProspect.MyLanguage.LanguageName
        End If
    End Sub

    ''' <summary>
    ''' Builds a code from the prospect's company name, upper-cased and passed through
    ''' TrimToAlphaNumeric, and cuts it to 6 characters. For example, a cleaned name ACMETRADING
    ''' gives ACMETR, while a 4-character result is returned whole. Returns empty when there is no
    ''' prospect.
    ''' </summary>
    Private Function GetDefaultClientCode() As String
        If SelectedProspect Is Nothing Then Return String.Empty

        Dim tmpClientCode As String = TextUtility.TrimToAlphaNumeric(SelectedProspect.CompanyName.Trim.ToUpper())

        If tmpClientCode.Length >= 6 Then
            Return Strings.Left(tmpClientCode, 6)
        End If
        Return tmpClientCode
    End Function

    ''' <summary>
    ''' CurrentMode is used directly as an index into the two lists from SetupPageList, so it must
    ''' be 0 or 1.
    ''' </summary>
    Private ReadOnly Property MyPageList() As System.Collections.ArrayList
        Get
            Return _MyPageLists(CurrentMode)
        End Get
    End Property

    Private Property CurrentPage() As System.Windows.Forms.TabPage
        Get
            Return _CurrentPage
        End Get
        Set(ByVal value As System.Windows.Forms.TabPage)
            _CurrentPage = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as an Integer so the mode enum values can serve directly as indexes into
    ''' _MyPageLists.
    ''' </summary>
    Private Property CurrentMode() As Integer
        Get
            Return _CurrentMode
        End Get
        Set(ByVal value As Integer)
            _CurrentMode = value
        End Set
    End Property


End Class
