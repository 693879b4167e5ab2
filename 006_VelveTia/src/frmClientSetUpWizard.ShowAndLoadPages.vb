' Fills the client set-up wizard's pages from an optional prospect and keeps related controls in
' step as the user edits them. ShowForm picks Normal or FreeTrial mode, LoadAllPages runs one
' loader per page in a fixed order, and SetUpTabPages then records the page sequence and leaves
' only the welcome page in the tab control before the dialog opens. Several loaders clear and
' refill the same text boxes, so the later loader's values win, and setting a combo or date during
' loading raises the handlers below, which recompute end dates, duration, period split and the
' extension and smart office dates. Combo indexes are mapped straight back to positions in lists
' held by theSystem or CurrentSite, so items must be added in the same order as those lists.
' Read-only properties parse the entry boxes into numbers for the rest of the class.
Imports System.Configuration.ConfigurationSettings
Imports OTIISSystemLib
Imports ElmeZo.OTIISException

Partial Public Class frmClientSetUpWizard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created on first use; in this file it is only appended to, by SetUpTabPages, which adds
    ''' eighteen pages in wizard order with the welcome page at index 0.
    ''' </summary>
    Private ReadOnly Property MyPageLists() As ArrayList
        Get
            If _MyPageList Is Nothing Then _MyPageList = New ArrayList
            Return _MyPageList
        End Get
    End Property

    ''' <summary>
    ''' Reads whatever tab the tab control shows now, which is separate from the _CurrentPage field
    ''' set in SetUpTabPages.
    ''' </summary>
    Private ReadOnly Property CurrentPage() As TabPage
        Get
            Return TabControl1.SelectedTab
        End Get
    End Property
    ''' <summary>
    ''' Holds the prospect passed to the FreeTrial ShowForm overload; the Normal-mode loaders check
    ''' it for Nothing before use, while the FreeTrial branches read it directly.
    ''' </summary>
    Private ReadOnly Property SelectedProspect() As Prospect
        Get
            Return _MyProspect
        End Get
    End Property


    ''' <summary>
    ''' Counts leading periods with a positive month count: FIRST 12, SECOND 0, THIRD 0 gives
    ''' OnePeriod, and because SECOND is tested before THIRD, FIRST 6, SECOND 0, THIRD 6 is still
    ''' OnePeriod; FIRST 0 gives NoPeriod whatever follows.
    ''' </summary>
    Private ReadOnly Property MyDealType() As DealType
        Get
            If FIRST > 0 Then
                If SECOND > 0 Then
                    If THIRD > 0 Then
                        MyDealType = DealType.ThreePeriod
                    Else
                        MyDealType = DealType.TwoPeriod
                    End If
                Else
                    MyDealType = DealType.OnePeriod
                End If
            Else
                MyDealType = DealType.NoPeriod
            End If
        End Get
    End Property

#Region "Controls"

    ''' <summary>
    ''' Val reads only the leading numeric part of the trimmed text, so a blank box gives 0,
    ''' "1200.50" gives 1200.5 and "1,200" stops at the comma and gives 1.
    ''' </summary>
    Private ReadOnly Property Rent() As Decimal
        Get
            Rent = CDec(Val(txtRent.Text.Trim))
        End Get
    End Property

    ''' <summary>
    ''' Parsed the same way as Rent; the suite selection handler fills this box with the suite's
    ''' unit price.
    ''' </summary>
    Private ReadOnly Property SuitePrice() As Decimal
        Get
            SuitePrice = CDec(Val(txtSuitePrice.Text.Trim))
        End Get
    End Property

    ''' <summary>
    ''' These three dates drop the picker's time part, so comparisons and date arithmetic work on
    ''' whole days.
    ''' </summary>
    Private ReadOnly Property StartDate() As Date
        Get
            Return dtpStart.Value.Date
        End Get
    End Property

    Private ReadOnly Property EndDate() As Date
        Get
            Return dtpEnd.Value.Date
        End Get
    End Property

    Private ReadOnly Property RenewDate() As Date
        Get
            Return dtpRenew.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' The deal boxes are not trimmed, but Val skips spaces, so " 500" still reads as 500.
    ''' </summary>
    Private ReadOnly Property Deal1() As Decimal
        Get
            Deal1 = CDec(Val(txtDeal1.Text))
        End Get
    End Property

    Private ReadOnly Property Deal2() As Decimal
        Get
            Deal2 = CDec(Val(txtDeal2.Text))
        End Get
    End Property

    Private ReadOnly Property Deal3() As Decimal
        Get
            Deal3 = CDec(Val(txtDeal3.Text))
        End Get
    End Property

    ''' <summary>
    ''' The three period month counts go through Val and then CInt, which rounds halves to even, so
    ''' "2.5" reads as 2 and "3.5" as 4; the setter writes the number back as text.
    ''' </summary>
    Private Property FIRST() As Integer
        Get
            Return CInt((Val(txtFirst.Text)))
        End Get
        Set(ByVal Value As Integer)
            txtFirst.Text = Value
        End Set
    End Property

    Private Property SECOND() As Integer
        Get
            Return CInt((Val(txtSecond.Text)))
        End Get
        Set(ByVal Value As Integer)
            txtSecond.Text = Value
        End Set
    End Property

    Private Property THIRD() As Integer
        Get
            Return CInt((Val(txtThird.Text)))
        End Get
        Set(ByVal Value As Integer)
            txtThird.Text = Value
        End Set
    End Property
    ''' <summary>
    ''' One-based: the first breakdown option gives 1, and no selection (index -1) gives 0.
    ''' </summary>
    Private ReadOnly Property MyDealBreakDown() As Integer
        Get
            Return cboBreakDown.SelectedIndex + 1
        End Get
    End Property
    ''' <summary>
    ''' UpdateDurationValue and the month combo handler fill this box from the selected month count.
    ''' </summary>
    Private ReadOnly Property MyDurationMonth() As Integer
        Get
            Return CInt(Val(txtDuration.Text))
        End Get
    End Property

