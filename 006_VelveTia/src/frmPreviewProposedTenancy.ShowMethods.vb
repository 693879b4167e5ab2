Partial Public Class frmPreviewProposedTenancy
    Inherits System.Windows.Forms.Form

#Region " FORM CONTROLS "

#End Region

    ''' <summary>
    ''' The backing field is set only by LoadTenancy. Each Load method in the preview reads the
    ''' tenancy through this property.
    ''' </summary>
    Private ReadOnly Property MyTenancyAgreement() As ProposedTenancy
        Get
            Return _MyTenancyAgreement
        End Get
    End Property

    Private ReadOnly Property SelecedLanguage() As OTIISLanguage
        Get
            Return _SelectedLangauge
        End Get
    End Property

    ''' <summary>
    ''' Asked before saving: OK confirms the proposal, Cancel sends the user back to the wizard.
    ''' </summary>
    Friend Sub ShowConfirmation(ByVal Tenancy As ProposedTenancy)
        ' OK stays visible here, so the caller reads DialogResult to learn whether the user
        ' confirmed.
        LoadTenancy(Tenancy)
        ShowDialog()
    End Sub

    Friend Sub ShowPreview(ByVal Tenancy As ProposedTenancy)
        LoadTenancy(Tenancy)
        ' With OK hidden, Cancel is the only button left to close the preview.
        btnOK.Visible = False
        ShowDialog()
    End Sub

    Friend Sub ShowTenancyProposal(ByVal Tenancy As ProposedTenancy)
        LoadTenancy(Tenancy)
        btnOK.Visible = False
        ' Show is not modal and returns at once, unlike the other two entry points.
        Show()
    End Sub

    Private Sub LoadTenancy(ByVal Tenancy As ProposedTenancy)
        _MyTenancyAgreement = Tenancy
        ' The tenancy's LanguageCode is cast to OTIISLanguage. It must be set before the Load
        ' methods below, because they choose primary or alternate names from it.
        _SelectedLangauge = CType(Tenancy.LanguageCode, OTIISLanguage)
        AddHandler Me.MouseWheel, AddressOf Form1_MouseWheel
        ' The grid styles get their culture before the Load methods below bind data to the grids.
        FormatDataGrid()
        LoadBankDetails()
        LoadHOAddress()
        LoadCommercialReferences()
        LoadInvoiceItems()
        LoadIncludeItems()
        LoadObretroUse()
    End Sub

End Class
