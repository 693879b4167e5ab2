' Lists web enquiries filtered by domain, date range, enquiry type and free-text criteria, and
' opens the selected one for viewing or as a new prospect. ShowWebEnquiry fills the combos, sets
' default dates and runs the first query before showing the form. Each filter change or search
' calls RefreshView, which re-queries theSystem and rebinds the grid to the returned DataView. The
' grid's current row index is read back into that same view to fetch the underlying typed row.
Imports System.ComponentModel
Imports OTIISSystemLib
Public Class frmSelectWebEnquiry

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Result of the last query and the grid's data source; stays Nothing until RefreshView has run
    ''' with a domain selected.
    ''' </summary>
    Private theView As DataView

    Private ReadOnly Property DateFrom() As Date
        Get
            Return dtpFrom.Value.Date
        End Get
    End Property

    Private ReadOnly Property DateTo() As Date
        Get
            Return dtpTo.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' Looks up the code through _DomainList, whose order matches the combo items; -1 means no
    ''' domain is selected and blocks querying.
    ''' </summary>
    Private ReadOnly Property SelectedDomainCode() As Integer
        Get
            If cboDomain.SelectedIndex <= -1 Then
                Return -1
            Else
                Return CType(_DomainList(cboDomain.SelectedIndex), WebDomain).DomainCode
            End If
        End Get
    End Property

    ''' <summary>
    ''' Index 0 of the combo is the "View All" entry, so types are offset by one: combo index 3 maps
    ''' to WebEnquiryTypes(2), and "View All" yields Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedWebEnquiryType() As WebEnquiryType
        Get
            If cboWebEnquiryType.SelectedIndex <= 0 Then Return Nothing
            Return CType(theSystem.WebEnquiryTypes(cboWebEnquiryType.SelectedIndex - 1), WebEnquiryType)
        End Get
    End Property

    ''' <summary>
    ''' Holds only the domains whose country matches the current site, added in the same order as
    ''' cboDomain's items.
    ''' </summary>
    Private _DomainList As ArrayList
    Friend Sub ShowWebEnquiry()
        FormatDataGrid()
        LoadWebEnquiryType()
        txtCriteria.Text = String.Empty
        LoadDomain()
        ' Defaults to yesterday through today; the DateFrom and DateTo properties drop the time
        ' part.
        dtpFrom.Value = Today.AddDays(-1)
        dtpTo.Value = Today
        RefreshView()
        ' Attached only after the dates are set, so the two assignments above do not each trigger
        ' a query; both pickers share one handler.
        AddHandler dtpFrom.ValueChanged, AddressOf dtpFrom_ValueChanged
        AddHandler dtpTo.ValueChanged, AddressOf dtpFrom_ValueChanged

        Me.Show()
    End Sub

    Private Sub LoadWebEnquiryType()
        cboWebEnquiryType.Items.Clear()
        cboWebEnquiryType.Items.Add("- View All -")
        For X As Integer = 0 To theSystem.WebEnquiryTypes.Count - 1
            cboWebEnquiryType.Items.Add(theSystem.WebEnquiryTypes(X).Description)
        Next

        ' Set before the handler is attached, so choosing "View All" here does not run a query.
        cboWebEnquiryType.SelectedIndex = 0
        AddHandler cboWebEnquiryType.SelectedIndexChanged, AddressOf cboWebEnquiryType_SelectedIndexChanged
    End Sub

    Private Sub LoadDomain()
        cboDomain.Items.Clear()
        _DomainList = New ArrayList
        For X As Integer = 0 To theSystem.WebDomains.Count - 1
            If CurrentSite.Country.CountryCode = CType(theSystem.WebDomains(X), WebDomain).CountryCode Then
                cboDomain.Items.Add(CType(theSystem.WebDomains(X), WebDomain).URL)
                _DomainList.Add(CType(theSystem.WebDomains(X), WebDomain))
            End If
        Next

        ' With no domain for the site's country, the selection stays -1 and RefreshView returns
        ' without querying.
        If cboDomain.Items.Count > 0 Then
            cboDomain.SelectedIndex = 0
            AddHandler cboDomain.SelectedIndexChanged, AddressOf cboDomain_SelectedIndexChanged
        End If
    End Sub

    Private Sub RefreshView()
        If SelectedDomainCode = -1 Then Return

        theView = theSystem.GetAllWebEnquiry(SelectedDomainCode, _
            DateFrom, DateTo, SelectedWebEnquiryType, txtCriteria.Text.Trim)
        dgWebEnquiry.DataSource = theView

        StatusBarPanel1.Text = "No of Record:" & theView.Count
    End Sub

    Private Sub FormatDataGrid()
        ' Applies the site culture to every column of the existing table styles; each column style
        ' must be a DataGridTextBoxColumn for this cast.
        For Each aDataGridTableStyle As DataGridTableStyle In dgWebEnquiry.TableStyles
            For Each Column As DataGridTextBoxColumn In aDataGridTableStyle.GridColumnStyles
                Column.FormatInfo = CurrentSite.CultureInfo()
            Next
        Next
    End Sub

    Private Sub txtCriteria_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCriteria.GotFocus
        ' While the criteria box has focus, Enter runs the search; leaving it restores View as the
        ' default button.
        AcceptButton = btnSearchClient
    End Sub

    Private Sub txtCriteria_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCriteria.Validating
        AcceptButton = btnView
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        RefreshView()
    End Sub


    Private Sub txtCriteria_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriteria.KeyDown
        If e.KeyCode = Keys.Enter Then RefreshView()
    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RefreshView()
    End Sub

    Private Sub cboWebEnquiryType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cboWebEnquiryType.SelectedIndex <= -1 Then Return
        RefreshView()
    End Sub

    Private Sub dgWebEnquiry_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgWebEnquiry.CurrentCellChanged

        If dgWebEnquiry.CurrentRowIndex <= -1 Then Return
        ' Highlights the whole row whenever the current cell moves.
        dgWebEnquiry.Select(dgWebEnquiry.CurrentRowIndex)
    End Sub

    Private Sub cboDomain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDomain.SelectedIndexChanged
        If cboDomain.SelectedIndex <= -1 Then Return
        RefreshView()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click, dgWebEnquiry.DoubleClick
        ' CurrentRowIndex is a position in theView, so the row is taken from the view, not from
        ' the base table.
        If dgWebEnquiry.CurrentRowIndex <= -1 Then Return
        With New frmWebEnquiry
            .ShowWebEnquiry(New WebEnquiry(CType(theView(dgWebEnquiry.CurrentRowIndex).Row, OTIISDBLib.WebEnquiryDataSet.view_WebEnquiryRow)))
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Disposed after closing so the form's resources are released at once.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Copies the view's rows using the columns of the grid's first table style.
        CopyToClipboard(theView, dgWebEnquiry.TableStyles(0))
    End Sub

    Private Sub btnNewProspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewProspect.Click
        ' Also guards against no query having run yet, when theView is still Nothing.
        If theView Is Nothing OrElse dgWebEnquiry.CurrentRowIndex <= -1 Then Return
        With New frmProspect
            .ShowAdd(New WebEnquiry(CType(theView(dgWebEnquiry.CurrentRowIndex).Row, OTIISDBLib.WebEnquiryDataSet.view_WebEnquiryRow)))
        End With
    End Sub
End Class
