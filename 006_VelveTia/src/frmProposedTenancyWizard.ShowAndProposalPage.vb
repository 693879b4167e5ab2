' Runs a tab-based wizard for a proposed tenancy, started either from a prospect (add mode) or
' from an existing tenancy agreement (edit mode). Both entry points set the mode and the source
' object, then LoadPages builds the ordered page list and shows only the first page. In add mode
' the first page binds the prospect's proposals to a grid. Validating that page keeps a chosen
' proposal only if its site matches the current site, then fills the tenant page. The tenant page
' is filled from the prospect or from the agreement depending on the mode, so the mode must be set
' before any page loads.
Imports System.Data.SqlClient
Imports OTIISSystemLib.ProposedTenancy
Imports OTIISSystemLib.KPIs.SpaceUsage
Imports XceedDateTimePickerControl
Imports OTIISSystemLib.Security.Permission

Partial Public Class frmProposedTenancyWizard
    Inherits System.Windows.Forms.Form

#Region " Load Pages "
    ''' <summary>
    ''' Created on first use and holds the wizard pages in order. The tab control itself starts with
    ''' only the first of these pages.
    ''' </summary>
    Private ReadOnly Property MyPageList() As ArrayList
        Get
            If _MyPageList Is Nothing Then
                _MyPageList = New ArrayList
            End If
            Return _MyPageList
        End Get
    End Property

    Private Property CurrentPage() As TabPage
        Get
            Return _CurrentPage
        End Get
        Set(ByVal Value As TabPage)
            _CurrentPage = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds the prospect passed to ShowWizard. It is never assigned in edit mode, so only add-mode
    ''' paths may read it.
    ''' </summary>
    Private ReadOnly Property MyPropspect() As OTIISSystemLib.Prospect
        Get
            Return _Prospect
        End Get
    End Property

    ''' <summary>
    ''' Assigned only by ShowWizardReview, so only edit-mode paths may read it.
    ''' </summary>
    Private ReadOnly Property MyTenancyAgreement() As OTIISSystemLib.ProposedTenancy
        Get
            Return _TenancyAgreement
        End Get
    End Property

    Friend Sub ShowWizard(ByVal Prospect As OTIISSystemLib.Prospect)
        ' The mode is set before LoadPages because LoadPages and LoadTenantPage both branch on it.
        Me.CurrentMode = Mode.Add
        _Prospect = Prospect
        Me.LoadColorPanel()
        FormatDataGrid()
        LoadPages()
        AddHandler txtTotalDeposit.TextChanged, AddressOf txtDeposit_TextChanged
        ' Clears the status bar, which validation later uses for messages such as a missing
        ' proposal selection.
        sbpProposedTenancyWizard.Text = ""
        Me.Show()
    End Sub

    Friend Sub ShowWizardReview(ByVal TenancyAgreement As OTIISSystemLib.ProposedTenancy)

        Me.CurrentMode = Mode.Edit
        _TenancyAgreement = TenancyAgreement
        Me.LoadColorPanel()
        FormatDataGrid()
        LoadPages()
        AddHandler txtTotalDeposit.TextChanged, AddressOf txtDeposit_TextChanged
        sbpProposedTenancyWizard.Text = ""
        Me.Show()

    End Sub

    Private Sub LoadPages()
        ' Removes every tab so that only the page added below is visible.
        Me.tbcProposedTenancy.TabPages.Clear()

        If Me.CurrentMode = Mode.Add Then

            MyPageList.Add(tbpSelectProposal)
            MyPageList.Add(tbpTenant)
            MyPageList.Add(tbpGuarantor)
            MyPageList.Add(tbpBank)
            MyPageList.Add(tbpSuite)
            MyPageList.Add(tbpDeal)
            MyPageList.Add(tbpRent)
            MyPageList.Add(tbpPreview)
            MyPageList.Add(tbpConfirm)

            Me.tbcProposedTenancy.TabPages.Add(tbpSelectProposal)
            Me.tbcProposedTenancy.SelectedTab = tbpSelectProposal
            Me.CurrentPage = tbpSelectProposal
            ' The first page has nothing before it.
            btnBackTo.Enabled = False


            ' Only the proposal page is filled here; ValidateProposalPage fills the tenant page
            ' once the user moves on.
            LoadProposalPage()
        Else

            MyPageList.Add(tbpTenant)
            MyPageList.Add(tbpGuarantor)
            MyPageList.Add(tbpBank)
            MyPageList.Add(tbpSuite)
            MyPageList.Add(tbpDeal)
            MyPageList.Add(tbpRent)
            MyPageList.Add(tbpPreview)
            MyPageList.Add(tbpConfirm)

            Me.tbcProposedTenancy.TabPages.Add(tbpTenant)
            Me.tbcProposedTenancy.SelectedTab = tbpTenant
            Me.CurrentPage = tbpTenant
            btnBackTo.Enabled = False
            LoadTenantPage()
        End If
    End Sub
#End Region

#Region " Select Proposal "
    Private ReadOnly Property view_Proposal() As DataView
        Get
            Return _view_Proposal
        End Get
    End Property

    Private ReadOnly Property SelectedProposal() As OTIISSystemLib.OnlineProposal
        Get
            Return _SelectedProposal
        End Get
    End Property

    Private Sub LoadProposalPage()
        _view_Proposal = MyPropspect.GetAllProposals
        rbtnWithProposal.Checked = True

        dgProposal.DataSource = view_Proposal

        ' With no proposals, the grid and the "with proposal" option are disabled and "no
        ' proposal" is forced on. Checking it raises rbtnNoProposal_CheckedChanged, which greys
        ' the grid.
        If view_Proposal.Count = 0 Then
            dgProposal.Enabled = False
            rbtnWithProposal.Enabled = False
            rbtnWithProposal.Checked = False

            rbtnNoProposal.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Returns False to keep the user on this page. As a side effect on success, it fills the
    ''' tenant page.
    ''' </summary>
    Private Function ValidateProposalPage() As Boolean
        If rbtnWithProposal.Checked Then
            ' A CurrentRowIndex of -1 means no grid row is current.
            If dgProposal.CurrentRowIndex <= -1 Then
                sbpProposedTenancyWizard.Text = "Please select proposal"
                Return False
            Else
                ' The grid is bound directly to view_Proposal, so the grid's current row index
                ' also indexes the view.
                _SelectedProposal = New OTIISSystemLib.OnlineProposal(CType(view_Proposal(dgProposal.CurrentRowIndex).Row, OTIISDBLib.ProposedTenancyDataSet.view_ProspectOnlineProposalRow))
                ' A proposal for a suite at another site is rejected and the stored selection is
                ' cleared, so nothing from it carries forward.
                If SelectedProposal.SiteID <> CurrentSite.SiteID Then
                    OTIISMessageBox.Show("This suite does not belong to current login site. Only suites in the current site can be selected.", "Suite belogs to other site", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    _SelectedProposal = Nothing
                    Return False
                End If
            End If
        End If

        ' Choosing "no proposal" drops any selection kept from an earlier pass and reloads the
        ' pages that depend on it.
        If rbtnNoProposal.Checked Then
            ResetProposalSelection()
        End If

        LoadTenantPage()
        Return True

    End Function

    ''' <summary>
    ''' Highlights the whole row whenever the current cell moves, so the selection matches
    ''' CurrentRowIndex.
    ''' </summary>
    Private Sub dgProposal_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProposal.CurrentCellChanged
        If dgProposal.CurrentRowIndex > -1 Then
            dgProposal.Select(dgProposal.CurrentRowIndex)
        End If
    End Sub

    Private Sub rbtnNoProposal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnNoProposal.CheckedChanged

        'only allow to select in the list when the radio button "with proposal" is selected
        dgProposal.Enabled = Not rbtnNoProposal.Checked

        'If No proposal selected grid back colour changes to grey
        If rbtnNoProposal.Checked = True Then
            ' Indexes the first table style directly. Both entry points call FormatDataGrid before
            ' LoadPages, and LoadPages can raise this event.
            dgProposal.TableStyles(0).BackColor = Color.LightGray
            dgProposal.TableStyles(0).AlternatingBackColor = Color.LightGray
            dgProposal.TableStyles(0).SelectionBackColor = Color.LightGray
            dgProposal.TableStyles(0).SelectionForeColor = Color.Black
        Else
            ' The Reset calls restore the style's default colours instead of setting explicit
            ' ones.
            dgProposal.TableStyles(0).ResetBackColor()
            dgProposal.TableStyles(0).ResetAlternatingBackColor()
            dgProposal.TableStyles(0).ResetSelectionBackColor()
            dgProposal.TableStyles(0).ResetSelectionForeColor()
        End If
    End Sub

    ''' <summary>
    ''' Clears the proposal and reloads the suite and deal pages so they no longer show details from
    ''' the previous proposal.
    ''' </summary>
    Private Sub ResetProposalSelection()
        _SelectedProposal = Nothing

        ReloadSuitePage()

        ReLoadDealPage()
    End Sub
#End Region

#Region "Page Load"
    Private Sub LoadTenantPage()
        ' Guarded by the flag so that returning to this page leaves the values the user already
        ' entered. When the flag is set, only the focus lines below run.
        If _IsTenantPageLoaded = False Then
            If Me.CurrentMode = Mode.Add Then
                With MyPropspect

                    txtCompanyName.Text = .CompanyName
                    ' The prospect supplies no business number or web address, so those fields
                    ' start empty.
                    txtBusinessNumber.Text = String.Empty
                    txtAddressLine1.Text = .Address
                    txtAddressLine2.Text = .City
                    txtAddressLine3.Text = .Country
                    txtPostCode.Text = .PostCode
                    txtEmail.Text = .Email
                    txtPhoneNo.Text = .Phone
                    txtMobile.Text = .Mobile
                    txtWebAddress.Text = String.Empty

                    ' The head office details default to the prospect's own details, and the
                    ' contact name comes from the prospect's full name.
                    txtHOCompanyName.Text = .CompanyName
                    txtHOAddessLine1.Text = .Address
                    txtHOAddessLine2.Text = .City
                    txtHOAddessLine3.Text = .Country
                    txtHOEmail.Text = .Email
                    txtHOPOhoneNo.Text = .Phone
                    txtHOPostCode.Text = .PostCode
                    txtHOContactName.Text = .FullName

                End With

            Else
                ' Edit mode copies the stored agreement, including its separate head office
                ' record.
                With MyTenancyAgreement
                    txtCompanyName.Text = .CompanyName
                    txtBusinessNumber.Text = .BusinessRegNumber
                    txtAddressLine1.Text = .AddressLine1
                    txtAddressLine2.Text = .AddressLine2
                    txtAddressLine3.Text = .AddressLine3
                    txtPostCode.Text = .PostCode
                    txtEmail.Text = .Email
                    txtPhoneNo.Text = .PhoneNo
                    txtMobile.Text = .Mobile
                    txtWebAddress.Text = .WebAddress

                    txtHOCompanyName.Text = .HeadOffice.CompanyName
                    txtHOAddessLine1.Text = .HeadOffice.AddressLine1
                    txtHOAddessLine2.Text = .HeadOffice.AddressLine2
                    txtHOAddessLine3.Text = .HeadOffice.AddressLine3
                    txtHOEmail.Text = .HeadOffice.Email
                    txtHOPOhoneNo.Text = .HeadOffice.PhoneNo
                    txtHOPostCode.Text = .HeadOffice.PostCode
                    txtHOContactName.Text = .HeadOffice.ContactName
                End With

            End If

        End If
        ' Selecting the text first means typing replaces the company name instead of appending to
        ' it.
        txtCompanyName.SelectAll()
        txtCompanyName.Focus()

    End Sub
#End Region

End Class
