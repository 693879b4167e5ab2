''' <summary>
''' Shows the invoice line previews for one invoice number and invoice group, narrows them by
''' activity and item, and opens an edit form for a chosen line. ShowInvoiceLinePreview sets the
''' client, preview, group and DataView that every other handler reads, so it has to run before
''' anything else. Selecting an activity refills the item list, and selecting an item rebuilds the
''' view's row filter and the status bar totals. Editing is refused for some transaction types;
''' credit notes, task records and other transactions each open a different form under the same MDI
''' parent.
''' </summary>
Public Class frmSelectInvoiceLinePreview
    Inherits System.Windows.Forms.Form
    Private _Client As OTIISSystemLib.Client
    Private _InvoicePreview As OTIISSystemLib.InvoicePreview
    Private _InvoiceGroup As OTIISSystemLib.InvoiceGroup
    Private _Activity As OTIISSystemLib.ActivityGroup
    ''' <summary>
    ''' Holds AvailableItem objects in the same order as cboItem entries after "-View All-", so
    ''' combo index i maps to list index i - 1.
    ''' </summary>
    Private _ItemList As ArrayList
    Private _Item As OTIISSystemLib.AvailableItem
    ''' <summary>
    ''' Declared WithEvents so that theView_ListChanged runs whenever the view's contents change,
    ''' including on each RowFilter change.
    ''' </summary>
    Private WithEvents theView As DataView

    ''' <summary>
    ''' The fields must be set before LoadActivity, because selecting activity index 0 there sets
    ''' off the combo handlers that read them.
    ''' </summary>
    Friend Sub ShowInvoiceLinePreview(ByVal InvoicePreview As OTIISSystemLib.InvoicePreview, ByVal InvoiceGroup As OTIISSystemLib.InvoiceGroup)
        _ItemList = New ArrayList
        _Client = InvoicePreview.Client
        _InvoicePreview = InvoicePreview
        _InvoiceGroup = InvoiceGroup
        Me.txtClientCode.Text = _Client.ClientCode
        Me.txtClientName.Text = _Client.CompanyName
        Me.txtInvoiceCode.Text = _InvoiceGroup.InvoiceCode
        theView = _InvoicePreview.GetAllInvoiceLinePreviews
        ' Same filter as the both-"-View All-" case in UpdateFilter: rows for this invoice number
        ' and this invoice group code only.
        theView.RowFilter = "InvoiceNo='" & InvoicePreview.InvoiceNo & "' AND InvoiceCode='" & _InvoiceGroup.InvoiceCode & "'"
        dgPreview.DataSource = theView
        ' Cleared before LoadActivity, whose selection cascade ends in UpdateFilter and fills both
        ' panels again.
        Me.StatusBarPanel1.Text = ""
        Me.StatusBarPanel2.Text = ""
        LoadActivity()
        FormatDataGrid()
        MyBase.Show()
    End Sub

    Private Sub LoadActivity()
        cboActivity.Items.Clear()
        cboActivity.Items.Add("-View All-")
        Dim i As Integer
        ' Activity combo positions are group index + 1, because position 0 holds "-View All-".
        For i = 0 To _InvoiceGroup.ActivityGroupCount - 1
            cboActivity.Items.Add(_InvoiceGroup.GetActivityGroup(i).ActivityCode)
        Next

        ' After "-View All-" is added the count is at least one, so index 0 is always selected.
        ' That raises cboActivity_SelectedIndexChanged and loads the items.
        If cboActivity.Items.Count > -1 Then
            cboActivity.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivity.SelectedIndexChanged
        If cboActivity.SelectedIndex <= -1 Then
            Me.cboItem.Enabled = False
            Return
        End If

        Me.cboItem.Enabled = True
        LoadItems()
    End Sub

    Private Sub LoadItems()
        Dim i As Integer
        cboItem.Items.Clear()
        _ItemList.Clear()
        cboItem.Items.Add("-View All-")

        ' Index 0 lists every site item whose InvoiceGroupCode equals this group's code. Any other
        ' index lists items of one activity; for example, combo index 3 reads GetActivityGroup(2).
        If cboActivity.SelectedIndex = 0 Then
            For i = 0 To CurrentSite.AvailableItemCount - 1
                If _InvoiceGroup.InvoiceCode = CurrentSite.GetAvailableItem(i).InvoiceGroupCode Then
                    cboItem.Items.Add(CurrentSite.GetAvailableItem(i).ItemCode)
                    _ItemList.Add(CurrentSite.GetAvailableItem(i))
                End If
            Next
        Else
            _Activity = _InvoiceGroup.GetActivityGroup(cboActivity.SelectedIndex - 1)

            For i = 0 To CurrentSite.AvailableItemCount - 1
                If _Activity.ActivityID = CurrentSite.GetAvailableItem(i).ActivityID Then
                    cboItem.Items.Add(CurrentSite.GetAvailableItem(i).ItemCode)
                    _ItemList.Add(CurrentSite.GetAvailableItem(i))
                End If
            Next
        End If

        ' Always true, since "-View All-" was just added. Selecting index 0 raises
        ' cboItem_SelectedIndexChanged, which reapplies the filter.
        If cboItem.Items.Count > 0 Then
            cboItem.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboItem.SelectedIndexChanged
        If cboItem.SelectedIndex > -1 Then
            UpdateView()
        End If
    End Sub

    Private Sub UpdateView()
        ' Both combos need a selection because UpdateFilter indexes into the activity groups and
        ' _ItemList.
        If cboActivity.SelectedIndex > -1 AndAlso cboItem.SelectedIndex > -1 Then
            UpdateFilter()
        End If
    End Sub

    Private Sub UpdateFilter()
        ' Item index 0 filters by invoice code or by the selected activity. A specific item
        ' filters only by invoice number and ItemID; for example, item combo index 2 reads
        ' _ItemList(1).
        If cboItem.SelectedIndex = 0 Then
            If cboActivity.SelectedIndex = 0 Then
                theView.RowFilter = "InvoiceNo='" & _InvoicePreview.InvoiceNo & "' AND InvoiceCode='" & _InvoiceGroup.InvoiceCode & "'"
            Else
                _Activity = _InvoiceGroup.GetActivityGroup(cboActivity.SelectedIndex - 1)
                theView.RowFilter = "InvoiceNo='" & _InvoicePreview.InvoiceNo & "' AND ActivityID='" & _Activity.ActivityID & "'"
            End If
        Else
            _Item = _ItemList.Item(cboItem.SelectedIndex - 1)
            theView.RowFilter = "InvoiceNo='" & _InvoicePreview.InvoiceNo & "' AND ItemID='" & _Item.ItemID & "'"
        End If

        ' theView.Count counts only the rows that pass the current RowFilter.
        StatusBarPanel1.Text = "No of Line Items:" & theView.Count
        StatusBarPanel2.Text = "Total Charge:" & GetTotalCharge(theView)
    End Sub

    ''' <summary>
    ''' Sums BillingAmount over the rows visible in the given view and appends the site currency
    ''' code. With decimals, Decimal.Round rounds half to even, so 12.345 becomes 12.34. Without
    ''' decimals the total is floored, so 12.99 becomes 12.
    ''' </summary>
    Private Function GetTotalCharge(ByVal SelectedView As DataView) As String
        Dim dr As DataRowView
        Dim TotalCharge As Decimal = 0
        For Each dr In SelectedView
            TotalCharge = TotalCharge + CDec(dr("BillingAmount"))
        Next

        If CurrentSite.Country.Currency.UseDecimal Then
            Return Decimal.Round(TotalCharge, 2) & " " & CurrentSite.Country.Currency.CurrencyCode
        Else
            Return Math.Floor(TotalCharge) & " " & CurrentSite.Country.Currency.CurrencyCode
        End If
    End Function

    Private Sub FormatDataGrid()
        Dim dtgts As DataGridTableStyle
        Dim dgtca As DataGridTextBoxColumn
        ' Applies the site's CultureInfo to every column style of every table style. Each column
        ' style is cast to DataGridTextBoxColumn as the loop runs.
        For Each dtgts In dgPreview.TableStyles
            For Each dgtca In dtgts.GridColumnStyles
                dgtca.FormatInfo = CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub dgPreview_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPreview.CurrentCellChanged
        ' Selects the whole row of the current cell, so a click highlights the line that Edit will
        ' open.
        If dgPreview.CurrentRowIndex > -1 Then
            dgPreview.Select(dgPreview.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Dispose after Close releases the form and its controls.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        ' Replaces _InvoicePreview with the client's preview for the site's open period.
        ' UpdateFilter then reads InvoiceNo from this refreshed object.
        _InvoicePreview = _Client.GetPreviewInvoice(CurrentSite.GetOpenPeriod)
    End Sub

    ''' <summary>
    ''' Handles both the Edit button and a double-click on the grid.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, dgPreview.DoubleClick
        If dgPreview.CurrentRowIndex > -1 Then
            ' The current row index is taken from theView, not the underlying table, so the
            ' position matches the filtered row shown in the grid.
            Dim theLineItem As New OTIISSystemLib.InvoiceLinePreview(CType(theView(dgPreview.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblInvoiceLinePreviewRow))

            ' Four transaction types are refused one after another. Each shows why and returns
            ' before any form opens.
            If theLineItem.TransactionType = OTIISSystemLib.OTIISTransactionType.CallDetailRecord Then
                OTIISMessageBox.Show("Calll Bililng transaction can only be modified by billing team." & vbNewLine & _
                               "Please contact your local support team for more details", "Cannot Update Transaction", _
                               MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Return
            End If

            If theLineItem.TransactionType = OTIISSystemLib.OTIISTransactionType.InternetUsage Then
                OTIISMessageBox.Show("Internet Usage transaction can only be modified by billing team." & vbNewLine & _
                               "Please contact your local support team for more details", "Cannot Update Transaction", _
                               MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Return
            End If

            If theLineItem.TransactionType = OTIISSystemLib.OTIISTransactionType.RecurringCharge Then
                OTIISMessageBox.Show("This line item is recurring charge and cannot be modified" & vbNewLine & _
                               "Please update the source recurring allocation data to make changes", "Cannot Update Transaction", _
                               MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Return
            End If

            If theLineItem.TransactionType = OTIISSystemLib.OTIISTransactionType.CourierTransaction Then
                OTIISMessageBox.Show("This line item is entered via courier transaction form and cannot be modified" & vbNewLine & _
                              "Please update the transaction via courier transaction form", "Cannot Update Transaction", _
                              MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Return
            End If

            OpenTransactionForm(theLineItem)
        End If
    End Sub

    Private Sub OpenTransactionForm(ByVal LineItem As OTIISSystemLib.InvoiceLinePreview)
        ' Looked up for every line but checked only in the final branch; credit notes and task
        ' records do their own lookups by the same TransactionNo.
        Dim theTran As OTIISSystemLib.Transaction = CurrentSite.GetTransaction(LineItem.TransactionNo)
        If LineItem.TransactionType = OTIISSystemLib.OTIISTransactionType.CreditNote Then
            Dim theCreditNote As OTIISSystemLib.CreditNote
            theCreditNote = CurrentSite.GetCreditNote(LineItem.TransactionNo)
            If theCreditNote Is Nothing Then
                OTIISMessageBox.Show("Could not find linked credit note", "Linked Credit Note Not Found", _
                                   MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Return
            End If
            Dim theUpdateCreditNote As New frmCreditNote
            theUpdateCreditNote.MdiParent = Me.MdiParent
            theUpdateCreditNote.ShowEdit(theCreditNote)
        ElseIf LineItem.TransactionType = OTIISSystemLib.OTIISTransactionType.TaskRecord Then
            Dim theTaskRecord As OTIISSystemLib.TaskRecord
            ' Task records are keyed by an integer, so TransactionNo is converted with CInt.
            theTaskRecord = CurrentSite.GetTaskRecord(CInt(LineItem.TransactionNo))
            Dim theUpdateTaskRecord As New frmTaskRecord
            theUpdateTaskRecord.MdiParent = Me.MdiParent
            theUpdateTaskRecord.ShowEditForPreview(theTaskRecord)
        Else
            If theTran Is Nothing Then
                OTIISMessageBox.Show("Could not find linked transaction", "Linked Transaction Not Found", _
                                   MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Return
            End If
            Dim theUpdateTransaction As New frmUpdateTransaction
            theUpdateTransaction.MdiParent = Me.MdiParent
            ' The line item is passed along with the transaction, so the update form gets both.
            theUpdateTransaction.ShowTransaction(theTran, LineItem)
        End If
    End Sub
End Class
