' Lists a site's transactions in a filterable grid, where the user narrows them by charge type,
' activity group, item, client code and date range. ShowTransactions fills the combo boxes, sets
' the date bounds and shows the form. Each filter change ends in UpdateView, which picks one of
' three loaders by charge type; each loader binds its DataView to the grid and writes the row
' count and summed charge to the status bar. The select, delete and description actions rebuild a
' Transaction from the grid's current row of theView, so they act only when that view is the one
' bound.
Imports ValbeRel
Imports OTIISSystemLib
Imports System.Math
Imports ValbeRel.CustomControl.DataGridFormat
Imports ElmeZo
Imports ALVIVIKExceptionLib


Partial Public Class frmSelectTransaction
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Method "

    Friend Sub ShowTransactions()
        ' _ItemList must exist before LoadActivity runs, because setting cboActivity.SelectedIndex
        ' fires its change handler, which calls LoadItems and clears this list.
        _ItemList = New ArrayList
        txtClient.Text = ""
        FormatDataGrid()
        LoadChargeType()
        LoadActivity()
        LoadItems()
        ' MinDate is set before Value because a DateTimePicker rejects a Value outside its Min/Max
        ' range. The one-hour margin keeps the period's start itself selectable. Each Value
        ' assignment also fires ValueChanged and so UpdateView.
        dtpFrom.MinDate = Globals.CurrentSite.GetOpenPeriod.TransStartDate.AddHours(-1)
        dtpFrom.Value = Globals.CurrentSite.GetOpenPeriod.TransStartDate
        dtpFrom.MaxDate = Globals.CurrentSite.GetOpenPeriod.RecEndDate
        dtpTo.Value = OTIISSystemLib.Globals.OTIISServerTime.Date
        UpdateView()
        Me.Show()
    End Sub

    Private Sub FormatDataGrid()
        Dim theStyle As DataGridTableStyle
        ' Applies the site's culture to every text column so that dates and amounts are formatted
        ' for that site.
        For Each theStyle In dgTransaction.TableStyles
            Dim theColumn As DataGridTextBoxColumn
            For Each theColumn In theStyle.GridColumnStyles
                theColumn.FormatInfo = Globals.CurrentSite.CultureInfo
            Next
        Next
    End Sub

#End Region

#Region " DataGrid Event Handler "

    Private Sub dgTransaction_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTransaction.CurrentCellChanged
        ' Highlights the whole row of the current cell, so the row that the select, delete and F6
        ' actions will use is visible.
        If dgTransaction.CurrentRowIndex > -1 Then
            dgTransaction.Select(dgTransaction.CurrentRowIndex)
        End If
    End Sub

#End Region

#Region " ChargeType Handler "

    Private Sub LoadChargeType()
        ' In the order UpdateView reads them: 0 consumable, 1 recurring, 2 travelling.
        cboChargeType.Items.Add("Consumable")
        cboChargeType.Items.Add("Recurring")
        ' Setting SelectedIndex here fires cboChargeType_SelectedIndexChanged. On the first call
        ' the activity and item boxes are still empty, so UpdateView's guard skips loading.
        If cboChargeType.Items.Count > 0 Then cboChargeType.SelectedIndex = 0
        cboChargeType.Items.Add("Traveling Only")
    End Sub

    Private Sub cboChargeType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeType.SelectedIndexChanged
        If cboChargeType.SelectedIndex > -1 Then
            ' Recurring charges (index 1) are not filtered by date, so both pickers are disabled
            ' for them. Only consumable charges (index 0) can be opened for update.
            dtpFrom.Enabled = (cboChargeType.SelectedIndex <> 1)
            dtpTo.Enabled = (cboChargeType.SelectedIndex <> 1)
            btnSelect.Enabled = (cboChargeType.SelectedIndex = 0)
            UpdateView()
        End If
    End Sub

#End Region

