' Shows task records in a grid, narrowed by posting status, task-timer item, client code, user
' name and date range. ShowTaskRecords must run first: it loads an unfiltered view, fills both
' combo boxes, sets the date limits from the open period and shows the form. Every filter control
' leads to SetUPRowFilter, which asks the site for a new view, rebinds the grid and refreshes the
' record count and charge total in the status bar. Select, delete and copy all work on theView at
' the grid's current row index.
Imports OTIISSystemLib
Imports OTIISDBLib
Imports ValbeRel
Imports ValbeRel.msgBox

Public Class frmSelectTaskRecord
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Current query result bound to the grid; each filter pass replaces it, and the grid's row
    ''' indexes point into it.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Holds the task-timer items in the same order as cboItem, shifted by one because entry 0 of
    ''' cboItem is "-View All-".
    ''' </summary>
    Private _ItemList As ArrayList
    ''' <summary>
    ''' Client looked up from the trimmed txtClient text on each filter pass.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client

    Friend Sub ShowTaskRecords()
        ' Gives SetUPRowFilter a non-Nothing view; while theView is Nothing it only writes zero
        ' totals.
        theView = CurrentSite.GetAllTaskRecords

        dgTaskRecord.DataSource = theView

        txtUsername.Text = ""
        txtClient.Text = ""
        FormatDataGrid()
        LoadOptions()
        LoadItems()
        ' MaxDate is set before Value so a date up to a month past the period end is accepted;
        ' each Value change fires dtpTaskDate_ValueChanged and re-queries.
        dtpFrom.MaxDate = CurrentSite.GetOpenPeriod.EndDate.AddMonths(1)
        dtpFrom.Value = CurrentSite.GetOpenPeriod.TransStartDate
        dtpTo.MaxDate = CurrentSite.GetOpenPeriod.EndDate.AddMonths(1)
        dtpTo.Value = CurrentSite.GetOpenPeriod.EndDate
        SetUPRowFilter()
        ' Handlers are attached only after LoadOptions and LoadItems set SelectedIndex to 0, so
        ' filling the combos does not re-query.
        AddHandler cboFilter.SelectedIndexChanged, AddressOf cboFilter_SelectedIndexChanged
        AddHandler cboItem.SelectedIndexChanged, AddressOf cboItem_SelectedIndexChanged
        Me.Show()

    End Sub

    Private Sub LoadOptions()
        cboFilter.Items.Add("-View All-")
        cboFilter.Items.Add("-View Posted-")
        cboFilter.Items.Add("-View Not Posted-")
        ' The index 0, 1 or 2 is passed straight to GetAllTaskRecords as the posting filter.
        cboFilter.SelectedIndex = 0
    End Sub

    Private Sub cboFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Skips the re-query when the selection is cleared to -1.
        If cboFilter.SelectedIndex > -1 Then
            SetUPRowFilter()
        End If
    End Sub

    Private Sub LoadItems()
        Dim i As Integer
        cboItem.Items.Add("-View All-")
        _ItemList = New ArrayList
        For i = 0 To CurrentSite.AvailableItemCount - 1
            ' Only task-timer items are offered; their ItemCode is later looked up again by
            ' GetAvailableItemByCode.
            If CurrentSite.GetAvailableItem(i).IsTaskTimerItem Then
                cboItem.Items.Add(CurrentSite.GetAvailableItem(i).ItemCode)
                _ItemList.Add(CurrentSite.GetAvailableItem(i))
            End If
        Next
        cboItem.SelectedIndex = 0
    End Sub

    Private Sub cboItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cboItem.SelectedIndex > -1 Then
            SetUPRowFilter()
        End If
    End Sub

    Private Sub SetUPRowFilter()
        If theView Is Nothing Then
            StatusBarPanel1.Text = "No of Task record: 0"
            StatusBar1.Panels(1).Text = "Total Charge: 0"
        Else
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)
            ' Dates are passed with the time part dropped, and the selected text, including "-View
            ' All-", is passed as the item code.
            theView = CurrentSite.GetAllTaskRecords(cboFilter.SelectedIndex, _Client, CurrentSite.GetAvailableItemByCode(cboItem.SelectedItem), txtUsername.Text, dtpFrom.Value.Date, dtpTo.Value.Date)
            dgTaskRecord.DataSource = theView
            StatusBarPanel1.Text = "No of Task record: " & theView.Count
            ' For rows of 12.50 and 7.50 the panel reads "Total Charge: 20" plus the site currency
            ' code in upper case.
            StatusBarPanel2.Text = "Total Charge: " & GetTotalCharge() & " " & CurrentSite.Country.Currency.CurrencyCode.ToUpper
        End If
    End Sub

    Private Function GetTotalCharge() As Decimal
        If theView Is Nothing Then
            Return 0.0
        Else
            Dim tmpView As DataRowView
            Dim Total As Decimal
            Total = 0.0
            For Each tmpView In theView
                ' Val turns the field into a number, so non-numeric text adds 0.
                Total += Val(tmpView("BillingAmt"))
            Next
            Return Total
        End If
    End Function

    Private Sub FormatDataGrid()
        Dim tmpStyle As DataGridTableStyle
        Dim tmpColumn As DataGridTextBoxColumn

        For Each tmpStyle In dgTaskRecord.TableStyles
            For Each tmpColumn In tmpStyle.GridColumnStyles
                ' Makes each column format its numbers and dates with the site's culture.
                tmpColumn.FormatInfo = CurrentSite.CultureInfo
            Next
        Next
    End Sub

    Private Sub dtpTaskDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTo.ValueChanged, dtpFrom.ValueChanged
        SetUPRowFilter()
    End Sub

    Private Sub dgTaskRecord_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTaskRecord.CurrentCellChanged
        If dgTaskRecord.CurrentRowIndex > -1 Then
            ' Highlights the whole row whenever the current cell moves.
            dgTaskRecord.Select(dgTaskRecord.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim frmClient As New frmSelectClient

        frmClient.ShowAllClientsDialog(txtClient.Text.Trim)

        ' The result is read after the dialog closes; the filter is only re-run when a client was
        ' chosen.
        If frmClient.DialogResult = DialogResult.OK Then
            txtClient.Text = frmClient.Client.ClientCode
            SetUPRowFilter()
        End If
        frmClient.Dispose()
        txtClient.Focus()

    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        SetUPRowFilter()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If (e.Alt And e.KeyCode = Keys.Z) Then
            btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtUsername_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsername.KeyDown
        If e.KeyCode = Keys.Enter Then
            SetUPRowFilter()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SetUPRowFilter()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTaskRecord.DoubleClick
        If dgTaskRecord.CurrentRowIndex > -1 Then
            Dim frmPT As New frmTaskRecord
            frmPT.MdiParent = Me.MdiParent
            ' The row comes from theView at the grid's current index, so both must refer to the
            ' same view.
            frmPT.ShowEdit(New Task(theView(dgTaskRecord.CurrentRowIndex).Row))
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgTaskRecord.CurrentRowIndex <> -1 Then
            If OTIISMessageBox.Show("Are you sure to remove this task record?", "Task Record", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The row is cast to the typed task record row before it is wrapped and deleted.
                Dim tmpTask As Task = New Task(CType(theView(dgTaskRecord.CurrentRowIndex).Row, OTIISDataSet.tblTaskRecordRow))
                tmpTask.Delete()
                ' The count is re-read from the same view after the delete.
                StatusBarPanel1.Text = "No of Task record: " & theView.Count
            End If
        End If
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' The first table style gives the column layout for the copied text.
        CopyToClipboard(theView, dgTaskRecord.TableStyles(0))
    End Sub
End Class
