' Lists outstanding client comment summaries in a grid, lets the user narrow them by balance and
' client type, and shows aging totals and a row count. ShowComments is the entry point. It loads
' the summary view from the current site, fills both combo boxes and applies culture formatting.
' Only after that does it attach the combo change handlers, so filling the lists cannot start
' filtering early. ApplyFilter pushes the combo choices into the shared view and recomputes the
' totals. Opening a row starts a detail form on the same view and row index, and that form's
' VariationIndexChanged event moves the grid's current row to match.
Imports OTIISSystemLib
Imports ElmeZo

Partial Public Class frmSelectOutstanding

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region "Declaration"

    ''' <summary>
    ''' Shared by the grid, the filters, the copy action and any detail form opened from here; it
    ''' stays Nothing until a load succeeds.
    ''' </summary>
    Private theView As OutstandingSummaryView
    ''' <summary>
    ''' Declared WithEvents so VariationIndexChanged reaches this form; it is replaced each time a
    ''' row is opened.
    ''' </summary>
    Private WithEvents frmOutstanding As frmOutstanding

#End Region

    ''' <summary>
    ''' Combo index 0 is "- View All -" and gives Nothing, meaning no type filter. Index n gives
    ''' client type n - 1, so index 3 gives client type 2, which relies on LoadClientTypeFilter
    ''' adding the types in the same order.
    ''' </summary>
    Private ReadOnly Property SelectedClientType() As OTIISSystemLib.ClientType
        Get
            If cboClientType.SelectedIndex <= 0 Then Return Nothing
            Return theSystem.GetClientType(cboClientType.SelectedIndex - 1)
        End Get
    End Property

#Region "Function and Subrutine"
    Friend Sub ShowComments()
        StatusBarPanel1.Text = "No of Data: " & 0

        txtPeriodCode.Text = CurrentSite.GetOpenPeriod.PeriodCode
        Me.RefreshClientOutstandingView()
        Me.LoadFilter()
        Me.LoadClientTypeFilter()
        Me.FormatDataGrid()
        ' The combos were reset after the refresh had already filtered, so filtering runs again on
        ' their new values; it is skipped when no view was loaded.
        If Not theView Is Nothing Then Me.ApplyFilter()

        ' Attached only after the combos are filled, so setting their SelectedIndex there does not
        ' fire ApplyFilter; calling ShowComments again would attach the handlers a second time.
        AddHandler cboClientType.SelectedIndexChanged, AddressOf cboClientType_SelectedIndexChanged
        AddHandler cboFilter.SelectedIndexChanged, AddressOf cboFilter_SelectedIndexChanged
        MyBase.Show()
    End Sub

    Private Sub dgComment_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComment.CurrentCellChanged
        ' Highlights the whole row whenever the current cell moves.
        If dgComment.CurrentRowIndex > -1 Then dgComment.Select(dgComment.CurrentRowIndex)
    End Sub

    Friend Sub RefreshClientOutstandingView()
        Try
            Me.Cursor = Cursors.WaitCursor
            theView = CurrentSite.GetOutstandingCommentsSummary()

            dgComment.DataSource = theView

            ' This runs inside the Try, so a failure while filtering gets the same message as a
            ' failed load.
            Me.ApplyFilter()
        Catch wex As System.Net.WebException
            LogErr(wex.ToString)
            OTIISMessageBox.Show("Faile to communicate to " & OTIISSystem.WebServiceDisco & vbCrLf & _
                       "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & vbCrLf & _
                               "If the problem continues to occur, contact your local support team", _
                                "Network Problem", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Stop, _
                                MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to load preview invoice data from " & OTIISSystem.WebServiceDisco & "." & vbCrLf & _
                       "Please generate preview data again." & _
                 "If the problem continues to occur, contact your local support team", _
                  "Failed to load Preview data", _
                  MessageBoxButtons.OK, _
                  MessageBoxIcon.Stop, _
                  MessageBoxDefaultButton.Button1)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub LoadClientTypeFilter()
        cboClientType.Items.Clear()
        cboClientType.Items.Add("- View All -")

        Dim idx As Integer
        For idx = 0 To theSystem.ClientTypeCount - 1
            cboClientType.Items.Add(theSystem.GetClientType(idx).Description)
        Next
        cboClientType.SelectedIndex = 0
    End Sub

    Private Sub LoadFilter()
        cboFilter.Items.Clear()
        cboFilter.Items.Add("- Show only clients with balance -")
        cboFilter.Items.Add("- Show all clients -")
        cboFilter.SelectedIndex = 0
    End Sub

    Private Sub ApplyFilter()
        ' cboFilter index 0 means only clients with a balance, and index 1 means all clients.
        theView.FilterOnlyWithBalance = (cboFilter.SelectedIndex = 0)
        theView.ClientTypeFilter = SelectedClientType

        ' With "#0.##", 1234.5 shows as "1234.5" and 0 shows as "0", with at most two decimals.
        txt30days.Text = Format(theView.GetAging30Total, "#0.##")
        txt60days.Text = Format(theView.GetAging60Total, "#0.##")
        txt90days.Text = Format(theView.GetAging90Total, "#0.##")

        StatusBarPanel1.Text = "No of Data: " & theView.Count
    End Sub

    Private Sub FormatDataGrid()
        Dim ts As DataGridTableStyle
        Dim gc As DataGridTextBoxColumn

        ' Gives every column of every table style the site's culture, so the numbers follow the
        ' site's formatting.
        For Each ts In dgComment.TableStyles
            For Each gc In ts.GridColumnStyles
                gc.FormatInfo = CurrentSite.CultureInfo
            Next

        Next

    End Sub

    Private Sub cboClientType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The guards skip a cleared list (index -1) and a view that never loaded.
        If cboClientType.SelectedIndex > -1 AndAlso Not theView Is Nothing Then ApplyFilter()
    End Sub

    Private Sub cboFilter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboFilter.SelectedIndex > -1 AndAlso Not theView Is Nothing Then ApplyFilter()
    End Sub

    Private Sub frmOutstanding_VariationIndexChanged(ByVal idx As Integer) Handles frmOutstanding.VariationIndexChanged
        ' Unselects the old row first so that only the row shown in the detail form stays
        ' highlighted.
        dgComment.UnSelect(dgComment.CurrentRowIndex)
        dgComment.CurrentRowIndex = idx
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgComment.DoubleClick
        ' Nothing happens when no row is current or the site returns no invoice preview for that
        ' row's InvoiceNo. The grid row index is used directly against theView, so their rows must
        ' line up.
        If dgComment.CurrentRowIndex < 0 OrElse CurrentSite.GetInvoicePreview(CStr(theView(dgComment.CurrentRowIndex)("InvoiceNo"))) Is Nothing Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            ' A new detail form opens each time, and replacing the WithEvents field means only the
            ' newest form's events are handled here.
            frmOutstanding = New frmOutstanding
            frmOutstanding.MdiParent = Me.MdiParent
            frmOutstanding.ShowOutstandingComments(theView, dgComment.CurrentRowIndex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Copies the view's rows laid out by the grid's table style.
        CopyToClipboard(theView, DataGridTableStyle1)
    End Sub

#End Region

End Class