#Region " Activity Handler "

    Private Sub LoadActivity()
        cboActivity.Items.Clear()
        ' Entry 0 stands for all groups, so activity group n sits at combo index n + 1. For
        ' example, index 2 maps to GetActivityGroup(1).
        cboActivity.Items.Add("-View All-")
        Dim intCounter As Integer
        For intCounter = 0 To Globals.theSystem.ActivityGroupCount - 1
            cboActivity.Items.Add(Globals.theSystem.GetActivityGroup(intCounter).ActivityCode)
        Next
        If cboActivity.Items.Count > -1 Then cboActivity.SelectedIndex = 0
    End Sub

    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboActivity.SelectedIndexChanged
        If cboActivity.SelectedIndex > -1 Then
            cboItem.Enabled = True
            LoadItems()
        Else
            cboItem.Enabled = False
        End If
    End Sub

#End Region

#Region " Items Handler "

    Private _Activity As ActivityGroup
    Private _Item As AvailableItem
    Private _Client As Client

    ''' <summary>
    ''' Holds the AvailableItem objects in the same order as cboItem, shifted by one for the "-View
    ''' All-" entry. Combo index k therefore maps to _ItemList(k - 1).
    ''' </summary>
    Private _ItemList As ArrayList

    Private Sub LoadItems()
        cboItem.Items.Clear()
        _ItemList.Clear()
        cboItem.Items.Add("-View All-")
        Dim intCounter As Integer
        ' With "-View All-" activity, every available item of the site is listed. Otherwise only
        ' items whose ActivityID matches the selected group are listed.
        If cboActivity.SelectedIndex = 0 Then
            For intCounter = 0 To Globals.CurrentSite.AvailableItemCount - 1
                cboItem.Items.Add(Globals.CurrentSite.GetAvailableItem(intCounter).ItemCode)
                _ItemList.Add(Globals.CurrentSite.GetAvailableItem(intCounter))
            Next
        Else
            _Activity = Globals.theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)
            For intCounter = 0 To Globals.CurrentSite.AvailableItemCount - 1
                If _Activity.ActivityID = Globals.CurrentSite.GetAvailableItem(intCounter).ActivityID Then
                    cboItem.Items.Add(Globals.CurrentSite.GetAvailableItem(intCounter).ItemCode)
                    _ItemList.Add(Globals.CurrentSite.GetAvailableItem(intCounter))
                End If
            Next
        End If
        ' Selecting entry 0 fires cboItem_SelectedIndexChanged, which refreshes the grid for the
        ' new item list.
        If cboItem.Items.Count > 0 Then cboItem.SelectedIndex = 0
    End Sub

#End Region

