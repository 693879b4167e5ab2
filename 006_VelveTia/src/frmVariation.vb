' A WinForms form that puts a client's invoice preview for the open period beside the client's
' invoice from the previous period. Each sits in its own grid, and the status bar shows last-month
' and current totals plus their variation. A ShowPreviewTransactions overload stores the preview,
' client and summary view, then fills the activity combo. The combo sets _ActivityGroup, which
' filters the item list, both grids, the totals and which comment pair is shown. Prev and Next
' walk the summary view by _Idx, offering to save edited comments before ReLoadContents swaps in
' the next client. _CurrentView must be set before LoadForm, because it reads CurrentView.
Imports OTIISSystemLib
Imports VelveTia.Globals
Imports OTIISDBLib
Partial Public Class frmVariation

    Friend Event CommentsUpdated()

    ''' <summary>
    ''' Declared WithEvents so theInvoiceLinePreview_ListChanged follows whichever view is bound to
    ''' dgPreview; each rebind moves the handler to the new view.
    ''' </summary>
    Private WithEvents theInvoiceLinePreview As DataView
    ''' <summary>
    ''' Previous-period lines bound to dgInvoiceLine, filtered like the preview grid; the item and
    ''' activity subtotal overloads sum its rows, and it is Nothing after a failed load or when no
    ''' previous invoice exists.
    ''' </summary>
    Private theInvoiceLine As DataView
    Private _InvoicePreview As InvoicePreview
    Private _AvailableItem As AvailableItem
    ''' <summary>
    ''' Runs parallel to the cboItem entries after "- View All -", so combo index i maps to
    ''' _ItemList(i - 1).
    ''' </summary>
    Private _ItemList As ArrayList
    Private _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' Previous-period invoice; Nothing makes the last-month subtotals return 0 and stops the item
    ''' handler from rebinding dgInvoiceLine.
    ''' </summary>
    Private _Invoice As Invoice
    Private Const GENERALCOMMENTS As String = "General Comments for this month"
    Private Const VARIATIONCOMMENTS As String = "Comments for Variation"

    Private _ActivityGroupList As ArrayList
    ''' <summary>
    ''' Built once from theSystem and cached for the form's life; its order matches cboActivity, so
    ''' combo index n (n &gt; 0) is element n - 1.
    ''' </summary>
    Private ReadOnly Property MyActivityList() As ArrayList
        Get
            If _ActivityGroupList Is Nothing Then
                _ActivityGroupList = New ArrayList
                For idx As Integer = 0 To theSystem.ActivityGroupCount - 1
                    Dim anActivityGroup As ActivityGroup = theSystem.GetActivityGroup(idx)
                    _ActivityGroupList.Add(anActivityGroup)
                Next
            End If
            Return _ActivityGroupList
        End Get
    End Property

    ''' <summary>
    ''' Nothing means "- View All -"; LoadItinialData sets it from the combo, and the grids, item
    ''' list, comments and totals all read it.
    ''' </summary>
    Private _ActivityGroup As ActivityGroup

    Private ReadOnly Property SelectedActivityGroup() As ActivityGroup
        Get
            Return _ActivityGroup
        End Get
    End Property

    Private _CurrentView As VariationSummaryView
    ''' <summary>
    ''' Summary list that Prev/Next navigate; its Count bounds _Idx in EnableButtons and the button
    ''' handlers.
    ''' </summary>
    Private ReadOnly Property CurrentView() As VariationSummaryView
        Get
            Return _CurrentView
        End Get
    End Property

    Friend Event VariationIndexChanged(ByVal newIndex As Integer)
    Private _Idx As Integer

    ''' <summary>
    ''' The setter raises VariationIndexChanged; the Show overloads write _Idx directly, so only
    ''' Prev/Next moves raise the event.
    ''' </summary>
    Private Property CurrentIndex() As Integer
        Set(ByVal Value As Integer)
            _Idx = Value
            RaiseEvent VariationIndexChanged(_Idx)
        End Set
        Get
            Return _Idx
        End Get
    End Property

    ''' <summary>
    ''' Opens at index 0 on the site's variation comments summary with "- View All -" selected. The
    ''' closing UpdateVariationDisplay recomputes the totals after last month's lines are loaded,
    ''' since the item selection made inside LoadActivity ran before _Invoice was set.
    ''' </summary>
    Friend Shadows Sub ShowPreviewTransactions(ByVal InvoicePreview As InvoicePreview)
        _Idx = 0
        _InvoicePreview = InvoicePreview
        _Client = InvoicePreview.Client
        _ItemList = New ArrayList
        _CurrentView = CurrentSite.GetVariationCommentsSummary
        LoadForm()
        txtClientCode.Text = _InvoicePreview.Client.ClientCode
        txtClientName.Text = _InvoicePreview.Client.CompanyName
        StatusBarPanel3.Text = "Current Month: " & _InvoicePreview.SubTotal
        lblCurrent.Text = "Preview Invoice lines in Current Period -" & CurrentSite.GetOpenPeriod.ToDescription()
        LoadActivity()
        LoadCurrentInvoiceLine()
        LoadLastMonthInvoiceLine()
        UpdateVariationDisplay()
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' Opens at a given index with an activity group preselected; LoadActivity(Activity) sets the
    ''' combo before the grids load, so they come up filtered to that group.
    ''' </summary>
    Friend Shadows Sub ShowPreviewTransactions(ByVal CurrentView As VariationSummaryView, _
                                               ByVal CurrentIdx As Integer, _
                                               ByVal InvoicePreview As InvoicePreview, _
                                               ByVal Activity As ActivityGroup)
        _Idx = CurrentIdx
        _InvoicePreview = InvoicePreview
        _Client = InvoicePreview.Client
        _ItemList = New ArrayList
        _CurrentView = CurrentView
        LoadForm()
        txtClientCode.Text = _InvoicePreview.Client.ClientCode
        txtClientName.Text = _InvoicePreview.Client.CompanyName
        StatusBarPanel3.Text = "Current Month: " & _InvoicePreview.SubTotal
        lblCurrent.Text = "Preview Invoice lines in Current Period -" & CurrentSite.GetOpenPeriod.ToDescription()

        LoadActivity(Activity)
        LoadCurrentInvoiceLine()
        LoadLastMonthInvoiceLine()
        UpdateVariationDisplay()
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' Opens at a given index with "- View All -"; the totals come from the UpdateVariationDisplay
    ''' that the item selection inside LoadActivity triggers.
    ''' </summary>
    Friend Shadows Sub ShowPreviewTransactions(ByVal CurrentView As VariationSummaryView, _
                                              ByVal CurrentIdx As Integer, _
                                              ByVal InvoicePreview As InvoicePreview)
        _Idx = CurrentIdx
        _ItemList = New ArrayList
        _InvoicePreview = InvoicePreview
        _Client = InvoicePreview.Client
        _CurrentView = CurrentView
        LoadForm()
        txtClientCode.Text = _InvoicePreview.Client.ClientCode
        txtClientName.Text = _InvoicePreview.Client.CompanyName
        StatusBarPanel3.Text = "Current Month: " & _InvoicePreview.SubTotal
        lblCurrent.Text = "Preview Invoice lines in Current Period -" & CurrentSite.GetOpenPeriod.ToDescription()

        LoadActivity()
        LoadLastMonthInvoiceLine()
        LoadCurrentInvoiceLine()
        MyBase.Show()
    End Sub

    ''' <summary>
    ''' SetTitle and EnableButtons read CurrentView, so callers assign _CurrentView first.
    ''' </summary>
    Private Sub LoadForm()
        SetTitle()
        txtComment.Text = String.Empty
        txtSnrComment.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        StatusBarPanel2.Text = String.Empty
        EnableButtons()
        FormatDataGrid()
    End Sub

    ''' <summary>
    ''' Used by Prev/Next to show another client while keeping the chosen activity. LoadComments
    ''' reloads both boxes so IsCommentsUpdated compares against the new client's stored text.
    ''' </summary>
    Private Overloads Sub ReLoadContents(ByVal InvoicePreview As InvoicePreview, ByVal idx As Integer)
        _Client = InvoicePreview.Client
        _InvoicePreview = InvoicePreview
        txtClientCode.Text = _InvoicePreview.Client.ClientCode
        txtClientName.Text = _InvoicePreview.Client.CompanyName
        StatusBarPanel1.Text = ""
        StatusBarPanel2.Text = ""
        StatusBarPanel3.Text = "Current Month: " & _InvoicePreview.SubTotal
        lblCurrent.Text = "Preview Invoice lines in Current Period -" & CurrentSite.GetOpenPeriod.ToDescription()
        LoadLastMonthInvoiceLine()
        ' idx is the combo's current index, so normally no SelectedIndexChanged fires and
        ' _ActivityGroup stays as it was.
        LoadActivity(idx)
        LoadCurrentInvoiceLine()
        ' The load methods filter only by activity; re-running the item handler narrows both grids
        ' to the selected item for the new client.
        If cboItem.SelectedIndex > 0 Then cboItem_SelectedIndexChanged(cboItem, EventArgs.Empty)
        LoadComments()
        UpdateVariationDisplay()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Resets the activity combo to "- View All -" instead of keeping the current choice.
    ''' </summary>
    Private Overloads Sub ReLoadContents(ByVal InvoicePreview As InvoicePreview)
        _Client = InvoicePreview.Client
        _InvoicePreview = InvoicePreview
        txtClientCode.Text = _InvoicePreview.Client.ClientCode
        txtClientName.Text = _InvoicePreview.Client.CompanyName
        StatusBarPanel1.Text = String.Empty
        StatusBarPanel2.Text = String.Empty
        StatusBarPanel3.Text = "Current Month: " & _InvoicePreview.SubTotal
        lblCurrent.Text = "Preview Invoice lines in Current Period -" & CurrentSite.GetOpenPeriod.ToDescription()
        LoadLastMonthInvoiceLine()
        LoadCurrentInvoiceLine()
        LoadActivity()
        LoadComments()
        UpdateVariationDisplay()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Binds the previous period's lines to dgInvoiceLine, filtered by SelectedActivityGroup. With
    ''' no previous period only the label changes and the grid keeps its old binding.
    ''' </summary>
    Private Sub LoadLastMonthInvoiceLine()
        'Load Last Month Invoice
        Dim PreviousPeriod As AccountPeriod = CurrentSite.GetOpenPeriod.GetPreviousPeriod(1)
        Try
            If Not (PreviousPeriod Is Nothing) Then
                Cursor = Cursors.WaitCursor
                lblPrevious.Text = "Invoice lines in Previous Period -" & PreviousPeriod.ToDescription()
                Dim PeriodCode As String = PreviousPeriod.PeriodCode
                ' May go over the network; WebException is caught first because VB takes the first
                ' matching Catch, and a general Exception clause placed earlier would swallow it.
                _Invoice = _InvoicePreview.Client.GetInvoice(PreviousPeriod)
                If Not (_Invoice Is Nothing) Then
                    If SelectedActivityGroup Is Nothing Then
                        theInvoiceLine = _Invoice.GetAllInvoiceLines()
                    Else
                        theInvoiceLine = _Invoice.GetAllInvoiceLines(SelectedActivityGroup)
                    End If
                    dgInvoiceLine.DataSource = theInvoiceLine
                    ' Unfiltered figure from the preview; UpdateVariationDisplay later replaces it
                    ' with the value for the current filter.
                    StatusBarPanel2.Text = "Last Month: " & GetSubTotalInLastMonth() & _
                        " " & CurrentSite.Country.Currency.CurrencyCode
                Else
                    theInvoiceLine = Nothing
                    dgInvoiceLine.DataSource = Nothing
                End If
                Cursor = Cursors.Default
            Else
                lblPrevious.Text = "Invoice lines in Previous Period - Not Found"
            End If
        Catch ex As Net.WebException
            ' Clearing _Invoice and theInvoiceLine makes the last-month subtotals report 0 and
            ' stops later code from reading rows that failed to load.
            _Invoice = Nothing
            theInvoiceLine = Nothing
            dgInvoiceLine.DataSource = Nothing
            Dim Msg As String = _
                "Could not connect to " & OTIISSystemLib.OTIISSystem.WebServiceDisco & Chr(13) & Chr(10) & _
                "Network issues are preventing your connection to communicate with O.T.I.I.S Web Server. " & Chr(13) & Chr(10) & _
                "If the problem continues to occur, contact your local support team"

            OTIISMessageBox.Show(Msg, "Network Issue", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            VelveTia.Globals.LogErr(ex.ToString)
        Catch ex As Exception
            _Invoice = Nothing
            theInvoiceLine = Nothing
            dgInvoiceLine.DataSource = Nothing
            VelveTia.Globals.LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to load last month invoice line data. The server may be too busy." & Chr(13) & Chr(10) & _
                                "If the problem continues to occur, contact your local support team", "Loading Error", _
                                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Finally
            ' Restores the cursor even when an exception skipped the reset inside the Try.
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebinding replaces theInvoiceLinePreview, which moves the WithEvents ListChanged hookup to
    ''' the new view.
    ''' </summary>
    Private Sub LoadCurrentInvoiceLine()
        If SelectedActivityGroup Is Nothing Then
            theInvoiceLinePreview = _InvoicePreview.GetAllInvoiceLinePreviews()
            dgPreview.DataSource = theInvoiceLinePreview
        Else
            theInvoiceLinePreview = _InvoicePreview.GetAllInvoiceLinePreviews(SelectedActivityGroup)
            dgPreview.DataSource = theInvoiceLinePreview
        End If
    End Sub

    ''' <summary>
    ''' Example: Count 5, _Idx 4 gives Prev on and Next off; with Count 0 both are off because 0
    ''' &lt; -1 is false.
    ''' </summary>
    Private Sub EnableButtons()
        btnPrev.Enabled = _Idx > 0
        btnNext.Enabled = _Idx < CurrentView.Count - 1
    End Sub

    ''' <summary>
    ''' The title only changes when the view has a client type filter; otherwise the designer text
    ''' stays.
    ''' </summary>
    Private Sub SetTitle()
        If Not (CurrentView.ClientTypeFilter Is Nothing) Then
            Text = "O.T.I.I.S -Transaction Variation - (" & CurrentView.ClientTypeFilter.Description & ")"
        End If
    End Sub

    ''' <summary>
    ''' Index 0 is "- View All -". On the first call the handler is attached only after
    ''' SelectedIndex is set, so it does not fire; LoadItinialData is called directly, without the
    ''' comment-save prompt.
    ''' </summary>
    Private Sub LoadActivity()
        cboActivity.Items.Clear()
        cboActivity.Items.Add("- View All -")
        For Each aActiviyCode As ActivityGroup In MyActivityList
            cboActivity.Items.Add(aActiviyCode.ActivityCode)
        Next
        cboActivity.SelectedIndex = 0

        LoadItinialData()
        AddHandler cboActivity.SelectedIndexChanged, AddressOf cboActivity_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Setting a different index fires cboActivity_SelectedIndexChanged, which offers to save
    ''' comments and reloads items; the same index fires nothing.
    ''' </summary>
    Private Sub LoadActivity(ByVal idx As Integer)
        If cboActivity.Items.Count > 0 Then
            cboActivity.SelectedIndex = idx
        End If
    End Sub

    ''' <summary>
    ''' Selects the entry whose text equals the group's ActivityCode. LoadItinialData then clears
    ''' _ActivityGroup and re-derives it from the combo index, so the combo selection decides the
    ''' final group.
    ''' </summary>
    Private Sub LoadActivity(ByVal ActivityGroup As ActivityGroup)
        cboActivity.Items.Clear()
        cboActivity.Items.Add("- View All -")
        For Each aActiviyCode As ActivityGroup In MyActivityList
            cboActivity.Items.Add(aActiviyCode.ActivityCode)
        Next
        cboActivity.SelectedIndex = 0
        cboActivity.SelectedItem = ActivityGroup.ActivityCode
        _ActivityGroup = ActivityGroup
        LoadItinialData()
        AddHandler cboActivity.SelectedIndexChanged, AddressOf cboActivity_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' "- View All -" lists every site item; a chosen group lists only items with the same
    ''' ActivityID. _ItemList is filled in step so indexes stay aligned.
    ''' </summary>
    Private Sub LoadItems()
        cboItem.Items.Clear()
        _ItemList.Clear()
        cboItem.Items.Add("- View All -")
        Dim i As Integer
        If cboActivity.SelectedIndex = 0 Then
            For i = 0 To CurrentSite.AvailableItemCount - 1
                cboItem.Items.Add(CurrentSite.GetAvailableItem(i).ItemCode)
                _ItemList.Add(CurrentSite.GetAvailableItem(i))
            Next
        Else
            For i = 0 To CurrentSite.AvailableItemCount - 1
                If SelectedActivityGroup.ActivityID = CurrentSite.GetAvailableItem(i).ActivityID Then
                    cboItem.Items.Add(CurrentSite.GetAvailableItem(i).ItemCode)
                    _ItemList.Add(CurrentSite.GetAvailableItem(i))
                End If
            Next
        End If
        If cboItem.Items.Count > 0 Then
            ' Clear left the index at -1, so setting 0 fires cboItem_SelectedIndexChanged, which
            ' rebinds both grids and refreshes the totals.
            cboItem.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' With no group, the general and senior comments of the preview are shown; otherwise those
    ''' stored for that group's ActivityID.
    ''' </summary>
    Private Sub LoadComments()
        If SelectedActivityGroup Is Nothing Then
            lblComments.Text = GENERALCOMMENTS
            txtComment.Text = _InvoicePreview.Comments
            txtSnrComment.Text = _InvoicePreview.SnrComments
        Else
            ' "&" is doubled so the label shows a literal ampersand instead of treating it as a
            ' mnemonic marker.
            lblComments.Text = "Comments for Variation (" & Replace(SelectedActivityGroup.Description, "&", "&&") & ")"
            txtComment.Text = _InvoicePreview.GetCommentsForVariation(SelectedActivityGroup.ActivityID)
            txtSnrComment.Text = _InvoicePreview.GetSnrCommentsForVariation(SelectedActivityGroup.ActivityID)
        End If
    End Sub


    ''' <summary>
    ''' Called before anything changes the client or group, so edits are saved to the scope they
    ''' were typed for. If UpdateComments fails, the senior comments are not written, and Finally
    ''' still restores the cursor.
    ''' </summary>
    Private Sub UpdateAllComments()
        If IsCommentsUpdated() Then
            If (OTIISMessageBox.Show("Update Comments?", "Update Comments", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = _
                    DialogResult.Yes) Then
                Try
                    Cursor = Cursors.WaitCursor
                    If UpdateComments() = False Then Exit Sub
                    UpdateSnrComments()
                Finally
                    Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' Writes to the group's variation comment or the general comment; any exception from the
    ''' setter is logged, reported and returned as False.
    ''' </summary>
    Private Function UpdateComments() As Boolean
        Try
            If Not (SelectedActivityGroup Is Nothing) Then
                _InvoicePreview.CommentsVariation(SelectedActivityGroup.ActivityID) = txtComment.Text
            Else
                _InvoicePreview.Comments = txtComment.Text
            End If
            Return True
        Catch ex As Exception
            VelveTia.Globals.LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to update comments, network issue prevent the update, please try again later", "Failed to update comment", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as UpdateComments, for the senior comment box.
    ''' </summary>
    Private Function UpdateSnrComments() As Boolean
        Try
            If Not (SelectedActivityGroup Is Nothing) Then
                _InvoicePreview.SnrCommentVariation(SelectedActivityGroup.ActivityID) = txtSnrComment.Text
            Else
                _InvoicePreview.SnrComments = txtSnrComment.Text
            End If
            Return True
        Catch ex As Exception
            VelveTia.Globals.LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to update comments, network issue prevent the update, please try again later", "Failed to update comment", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' True if either box differs from the stored value for the current scope, the general one with
    ''' no group or the group's variation one otherwise.
    ''' </summary>
    Private Function IsCommentsUpdated() As Boolean
        If SelectedActivityGroup Is Nothing Then
            If _InvoicePreview.Comments <> txtComment.Text Then
                Return True
            End If
        Else
            If _InvoicePreview.CommentsVariation(SelectedActivityGroup.ActivityID) <> txtComment.Text Then
                Return True
            End If
        End If
        If SelectedActivityGroup Is Nothing Then
            If _InvoicePreview.SnrComments <> txtSnrComment.Text Then
                Return True
            End If
        Else
            If _InvoicePreview.SnrCommentVariation(SelectedActivityGroup.ActivityID) <> txtSnrComment.Text Then
                Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Item index 0 with activity 0 compares whole invoices; a chosen activity compares that group;
    ''' a chosen item compares that item, where cboItem index 3 reads _ItemList(2).
    ''' </summary>
    Private Sub UpdateVariationDisplay()
        Dim MonthPreviousMonth As Decimal
        Dim MonthCurrentMonth As Decimal
        If cboItem.SelectedIndex = 0 Then
            If cboActivity.SelectedIndex = 0 Then
                MonthPreviousMonth = GetSubTotalInLastMonth()
                MonthCurrentMonth = _InvoicePreview.SubTotal
            Else
                MonthPreviousMonth = GetSubTotalInLastMonth(SelectedActivityGroup)
                MonthCurrentMonth = _InvoicePreview.GetSubTotal(SelectedActivityGroup)
            End If
        Else
            Dim Item As AvailableItem = _ItemList(cboItem.SelectedIndex - 1)
            MonthPreviousMonth = GetSubTotalInLastMonth(Item)
            MonthCurrentMonth = _InvoicePreview.GetSubTotal(Item)
        End If
        StatusBarPanel2.Text = "Last Month: " & MonthPreviousMonth & _
                         " " & CurrentSite.Country.Currency.CurrencyCode
        StatusBarPanel3.Text = "Current Month: " & MonthCurrentMonth & _
                        " " & CurrentSite.Country.Currency.CurrencyCode
        StatusBarPanel4.Text = GetVariation(MonthCurrentMonth, MonthPreviousMonth)
    End Sub

    ''' <summary>
    ''' Example: current 1200, last 1000 gives "Variation: 200 &lt;code&gt; (20%)"; current 1000,
    ''' last 300 gives 700 and 233.33%. A zero last month reports 0% because Decimal division by
    ''' zero throws.
    ''' </summary>
    Private Function GetVariation(ByVal CurrentMonth As Decimal, ByVal LastMonth As Decimal) As String
        Dim Variation As String = "Variation: " & _
                                  (CurrentMonth - LastMonth) & " " & CurrentSite.Country.Currency.CurrencyCode & " ("
        If LastMonth = 0 Then
            Return Variation & "0%)"
        Else
            Return Variation & Math.Round(((CurrentMonth - LastMonth) / LastMonth) * 100, 2) & "%)"
        End If
    End Function

    ''' <summary>
    ''' Taken from the preview itself rather than the grid rows, so it ignores the activity and item
    ''' filters.
    ''' </summary>
    Private Function GetSubTotalInLastMonth() As Decimal
        Return _InvoicePreview.LastMonthSubTotal
    End Function

    ''' <summary>
    ''' Sums BillingAmount over rows of theInvoiceLine whose ItemID matches. Decimal.Round uses
    ''' banker's rounding, so 10.745 becomes 10.74; without decimals Math.Floor turns 10.76 into 10
    ''' and -10.2 into -11.
    ''' </summary>
    Private Function GetSubTotalInLastMonth(ByVal Item As AvailableItem) As Decimal
        If _Invoice Is Nothing Then Return 0
        Dim Total As Decimal
        Dim myRowView As DataRowView
        For Each myRowView In theInvoiceLine
            If CStr(myRowView("ItemID")) = Item.ItemID Then
                Total += myRowView("BillingAmount")
            End If
        Next
        If CurrentSite.Country.Currency.UseDecimal Then
            Return Decimal.Round(Total, 2)
        Else
            Return Math.Floor(Total)
        End If
    End Function

    ''' <summary>
    ''' Same summation keyed on ActivityID, with the same rounding rule.
    ''' </summary>
    Private Function GetSubTotalInLastMonth(ByVal ActivityGroup As ActivityGroup) As Decimal
        If _Invoice Is Nothing Then Return 0
        Dim Total As Decimal
        Dim myRowView As DataRowView
        For Each myRowView In theInvoiceLine
            If CStr(myRowView("ActivityID")) = ActivityGroup.ActivityID Then
                Total += myRowView("BillingAmount")
            End If
        Next
        If CurrentSite.Country.Currency.UseDecimal Then
            Return Decimal.Round(Total, 2)
        Else
            Return Math.Floor(Total)
        End If
    End Function

    ''' <summary>
    ''' Gives each text column of both grids the site's culture so amounts and dates format the same
    ''' way in both.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim TS As DataGridTableStyle
        Dim TB As DataGridTextBoxColumn
        For Each TS In dgInvoiceLine.TableStyles
            For Each TB In TS.GridColumnStyles
                TB.FormatInfo = CurrentSite.CultureInfo
            Next
        Next
        For Each TS In dgPreview.TableStyles
            For Each TB In TS.GridColumnStyles
                TB.FormatInfo = CurrentSite.CultureInfo
            Next
        Next
    End Sub

    ''' <summary>
    ''' Highlights the whole row of the current cell so it matches the row CurrentRowIndex points
    ''' at; -1 means no current row.
    ''' </summary>
    Private Sub dgInvoiceLine_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgInvoiceLine.CurrentCellChanged
        If dgInvoiceLine.CurrentRowIndex > -1 Then
            dgInvoiceLine.Select(dgInvoiceLine.CurrentRowIndex)
        End If
    End Sub

    Private Sub dgPreview_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPreview.CurrentCellChanged
        If dgPreview.CurrentRowIndex > -1 Then
            dgPreview.Select(dgPreview.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Saves or discards edits while _ActivityGroup still holds the old group, before
    ''' LoadItinialData switches scope.
    ''' </summary>
    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateAllComments()
        LoadItinialData()
    End Sub

    ''' <summary>
    ''' Resets _ActivityGroup first so "- View All -" leaves it Nothing. The grids are not rebound
    ''' here; LoadItems' item selection triggers that through cboItem_SelectedIndexChanged.
    ''' </summary>
    Private Sub LoadItinialData()
        _ActivityGroup = Nothing
        If cboActivity.SelectedIndex <= -1 Then
            cboItem.Enabled = False
        Else
            If cboActivity.SelectedIndex > 0 Then
                _ActivityGroup = MyActivityList(cboActivity.SelectedIndex - 1)
            End If
            cboItem.Enabled = True
            LoadItems()
            LoadComments()
        End If
    End Sub

    Private Sub cboItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboItem.SelectedIndexChanged
        ' -1 occurs while Items.Clear runs and is ignored. "<= 0" also treats an unset activity
        ' combo as "- View All -".
        If cboItem.SelectedIndex > -1 Then
            If cboItem.SelectedIndex = 0 Then
                If cboActivity.SelectedIndex <= 0 Then
                    theInvoiceLinePreview = _InvoicePreview.GetAllInvoiceLinePreviews()
                    dgPreview.DataSource = theInvoiceLinePreview
                    If Not (_Invoice Is Nothing) Then
                        theInvoiceLine = _Invoice.GetAllInvoiceLines()
                        dgInvoiceLine.DataSource = theInvoiceLine
                    End If
                Else
                    theInvoiceLinePreview = _InvoicePreview.GetAllInvoiceLinePreviews(SelectedActivityGroup)
                    dgPreview.DataSource = theInvoiceLinePreview
                    If Not (_Invoice Is Nothing) Then
                        theInvoiceLine = _Invoice.GetAllInvoiceLines(SelectedActivityGroup)
                        dgInvoiceLine.DataSource = theInvoiceLine
                    End If
                End If
            Else
                ' An item choice overrides the activity filter; both grids show only that item's
                ' lines.
                _AvailableItem = _ItemList(cboItem.SelectedIndex - 1)
                theInvoiceLinePreview = _InvoicePreview.GetAllInvoiceLinePreviews(_AvailableItem)
                dgPreview.DataSource = theInvoiceLinePreview
                If Not (_Invoice Is Nothing) Then
                    theInvoiceLine = _Invoice.GetAllInvoiceLines(_AvailableItem)
                    dgInvoiceLine.DataSource = theInvoiceLine
                End If
            End If
            UpdateVariationDisplay()
        End If
    End Sub

    ''' <summary>
    ''' When the bound preview rows change, the preview is fetched again for the open period so
    ''' SubTotal and related figures reflect the change; the grid keeps its current view.
    ''' </summary>
    Private Sub theInvoiceLinePreview_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theInvoiceLinePreview.ListChanged
        _InvoicePreview = _Client.GetPreviewInvoice(CurrentSite.GetOpenPeriod)
        UpdateVariationDisplay()
    End Sub

    ''' <summary>
    ''' Closes without offering to save edited comments.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Offers to save edited comments, then closes whatever the answer.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If IsCommentsUpdated() Then
            UpdateAllComments()
        End If
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Comments are saved for the current client first; the index moves only when a preview exists
    ''' at the new position, and the current activity choice is carried over.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        UpdateAllComments()
        Dim Idx As Integer = CurrentIndex + 1
        If Idx <= CurrentView.Count - 1 Then
            Dim theInvoicePreview As InvoicePreview = CurrentView.GetInvoicePreview(Idx)
            If Not (theInvoicePreview Is Nothing) Then
                CurrentIndex += 1
                ReLoadContents(theInvoicePreview, cboActivity.SelectedIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Next, with an extra lower-bound check so the index never goes below 0.
    ''' </summary>
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        UpdateAllComments()
        Dim Idx As Integer = CurrentIndex - 1
        If Idx >= 0 AndAlso Idx <= CurrentView.Count - 1 Then
            Dim theInvoicePreview As InvoicePreview = CurrentView.GetInvoicePreview(Idx)
            If Not (theInvoicePreview Is Nothing) Then
                CurrentIndex -= 1
                ReLoadContents(theInvoicePreview, cboActivity.SelectedIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also handles a double-click on dgPreview. Call charge, internet usage, recurring and courier
    ''' lines are refused with a message; any other line opens its editing form.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, dgPreview.DoubleClick
        If dgPreview.CurrentRowIndex > -1 Then
            ' Wraps the DataView row at the grid's current index, relying on dgPreview being bound
            ' to theInvoiceLinePreview.
            Dim aInvoiceLinePreview As New InvoiceLinePreview(theInvoiceLinePreview(dgPreview.CurrentRowIndex).Row)
            If aInvoiceLinePreview.IsCallChargeTransaction Then
                OTIISMessageBox.Show("Calll Bililng transaction can only be modified by billing team." & Chr(13) & Chr(10) & _
                                    "Please contact your local support team for more details", "Cannot Update Transaction", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ElseIf aInvoiceLinePreview.IsInternetBillingTransaction Then
                OTIISMessageBox.Show("Internet Usage transaction can only be modified by billing team." & Chr(13) & Chr(10) & _
                                     "Please contact your local support team for more details", "Cannot Update Transaction", _
                                     MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ElseIf aInvoiceLinePreview.TransactionType = OTIISTransactionType.RecurringCharge Then
                OTIISMessageBox.Show("This line item is recurring charge cannot be modified" & Chr(13) & Chr(10) & _
                                    "Please update the source recurring allocation data to make changes", "Cannot Update Transaction", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ElseIf aInvoiceLinePreview.TransactionType = OTIISTransactionType.CourierTransaction Then
                OTIISMessageBox.Show("This line item is entered via courier transaction form and cannot be modified" & Chr(13) & Chr(10) & _
                                    "Please update the transaction via courier transaction form", "Cannot Update Transaction", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                OpenTransactionForm(aInvoiceLinePreview)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Credit lines open their credit note, task lines open the task record with TransactionNo
    ''' converted by CInt, and other lines open the linked transaction. Each form opens as a child
    ''' of this form's MDI parent; a missing credit note or transaction stops with a message
    ''' instead.
    ''' </summary>
    Private Sub OpenTransactionForm(ByVal LineItem As InvoiceLinePreview)
        Dim aTransaction As Transaction = CurrentSite.GetTransaction(LineItem.TransactionNo)
        If LineItem.TransactionType = OTIISTransactionType.Credit Then
            Dim theCreditNote As CreditNote = CurrentSite.GetCreditNote(LineItem.TransactionNo)
            If theCreditNote Is Nothing Then
                OTIISMessageBox.Show("Could not find linked credit note", "Linked Credit note Not Found", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim aForm As New frmCreditNote
            aForm.MdiParent = MyBase.MdiParent
            aForm.ShowEdit(theCreditNote)
        ElseIf LineItem.TransactionType = OTIISTransactionType.Task Then
            Dim aForm As New frmTaskRecord
            aForm.MdiParent = MyBase.MdiParent
            aForm.ShowEditForPreview(CurrentSite.GetTaskRecord(CInt(LineItem.TransactionNo)))
        Else
            If aTransaction Is Nothing Then
                OTIISMessageBox.Show("Could not find linked transaction", "Linked Transaction Not Found", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim aForm As New frmUpdateTransaction
            aForm.MdiParent = MyBase.MdiParent
            aForm.ShowTransaction(aTransaction, LineItem)
        End If
    End Sub


End Class