#End Region

#Region "client creation after the proposal"


    ''' <summary>
    ''' Normal mode, loaded with whatever _MyProspect already holds; ShowDialog blocks until the
    ''' wizard closes.
    ''' </summary>
    Friend Sub ShowForm()
        CurrentMode = Mode.Normal
        LoadAllPages()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The prospect must be stored and the mode set before LoadAllPages, because the FreeTrial
    ''' branches of the loaders read SelectedProspect without a Nothing check; the skip-credential
    ''' box is hidden so credentials cannot be skipped in this mode.
    ''' </summary>
    Friend Sub ShowForm(ByVal SelectedProspect As Prospect)
        _MyProspect = SelectedProspect
        CurrentMode = Mode.FreeTrial
        LoadAllPages()
        chkSkipCredential.Visible = False
        Me.ShowDialog()
    End Sub

    Friend Sub ShowForm(ByVal MyFreeTrial As IProspect)

    End Sub

    ''' <summary>
    ''' Order matters: LoadEnquiryBookPage fills many boxes first and the later loaders clear and
    ''' refill them; LoadCredential clears txtDefaultEmail, and through its change handler txtEmail,
    ''' before LoadContactPage sets both; LoadClientType selects a type before LoadLeaseTermPage
    ''' tests it; SetUpTabPages runs last, once every page is filled.
    ''' </summary>
    Private Sub LoadAllPages()
        LoadEnquiryBookPage()
        LoadClientCodePage()
        LoadPrimaryContact()
        LoadCredential()
        LoadAddress()
        LoadContactPage()
        LoadClientType()
        LoadLanguage()
        LoadExtensionPage()
        LoadLeaseTermPage()
        LoadSuitePage()
        LoadDealPage()
        LoadSecurityDepositPage()
        LoadSmartOfficePage()
        LoadHottdeskPage()
        LoadWithHoldingTax()
        SetUpTabPages()
    End Sub


    ''' <summary>
    ''' The list order is the page sequence and differs from the load order, e.g. the extension page
    ''' comes after the deposit page here.
    ''' </summary>
    Private Sub SetUpTabPages()
        MyPageLists.Add(Welcome)
        MyPageLists.Add(tbpEnquiry)
        MyPageLists.Add(tbpClientCode)
        MyPageLists.Add(tbpPrimaryContact)
        MyPageLists.Add(tbpCredential)
        MyPageLists.Add(tbpAddress)
        MyPageLists.Add(tbpContactDetails)
        MyPageLists.Add(tbpClientType)
        MyPageLists.Add(tbpTerm)
        MyPageLists.Add(tbpSuite)
        MyPageLists.Add(tbpDeal)
        MyPageLists.Add(tbpDeposit)
        MyPageLists.Add(tbpExtension)
        MyPageLists.Add(tbpSmartOffice)
        MyPageLists.Add(tbpHottdesk)
        MyPageLists.Add(tbpImage)
        MyPageLists.Add(tbpWithholdingTax)
        MyPageLists.Add(tbpEnd)

        ' Removing every tab and adding back only the welcome page leaves a single visible page
        ' while the rest stay in MyPageLists; Back is disabled because no earlier page exists.
        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(MyPageLists(0))
        btnBackTo.Enabled = False
        TabControl1.SelectedTab = Welcome
        _CurrentPage = Welcome
    End Sub

    Private Sub LoadEnquiryBookPage()

        ' The local copy reads the property once for the rest of the method.
        Dim SelectedProspect As Prospect = Me.SelectedProspect

        ' With no prospect the summary boxes are blanked; with one, LoadEnquiryBook also prefills
        ' other pages, though later loaders in LoadAllPages overwrite most of those fields.
        If SelectedProspect Is Nothing Then
            txtEnquiryRefNo.Text = String.Empty
            txtEnqClientName.Text = String.Empty
            lblEnqFirstname.Text = String.Empty
            lblEnqLastname.Text = String.Empty
            lblEnqTitle.Text = String.Empty
            lblEnqContactNo.Text = String.Empty
        Else
            txtEnquiryRefNo.Text = SelectedProspect.ProspectID
            txtEnqClientName.Text = SelectedProspect.CompanyName
            lblEnqFirstname.Text = SelectedProspect.Firstname
            lblEnqLastname.Text = SelectedProspect.Lastname
            lblEnqTitle.Text = SelectedProspect.Salutation
            lblEnqContactNo.Text = SelectedProspect.Phone
            LoadEnquiryBook()
        End If

    End Sub

    'we need this page to summaries all the details that we have on the prospect so that minimum data entry is required

    Private Sub LoadEnquiryBook()
        ' Assumes a prospect is set, since LoadEnquiryBookPage calls this only in that case.
        Dim SelectedProspect As Prospect = Me.SelectedProspect
        txtCode.Text = SelectedProspect.ProspectiveClientCode
        txtCompanyName.Text = String.Empty
        txtFirstname.Text = String.Empty
        txtLastname.Text = String.Empty
        txtAltCompanyName.Text = SelectedProspect.GetRowAltCompanyName
        txtTitle.Text = SelectedProspect.Salutation
        txtTitlePosition.Text = String.Empty
        txtAltFirstname.Text = SelectedProspect.Firstname
        txtAltLastname.Text = SelectedProspect.Lastname
        txtPhone.Text = SelectedProspect.Phone
        txtFax.Text = String.Empty
        txtMobile.Text = SelectedProspect.Mobile
        txtEmail.Text = SelectedProspect.Email
        txtDefaultEmail.Text = SelectedProspect.Email
        txtWebAddress.Text = String.Empty
        ' For an English-language prospect the name, company and address go into both the main and
        ' alternate boxes; for any other language only the alternate address is filled, in reverse
        ' order with country first.
        If SelectedProspect.MyLanguage.LanguageID = OTIISLanguage.English Then
            txtFirstname.Text = SelectedProspect.Firstname
            txtLastname.Text = SelectedProspect.Lastname
            txtCompanyName.Text = SelectedProspect.GetRowCompanyName
            txtAddressLine1.Text = SelectedProspect.Address
            txtAddressLine2.Text = SelectedProspect.City
            txtAddressLine3.Text = SelectedProspect.Country
            txtAltAddressLine1.Text = SelectedProspect.Address
            txtAltAddressLine2.Text = SelectedProspect.City
            txtAltAddressLine3.Text = SelectedProspect.Country
        Else
            txtAltAddressLine1.Text = SelectedProspect.Country
            txtAltAddressLine2.Text = SelectedProspect.City
            txtAltAddressLine3.Text = SelectedProspect.Address
        End If

        ' The username is shown read-only and the default-email and skip controls are hidden, the
        ' same state LoadCredential sets in FreeTrial mode.
        txtCredentialUsername.Text = SelectedProspect.Username
        txtDefaultEmail.Visible = False
        chkSkipCredential.Visible = False
        lblDefaultEmail.Visible = False
        lblDefaultPWMsg.Visible = False
        txtCredentialUsername.ReadOnly = True
        txtCredentialUsername.BorderStyle = BorderStyle.FixedSingle
        txtPostCode.Text = SelectedProspect.PostCode
        txtQty.Text = 1
        ' The start defaults to a week from today; the smart office and extension ends copy dtpEnd
        ' as it stands now, before LoadLeaseTermPage recomputes the term.
        dtpStart.Value = Today.AddDays(7)
        dtpSmartOfficeStart.Value = Today.AddDays(7)
        dtpSmartOfficeEnd.Value = dtpEnd.Value
        dtpExtensionStart.Value = Today.AddDays(7)
        dtpExtensionEnd.Value = dtpEnd.Value


    End Sub

    ''' <summary>
    ''' Boxes are cleared first so Normal mode with no prospect shows them empty; both modes fill
    ''' from the prospect, FreeTrial without a Nothing check, and SelectAll leaves the code
    ''' highlighted for overtyping.
    ''' </summary>
    Private Sub LoadClientCodePage()
        txtCode.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtAltCompanyName.Text = String.Empty
        txtRegisteredNumber.Text = String.Empty
        If CurrentMode = Mode.FreeTrial Then
            txtCode.Text = SelectedProspect.ProspectiveClientCode
            txtCompanyName.Text = SelectedProspect.GetRowCompanyName
            txtAltCompanyName.Text = SelectedProspect.GetRowAltCompanyName
        ElseIf CurrentMode = Mode.Normal Then
            If Not SelectedProspect Is Nothing Then
                txtCode.Text = SelectedProspect.ProspectiveClientCode
                txtCompanyName.Text = SelectedProspect.GetRowCompanyName
                txtAltCompanyName.Text = SelectedProspect.GetRowAltCompanyName
            End If
        End If
        txtCode.SelectAll()
    End Sub

    Private Sub LoadPrimaryContact()
        ' The contact list is recreated on each load, dropping any contacts gathered before.
        _ContactList = New ArrayList
        txtFirstname.Text = String.Empty
        txtLastname.Text = String.Empty
        txtAltFirstname.Text = String.Empty
        txtAltLastname.Text = String.Empty
        txtTitle.Text = String.Empty
        ' Both modes copy the same fields; the prospect's first and last names fill both the main
        ' and alternate name boxes.
        If CurrentMode = Mode.FreeTrial Then
            txtFirstname.Text = SelectedProspect.Firstname
            txtLastname.Text = SelectedProspect.Lastname
            txtAltFirstname.Text = SelectedProspect.Firstname
            txtAltLastname.Text = SelectedProspect.Lastname
            txtTitle.Text = SelectedProspect.Salutation
        ElseIf CurrentMode = Mode.Normal Then
            If SelectedProspect Is Nothing Then Exit Sub
            txtFirstname.Text = SelectedProspect.Firstname
            txtLastname.Text = SelectedProspect.Lastname
            txtAltFirstname.Text = SelectedProspect.Firstname
            txtAltLastname.Text = SelectedProspect.Lastname
            txtTitle.Text = SelectedProspect.Salutation
        End If


    End Sub

    ''' <summary>
    ''' FreeTrial takes the prospect's username read-only and hides the email and skip controls;
    ''' Normal mode blanks both boxes and leaves the skip box unticked and enabled.
    ''' </summary>
    Private Sub LoadCredential()

        If CurrentMode = Mode.FreeTrial Then
            txtDefaultEmail.Text = String.Empty
            txtCredentialUsername.Text = SelectedProspect.Username
            txtDefaultEmail.Visible = False
            chkSkipCredential.Visible = False
            lblDefaultEmail.Visible = False
            lblDefaultPWMsg.Visible = False
            txtCredentialUsername.ReadOnly = True

            txtCredentialUsername.BorderStyle = BorderStyle.FixedSingle
        Else
            txtDefaultEmail.Text = String.Empty
            txtCredentialUsername.Text = String.Empty
            chkSkipCredential.Checked = False
            chkSkipCredential.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Skipping credentials also forces the hottdesk skip box on and lets it change only while
    ''' credentials are skipped; unticking credential skip unticks and locks the hottdesk box and
    ''' re-enables the hottdesk group.
    ''' </summary>
    Private Sub chkSkipCredential_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSkipCredential.CheckedChanged
        txtCredentialUsername.Enabled = Not chkSkipCredential.Checked
        txtDefaultEmail.Enabled = Not chkSkipCredential.Checked
        chkSkipHottdesk.Enabled = chkSkipCredential.Checked
        chkSkipHottdesk.Checked = chkSkipCredential.Checked
        gbHottdesk.Enabled = Not chkSkipCredential.Checked
    End Sub

    ''' <summary>
    ''' Keeps the contact email in step with the credential email, so setting txtDefaultEmail
    ''' anywhere also overwrites txtEmail.
    ''' </summary>
    Private Sub txtDefaultEmail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDefaultEmail.TextChanged

        txtEmail.Text = txtDefaultEmail.Text
    End Sub

    ''' <summary>
    ''' The web address is copied only in Normal mode; in FreeTrial mode it stays empty.
    ''' </summary>
    Private Sub LoadContactPage()


        txtPhone.Text = String.Empty
        txtFax.Text = String.Empty
        txtMobile.Text = String.Empty
        txtEmail.Text = String.Empty
        txtWebAddress.Text = String.Empty
        txtTitlePosition.Text = String.Empty
        If CurrentMode = Mode.FreeTrial Then
            txtPhone.Text = SelectedProspect.Phone
            txtMobile.Text = SelectedProspect.Mobile
            txtEmail.Text = SelectedProspect.Email
            ' Setting txtDefaultEmail raises its change handler, which writes the same value into
            ' txtEmail again.
            txtDefaultEmail.Text = SelectedProspect.Email
        ElseIf CurrentMode = Mode.Normal Then
            If SelectedProspect Is Nothing Then Exit Sub
            txtPhone.Text = SelectedProspect.Phone
            txtMobile.Text = SelectedProspect.Mobile
            txtEmail.Text = SelectedProspect.Email
            txtDefaultEmail.Text = SelectedProspect.Email
            txtWebAddress.Text = SelectedProspect.WebAddress
        End If
    End Sub

    ''' <summary>
    ''' Same English and non-English split as LoadEnquiryBook: a non-English prospect leaves the
    ''' main address lines empty and fills the alternate lines as country, city, address; the
    ''' postcode is copied in both cases.
    ''' </summary>
    Private Sub LoadAddress()
        txtAddressLine1.Text = String.Empty
        txtAddressLine2.Text = String.Empty
        txtAddressLine3.Text = String.Empty
        txtAltAddressLine1.Text = String.Empty
        txtAltAddressLine2.Text = String.Empty
        txtAltAddressLine3.Text = String.Empty
        txtPostCode.Text = String.Empty
        If CurrentMode = Mode.FreeTrial Then

            With SelectedProspect
                If .MyLanguage.LanguageID = OTIISLanguage.English Then
                    txtAddressLine1.Text = .Address
                    txtAddressLine2.Text = .City
                    txtAddressLine3.Text = .Country
                    txtAltAddressLine1.Text = .Address
                    txtAltAddressLine2.Text = .City
                    txtAltAddressLine3.Text = .Country
                Else
                    txtAltAddressLine1.Text = .Country
                    txtAltAddressLine2.Text = .City
                    txtAltAddressLine3.Text = .Address
                End If
                txtPostCode.Text = .PostCode
            End With
        ElseIf CurrentMode = Mode.Normal Then
            If SelectedProspect Is Nothing Then Exit Sub
            With SelectedProspect
                If .MyLanguage.LanguageID = OTIISLanguage.English Then
                    txtAddressLine1.Text = .Address
                    txtAddressLine2.Text = .City
                    txtAddressLine3.Text = .Country
                    txtAltAddressLine1.Text = .Address
                    txtAltAddressLine2.Text = .City
                    txtAltAddressLine3.Text = .Country
                Else

                    txtAltAddressLine1.Text = .Country
                    txtAltAddressLine2.Text = .City
                    txtAltAddressLine3.Text = .Address
                End If
            End With
            txtPostCode.Text = SelectedProspect.PostCode
        End If
    End Sub

    ''' <summary>
    ''' The combo index is passed straight to GetClientType, so cboClientType must list the types in
    ''' the system's order, as LoadClientType adds them; no selection gives Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedClientType() As ClientType
        Get
            If cboClientType.SelectedIndex <= -1 Then
                SelectedClientType = Nothing
            Else
                SelectedClientType = (theSystem.GetClientType(cboClientType.SelectedIndex))
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same index mapping as SelectedClientType, against theSystem.Languages in the order
    ''' LoadLanguage adds them.
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As Language
        Get
            If cboLanguage.SelectedIndex <= -1 Then
                Return Nothing
            Else
                Return CType(theSystem.Languages(cboLanguage.SelectedIndex), Language)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Selecting index 0 raises cboClientType_SelectedIndexChanged during loading, so the first
    ''' type's layout is applied before anyone chooses.
    ''' </summary>
    Private Sub LoadClientType()
        Dim i As Integer
        For i = 0 To theSystem.ClientTypeCount - 1
            cboClientType.Items.Add(theSystem.GetClientType(i).Description)
        Next
        If cboClientType.Items.Count > 0 Then cboClientType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Shows the controls each type uses: corporate gets the debit day and lease term group,
    ''' virtual hides both and shows the virtual deal panel, external shows the debit day only; an
    ''' unmatched ID changes no layout but still refreshes the extension and hottdesk prices.
    ''' </summary>
    Private Sub cboClientType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientType.SelectedIndexChanged
        If cboClientType.SelectedIndex > -1 Then
            Select Case SelectedClientType.ID
                Case OTIISClientType.Corporate
                    lblSuiteVirtual.Text = "* Select Suite to be leased to the new client"
                    cboDebitDay.Visible = True
                    lblPaymentDay.Visible = True
                    gbLeaseTerm.Visible = True
                    pVirtualDeal.Visible = False
                Case OTIISClientType.Virtual
                    lblSuiteVirtual.Text = "* Select Virtual Office Type to be allocated to the new client"
                    cboDebitDay.Visible = False
                    ' The hidden debit day is reset to its first entry so a virtual client does
                    ' not keep a day picked under another type.
                    cboDebitDay.SelectedIndex = 0
                    lblPaymentDay.Visible = False
                    gbLeaseTerm.Visible = False
                    pVirtualDeal.Visible = True
                Case OTIISClientType.External
                    lblSuiteVirtual.Text = "* This section is may not be required, please click next"
                    cboDebitDay.Visible = True
                    lblPaymentDay.Visible = True
                    gbLeaseTerm.Visible = False
                    pVirtualDeal.Visible = False
            End Select
            UpdateExtensionDefaultPrice()
            LoadDefaultHottdeskPrice()
        End If
    End Sub

    ''' <summary>
    ''' i tracks each language's position as it is added; in FreeTrial mode the position matching
    ''' the prospect's language ID is kept, so languages A, B, C with the prospect on B select index
    ''' 1, otherwise or with no match index 0 is selected.
    ''' </summary>
    Private Sub LoadLanguage()
        Dim i As Integer
        Dim EnglishIndex As Integer = -1
        For Each MyLanguage As Language In theSystem.Languages
            cboLanguage.Items.Add(MyLanguage.LanguageName)
            If CurrentMode = Mode.FreeTrial Then
                If SelectedProspect.MyLanguage.LanguageID = MyLanguage.LanguageID Then
                    EnglishIndex = i
                End If
            End If
            i += 1
        Next
        If EnglishIndex > -1 Then
            cboLanguage.SelectedIndex = EnglishIndex
        ElseIf cboLanguage.Items.Count > 0 Then
            cboLanguage.SelectedIndex = 0
        End If
    End Sub



    '----------------------End client creation after the proposal

#End Region

    ''' <summary>
    ''' LoadMonth must run before dtpStart is set, because the start handler reads the selected
    ''' month count to compute the end date, and through that end change also raises
    ''' dtpEnd_ValueChanged.
    ''' </summary>
    Private Sub LoadLeaseTermPage()
        LoadMonth()
        LoadVirtualStartDatePage()
        dtpStart.Value = OTIISServerTime.Date
        ' dtpStart first takes OTIISServerTime's date and moves to a week from today when a
        ' prospect is present.
        If (Not SelectedProspect Is Nothing) Then dtpStart.Value = Today.AddDays(7)
        ' When the site has no available item of the kind the selected type needs, the term,
        ' suite, deal and deposit inputs are disabled and their labels tell the user to click
        ' next.
        If cboClientType.SelectedIndex > -1 Then
            If CurrentSite.GetAvailableItemByType(OTIISItemType.Suite) Is Nothing And SelectedClientType.ID = OTIISClientType.Corporate Then
                If CurrentSite.GetAvailableItemByType(OTIISItemType.Suite) Is Nothing Then
                    LogErr("Current Site is:" & CurrentSite.SiteID)
                End If
                lblTerm.Text = "Suite allocation is not available at current site, please click next"
                dtpStart.Enabled = False
                dtpEnd.Enabled = False
                cboMonth.Enabled = False
                gbLeaseTerm.Visible = False
                ' Ticking skip lease raises chkSkipLease_CheckedChanged, which hides the suite,
                ' virtual item, deal and deposit panels.
                chkSkipLease.Checked = True
                chkSkipLease.Visible = False
                lblSuiteVirtual.Text = "Suite allocation is not available at current site, please click next"
                pSuite.Enabled = False
                lblDeal.Text = "Suite allocation is not available at current site, please click next"
                pDeal.Enabled = False
                lblSecurityDeposit.Text = "Suite allocation is not available at current site, please click next"
                pDeposit.Enabled = False
            ElseIf CurrentSite.GetAvailableItemByType(OTIISItemType.VirtualOffice) Is Nothing And SelectedClientType.ID = OTIISClientType.Virtual Then
                lblTerm.Text = "Virtual Office is not available at current site, please click next"
                dtpStart.Enabled = False
                dtpEnd.Enabled = False
                cboMonth.Enabled = False
                gbLeaseTerm.Visible = False
                chkSkipLease.Visible = False
                pVirtualDeal.Visible = True
                LoadVirtualStartDatePage()
                lblSuiteVirtual.Text = "Virtual Office is not available at current site, please click next"
                pSuite.Enabled = False
                lblDeal.Text = "Virtual Officen is not available at current site, please click next"
                pDeal.Enabled = False
                lblSecurityDeposit.Text = "Virtual Office is not available at current site, please click next"
                pDeposit.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' One box drives every lease-related panel, so skipping also hides the deal and deposit
    ''' inputs.
    ''' </summary>
    Private Sub chkSkipLease_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSkipLease.CheckedChanged
        gbLeaseTerm.Enabled = Not chkSkipLease.Checked
        pSuite.Visible = Not chkSkipLease.Checked
        pVirtualItem.Visible = Not chkSkipLease.Checked
        pDeal.Visible = Not chkSkipLease.Checked
        pDeposit.Visible = Not chkSkipLease.Checked
    End Sub

    ''' <summary>
    ''' The end is the day before the same date N months on; AddMonths clamps to the month's last
    ''' day, so 31 Aug plus 6 months is 28 Feb in a non-leap year and the end becomes 27 Feb.
    ''' Extension and smart office starts follow the term start.
    ''' </summary>
    Private Sub dtpStart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpStart.ValueChanged
        txtCommencementDate.Text = dtpStart.Value.ToLongDateString
        dtpEnd.Value = dtpStart.Value.AddMonths(CType(cboMonth.SelectedItem, Integer)).AddDays(-1)
        UpdateDurationValue()
        dtpExtensionStart.Value = dtpStart.Value
        dtpSmartOfficeStart.Value = dtpStart.Value
    End Sub

    ''' <summary>
    ''' Any end change puts the whole duration into the first period and zeroes the others, so
    ''' MyDealType reads OnePeriod while the duration is positive; extension and smart office ends
    ''' follow.
    ''' </summary>
    Private Sub dtpEnd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpEnd.ValueChanged
        UpdateDurationValue()
        txtFirst.Text = txtDuration.Text
        txtSecond.Text = 0
        txtThird.Text = 0

        dtpExtensionEnd.Value = dtpEnd.Value
        dtpSmartOfficeEnd.Value = dtpEnd.Value

        'set up the default renew date to 6 month anniversary of term start date
        If dtpStart.Value.AddMonths(6).AddDays(-1) >= dtpEnd.Value.Date Then
            ' Reached when the term ends on or before six months less a day: start 1 Mar with 3
            ' months ends 31 May, and renew becomes 31 Aug.
            dtpRenew.Value = dtpStart.Value.AddMonths(6).AddDays(-1)
        Else
            ' Longer terms: start 1 Mar with 12 months ends 28 Feb, after 31 Aug, so renew becomes
            ' 27 Feb.
            dtpRenew.Value = dtpEnd.Value.Date.AddDays(-1)
        End If
    End Sub

    ''' <summary>
    ''' Compares case-insensitively with UNITDESCMONTH; with another unit or no month selected, the
    ''' duration box keeps its text.
    ''' </summary>
    Private Sub UpdateDurationValue()
        'only update when the term unit is in month
        If cboUnitOfLength.SelectedIndex > -1 AndAlso CType(cboUnitOfLength.SelectedItem, String).ToUpper = UNITDESCMONTH.ToUpper Then
            If cboMonth.SelectedIndex > -1 Then
                txtDuration.Text = CInt(cboMonth.SelectedItem)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting the last entry, 12, raises cboMonth_SelectedIndexChanged, so a fresh wizard
    ''' defaults to a twelve-month term.
    ''' </summary>
    Private Sub LoadMonth()
        Dim MonthIndex As Integer
        cboMonth.Items.Clear()
        For MonthIndex = 1 To 12
            cboMonth.Items.Add(MonthIndex)
        Next
        cboMonth.SelectedIndex = cboMonth.Items.Count - 1
    End Sub

    Private Sub cboMonth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth.SelectedIndexChanged
        ' Here too the end date is the day before the same date N months later. Start 1 Mar
        ' with 12 months gives 28 Feb of the next year. A changed value raises dtpEnd_ValueChanged,
        ' which resets the period split and the renew date.
        dtpEnd.Value = dtpStart.Value.AddMonths(CType(cboMonth.SelectedItem, Integer)).AddDays(-1)
        ' Only once breakdown options exist: the whole term goes into the first period and the
        ' breakdown resets to its first option, so MyDealBreakDown reads 1.
        If cboBreakDown.Items.Count > 0 Then
            txtFirst.Text = CInt(cboMonth.SelectedItem)
            cboBreakDown.SelectedIndex = 0
        End If

        ' Set here whatever unit of length is chosen, unlike UpdateDurationValue.
        If cboMonth.SelectedIndex > -1 Then
            txtDuration.Text = CInt(cboMonth.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' Every rent edit, including the one made when a suite is selected, recomputes the total
    ''' charge.
    ''' </summary>
    Private Sub txtRent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRent.TextChanged
        CalculateTotalCharge()
    End Sub

    ''' <summary>
    ''' Ticking the two-months-half button raises its handler, which records that discount and hides
    ''' the discount panel; setting the virtual start copies it to the extension and smart office
    ''' starts.
    ''' </summary>
    Private Sub LoadVirtualStartDatePage()
        LoadDiscountMonth()
        txtDiscount.Text = 0
        rbtn2MonthHalf.Checked = True
        dtpVirtualStart.Value = OTIISServerTime.Date
    End Sub

    ''' <summary>
    ''' Offers 1 to 12 months and defaults to 1.
    ''' </summary>
    Private Sub LoadDiscountMonth()
        Dim MonthIndex As Integer
        cboDiscountMonth.Items.Clear()
        For MonthIndex = 1 To 12
            cboDiscountMonth.Items.Add(MonthIndex)
        Next
        cboDiscountMonth.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The extension and smart office starts take whichever of this date and dtpStart changed last.
    ''' </summary>
    Private Sub dtpVirtualStart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpVirtualStart.ValueChanged
        dtpExtensionStart.Value = dtpVirtualStart.Value
        dtpSmartOfficeStart.Value = dtpVirtualStart.Value

    End Sub

    ''' <summary>
    ''' Each discount handler runs on both tick and untick, but only a ticked button records its
    ''' discount type; every option except manual hides the discount panel.
    ''' </summary>
    Private Sub rbtnFirstMonthFree_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnFirstMonthFree.CheckedChanged
        pDiscount.Visible = Not rbtnFirstMonthFree.Checked
        If rbtnFirstMonthFree.Checked Then _SelectedDiscountType = DiscountType.FirstMonthFree
    End Sub

    Private Sub rbtnFirstMonthHalf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnFirstMonthHalf.CheckedChanged
        pDiscount.Visible = Not rbtnFirstMonthHalf.Checked
        If rbtnFirstMonthHalf.Checked Then _SelectedDiscountType = DiscountType.FirstMonthHalf
    End Sub

    Private Sub rbtn2MonthFree_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn2MonthFree.CheckedChanged
        pDiscount.Visible = Not rbtn2MonthFree.Checked
        If rbtn2MonthFree.Checked Then _SelectedDiscountType = DiscountType.FirstTwoMonthFree
    End Sub

    Private Sub rbtn2MonthHalf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtn2MonthHalf.CheckedChanged
        pDiscount.Visible = Not rbtn2MonthHalf.Checked
        If rbtn2MonthHalf.Checked Then _SelectedDiscountType = DiscountType.FirstTwoMonthHalf
    End Sub

    Private Sub rbtnNoDiscount_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnNoDiscount.CheckedChanged
        pDiscount.Visible = Not rbtnNoDiscount.Checked
        If rbtnNoDiscount.Checked Then _SelectedDiscountType = DiscountType.NoDiscount
    End Sub

    ''' <summary>
    ''' Only the manual option shows the discount panel.
    ''' </summary>
    Private Sub rbtnManual_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnManual.CheckedChanged
        pDiscount.Visible = rbtnManual.Checked
        If rbtnManual.Checked Then _SelectedDiscountType = DiscountType.DefineManually
    End Sub


    ''' <summary>
    ''' Clears the suite and virtual office details before the lists are filled; selecting the first
    ''' suite then refills price and rent through cboSuite_SelectedIndexChanged.
    ''' </summary>
    Private Sub LoadSuitePage()
        lblView.Text = ""
        lblChargeUnit.Text = ""
        lblStatus.Text = ""
        lblDescription.Text = ""
        txtSuitePrice.Text = ""
        txtRent.Text = ""
        rtxtLeaseNote.Text = ""
        lblVirtualDescription.Text = ""
        lblVirtualChargeUnit.Text = ""
        txtVirtualListPrice.Text = 0
        txtVirtualPrice.Text = 0
        LoadSuiteList()
        LoadVirtualOfficeList()
    End Sub

    ''' <summary>
    ''' Combo positions match CurrentSite.GetSuite indexes, which the selection handler relies on;
    ''' with no suites the combo and details group are disabled.
    ''' </summary>
    Private Sub LoadSuiteList()
        Dim i As Integer
        For i = 0 To CurrentSite.SuiteCount - 1
            cboSuite.Items.Add(CurrentSite.GetSuite(i).SuiteNo)
        Next
        If cboSuite.Items.Count > 0 Then
            cboSuite.SelectedIndex = 0
        Else
            cboSuite.Enabled = False
            gbSuiteDetails.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' List price and rent both start at the suite's unit price, and rent stays editable with
    ''' focus; a suite already in use disables the details group and shows its client code when one
    ''' is known.
    ''' </summary>
    Private Sub cboSuite_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSuite.SelectedIndexChanged
        If cboSuite.SelectedIndex > -1 Then
            _Suite = CurrentSite.GetSuite(cboSuite.SelectedIndex)
            If _Suite Is Nothing Then Exit Sub
            txtSuitePrice.Text = _Suite.UnitPrice
            txtRent.Text = _Suite.UnitPrice
            If _Suite.ExternalView Then
                lblView.Text = "External View"
            Else
                lblView.Text = "Internal View"
            End If
            lblChargeUnit.Text = _Suite.ChargeUnit.ToString
            lblDescription.Text = _Suite.Description
            If _Suite.IsInUse = False Then
                lblStatus.Text = "Currently Available for new Lease"
                gbSuiteDetails.Enabled = True
            Else
                If _Suite.Client Is Nothing Then
                    lblStatus.Text = "Currently on lease "
                Else

                    lblStatus.Text = "Currently on lease to " & _Suite.Client.ClientCode
                End If

                gbSuiteDetails.Enabled = False
            End If
            txtRent.SelectAll()
            txtRent.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Holds only virtual office items, in the same order as cboVirtualItem, so a combo index maps
    ''' to this list and not to the site's full item list.
    ''' </summary>
    Private ReadOnly Property VirtualItems() As ArrayList
        Get
            Return _VirtualItems
        End Get
    End Property

    ''' <summary>
    ''' Site items Suite, Virtual A, Virtual B give combo entries 0 and 1 matching VirtualItems 0
    ''' and 1, not site indexes 1 and 2; with no virtual offices the combo and details group are
    ''' disabled.
    ''' </summary>
    Private Sub LoadVirtualOfficeList()
        Dim i As Integer
        Dim MyVirtualItem As AvailableItem
        cboVirtualItem.Items.Clear()
        _VirtualItems = New ArrayList
        For i = 0 To CurrentSite.AvailableItemCount - 1
            MyVirtualItem = CurrentSite.GetAvailableItem(i)
            If MyVirtualItem.ItemType = OTIISItemType.VirtualOffice Then
                VirtualItems.Add(MyVirtualItem)
                cboVirtualItem.Items.Add(CurrentSite.GetAvailableItem(i).ItemCode)
            End If
        Next
        If cboVirtualItem.Items.Count > 0 Then
            cboVirtualItem.SelectedIndex = 0
        Else
            cboVirtualItem.Enabled = False
            gbVirtualItemDetails.Enabled = False
        End If
    End Sub


End Class