#Region " DataGrid Display "

    ''' <summary>
    ''' theView holds the consumable or travelling rows, and theRecurringView holds the recurring
    ''' rows. The grid row actions and the copy button choose between them by charge type.
    ''' </summary>
    Private theView As DataView
    Private theRecurringView As DataView

    Private Sub cboItem_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboItem.SelectedIndexChanged
        If cboItem.SelectedIndex > -1 Then UpdateView()
    End Sub

    Private Sub dtpFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.ValueChanged, dtpTo.ValueChanged
        UpdateView()
    End Sub

    Private Sub UpdateView()
        ' Delete is disabled for recurring charges before the guard, so it follows the charge type
        ' even when the other boxes have no selection yet.
        btnDelete.Enabled = (cboChargeType.SelectedIndex <> 1)
        ' Loading waits until all three combo boxes have a selection, since the loaders index into
        ' them with SelectedIndex - 1.
        If cboChargeType.SelectedIndex > -1 AndAlso cboActivity.SelectedIndex > -1 AndAlso cboItem.SelectedIndex > -1 Then
            dtpFrom.Enabled = (cboChargeType.SelectedIndex <> 1)
            dtpTo.Enabled = (cboChargeType.SelectedIndex <> 1)
            Select Case cboChargeType.SelectedIndex
                Case 0
                    UpdateConsumableView()
                Case 1
                    UpdateRecurringView()
                Case 2
                    UpdateConsumableTravellingView()
            End Select
        End If
    End Sub

    Private Sub UpdateRecurringView()
        ' The typed code is resolved to a Client. When no client matches (for example, an empty
        ' box), the site-wide recurring charges are shown instead. The date pickers play no part
        ' here.
        _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
        If cboItem.SelectedIndex = 0 Then
            If cboActivity.SelectedIndex = 0 Then
                If _Client Is Nothing Then
                    theRecurringView = Globals.CurrentSite.GetAllRecurringCharge()
                Else
                    theRecurringView = _Client.GetAllRecurringCharge()
                End If
            Else
                _Activity = Globals.theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)
                If _Client Is Nothing Then
                    theRecurringView = Globals.CurrentSite.GetAllRecurringCharge(_Activity)
                Else
                    theRecurringView = _Client.GetAllRecurringCharge(_Activity)
                End If
            End If
        Else
            ' Combo index 3, for example, reads _ItemList(2), the third item added by LoadItems.
            _Item = CType(_ItemList(cboItem.SelectedIndex - 1), AvailableItem)
            If _Client Is Nothing Then
                theRecurringView = Globals.CurrentSite.GetAllRecurringCharge(_Item)
            Else
                theRecurringView = _Client.GetAllRecurringCharge(_Item)
            End If
        End If
        dgTransaction.DataSource = theRecurringView
        dgTransaction.TableStyles(0).MappingName = theRecurringView.Table.TableName
        StatusBar1.Panels(0).Text = "No of Transactions:" & theRecurringView.Count
        StatusBar1.Panels(1).Text = "Total Charge:" & GetTotalCharge(theRecurringView)
    End Sub

    Private Sub UpdateConsumableView()
        If cboItem.SelectedIndex = 0 Then
            If cboActivity.SelectedIndex = 0 Then
                ' Unlike the recurring loader, the raw trimmed client text is passed on, not a
                ' resolved Client. In the overloads, the activity ID comes before the dates and
                ' the item ID after them.
                theView = Globals.CurrentSite.GetAllCurrentTransactions(txtClient.Text.Trim, dtpFrom.Value, dtpTo.Value)
            Else
                _Activity = Globals.theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)
                theView = Globals.CurrentSite.GetAllCurrentTransactions(txtClient.Text.Trim, _Activity.ActivityID, dtpFrom.Value, dtpTo.Value)
            End If
        Else
            _Item = CType(_ItemList(cboItem.SelectedIndex - 1), AvailableItem)
            theView = Globals.CurrentSite.GetAllCurrentTransactions(txtClient.Text.Trim, dtpFrom.Value, dtpTo.Value, _Item.ItemID)
        End If
        dgTransaction.DataSource = theView
        dgTransaction.TableStyles(0).MappingName = theView.Table.TableName
        StatusBar1.Panels(0).Text = "No of Transactions:" & theView.Count
        StatusBar1.Panels(1).Text = "Total Charge:" & GetTotalCharge(theView)
    End Sub

    Private Sub UpdateConsumableTravellingView()
        If cboItem.SelectedIndex = 0 Then
            If cboActivity.SelectedIndex = 0 Then
                ' Same filter pattern as UpdateConsumableView, but it reads the travelling client
                ' transactions of the site.
                theView = Globals.CurrentSite.GetAllTravellingClientTransactions(txtClient.Text.Trim, dtpFrom.Value, dtpTo.Value)
            Else
                _Activity = Globals.theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)
                theView = Globals.CurrentSite.GetAllTravellingClientTransactions(txtClient.Text.Trim, _Activity.ActivityID, dtpFrom.Value, dtpTo.Value)
            End If
        Else
            _Item = CType(_ItemList(cboItem.SelectedIndex - 1), AvailableItem)
            theView = Globals.CurrentSite.GetAllTravellingClientTransactions(txtClient.Text.Trim, dtpFrom.Value, dtpTo.Value, _Item.ItemID)
        End If
        dgTransaction.DataSource = theView
        dgTransaction.TableStyles(0).MappingName = theView.Table.TableName
        StatusBar1.Panels(0).Text = "No of Transactions:" & theView.Count
        StatusBar1.Panels(1).Text = "Total Charge:" & GetTotalCharge(theView)
    End Sub

    ''' <summary>
    ''' Sums the BillingAmount column over the rows currently in the view; an empty view gives 0.
    ''' With decimals in use, Math.Round rounds half to even, so 12.345 shows as 12.34. Without
    ''' decimals the total is truncated downward, so 12.99 shows as 12. The site's currency code is
    ''' appended.
    ''' </summary>
    Private Function GetTotalCharge(ByVal SelectedView As DataView) As String
        Dim theResult As String
        Dim theRowView As DataRowView
        Dim theTotalCharge As Decimal = 0
        For Each theRowView In SelectedView
            theTotalCharge += theRowView("BillingAmount")
        Next
        If Globals.CurrentSite.Country.Currency.UseDecimal Then
            theResult = Round(theTotalCharge, 2) & " " & Globals.CurrentSite.Country.Currency.CurrencyCode
        Else
            theResult = Floor(theTotalCharge) & " " & Globals.CurrentSite.Country.Currency.CurrencyCode
        End If
        Return theResult
    End Function

#End Region

#Region " Search Client"

    Private Sub btnSearchClient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim theForm As New frmSelectClient
        ' The current text seeds the client dialog. Only an OK result replaces the code and
        ' refreshes the grid.
        theForm.ShowAllClientsDialog(txtClient.Text)
        If theForm.DialogResult = DialogResult.OK Then
            txtClient.Text = theForm.Client.ClientCode
            UpdateView()
        End If
        theForm.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search from the client box.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' Refreshes the grid when focus leaves the client box, so a typed code takes effect
        ' without opening the search dialog.
        _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text.Trim)
        UpdateView()
    End Sub

#End Region

#Region " Description Display "

    Private Sub dgTransaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTransaction.KeyDown
        If dgTransaction.CurrentRowIndex > -1 Then
            ' F6 edits the description of the current row through frmDescription. Recurring
            ' charges have no description and are not in theView.
            If e.KeyCode = Keys.F6 AndAlso cboChargeType.SelectedIndex <> 1 Then
                ' The grid is bound to theView, so CurrentRowIndex is a position in that view.
                ' That row is wrapped as a Transaction so its Description can be shown and written
                ' back. A Cancel result leaves the description unchanged.
                Dim theTransaction As New Transaction(CType(theView(dgTransaction.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCurrentTransactionRow))
                Dim theForm As New frmDescription
                theForm.ShowDescription(theTransaction.Description)
                If theForm.DialogResult = DialogResult.OK Then theTransaction.Description = theForm.Desc
                theForm.Dispose()
            End If
        End If
    End Sub

#End Region

#Region " Button Handler "

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the grid. Only consumable rows can be opened, and those
    ''' entered through the courier form are refused with a message.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTransaction.DoubleClick
        If dgTransaction.CurrentRowIndex > -1 AndAlso cboChargeType.SelectedIndex = 0 Then
            Dim theTransaction As New Transaction(CType(theView(dgTransaction.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCurrentTransactionRow))
            If theTransaction.IsCourierTransaction Then
                OTIISMessageBox.Show("This transction is entered via courier transaction form and cannot be modified." & vbCrLf & _
                    "Please update the transaction via courier transaction form", "Cannot Update Transaction", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim theForm As New frmUpdateTransaction
            ' The update form opens as a child of the same MDI parent as this form, not as a modal
            ' dialog.
            theForm.MdiParent = Me.MdiParent
            theForm.ShowTransaction(theTransaction)
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgTransaction.CurrentRowIndex > -1 AndAlso cboChargeType.SelectedIndex = 0 Then
            Dim theTransaction As New Transaction(CType(theView(dgTransaction.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblCurrentTransactionRow))
            ' Travelling client rows are refused before the confirmation. The Yes/No prompt
            ' defaults to No (Button2), so pressing Enter does not delete.
            If theTransaction.IsTravellingTransaction = True Then
                OTIISMessageBox.Show("Travelling client transactions cannot be deleted at home site.", _
                    "Travelling Client Transaction", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If OTIISMessageBox.Show _
                    ("Are you sure to delete the selected transaction?", _
                    "Delete Transaction", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                theTransaction.Delete()
            End If
        End If
    End Sub

#End Region

#Region " Copy to Clipboard "

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Copies whichever view the grid currently shows, using the grid's table style for the
        ' columns.
        If cboChargeType.SelectedIndex = 1 Then
            Globals.CopyToClipboard(theRecurringView, dgTransaction.TableStyles(0))
        Else
            Globals.CopyToClipboard(theView, dgTransaction.TableStyles(0))
        End If
    End Sub

#End Region

End Class
