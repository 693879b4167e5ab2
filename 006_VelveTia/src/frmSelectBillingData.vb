' Lets the user pick a location and billing period, view that location's external charge
' transactions and the period's internet usage summary, rebuild the summary, post charge
' transactions, and open, add or delete single transactions. ShowUsage fills the location list and
' selects its first entry, which runs LoadBillingPeriod. That fills the period list and selects
' its first entry, which in turn runs the period handler that binds both grids. The fields hold
' the current location, period and grid views and are overwritten by each handler, so btnSelect
' and btnDelete only work after a period selection has bound theTransactionView.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports OTIISDBLib
Imports ValbeRel
Imports OTIISSystemLib
Imports ElmeZo
Imports SASPExceptionLib
Imports System.Windows.Forms
Imports System.Windows.Forms.DataGrid

Public Class frmSelectBillingData
    Inherits System.Windows.Forms.Form

    Private theUsageView As System.Data.DataView
    ''' <summary>
    ''' Bound to dgTransaction; btnSelect and btnDelete read rows from it by the grid's
    ''' CurrentRowIndex.
    ''' </summary>
    Private theTransactionView As System.Data.DataView
    Private _Location As Location
    Private _BillingPeriod As BillingPeriod
    ''' <summary>
    ''' Billing periods of the selected location in sorted order, rebuilt on each LoadBillingPeriod;
    ''' element 0 is the default period.
    ''' </summary>
    Private _BillingPeriodList As ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend Sub ShowUsage()
        ' The dates are cleared first because LoadLocation only refills them when the selected
        ' location has periods.
        txtDateFrom.Text = ""
        txtDateTo.Text = ""
        LoadLocation()
        StatusBarPanel1.Text = "Select Location and Period"
        Me.Show()
    End Sub

    Private Sub LoadLocation()
        Dim anIndex As Integer

        ' Combo entries are added in the same order as theSystem's locations, so
        ' cboLocation.SelectedIndex is passed straight back to GetLocation by every handler.
        For anIndex = 0 To theSystem.LocationCount - 1
            cboLocation.Items.Add(theSystem.GetLocation(anIndex).Description)
        Next

        If cboLocation.Items.Count > 0 Then
            ' Setting SelectedIndex raises cboLocation_SelectedIndexChanged, which loads the
            ' periods for this first location.
            cboLocation.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        If cboLocation.SelectedIndex > -1 Then
            LoadBillingPeriod()
        End If
    End Sub

    Private Sub cboPeriod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPeriod.SelectedIndexChanged
        If cboPeriod.SelectedIndex > -1 Then
            If cboLocation.SelectedIndex > -1 Then
                ' The location is fetched again from the combo index rather than reusing the one
                ' set in LoadBillingPeriod.
                _Location = theSystem.GetLocation(cboLocation.SelectedIndex)
                If Not _Location Is Nothing Then
                    ' The transaction list comes from the location as a whole, not from the chosen
                    ' period, yet it is refreshed on every period change.
                    theTransactionView = _Location.GetAllExternalTransactions()

                    dgTransaction.DataSource = theTransactionView

                    If Not cboPeriod.SelectedItem Is Nothing Then
                        ' SelectedItem is the PeriodCode string added in LoadBillingPeriod, so the
                        ' period is looked up by code here, not by list index.
                        _BillingPeriod = _Location.GetBillingPeriod(cboPeriod.SelectedItem)
                        theUsageView = _Location.GetInternetUsageSummary(cboPeriod.SelectedItem)
                        dgInternetUsage.DataSource = theUsageView
                        ' The table style only applies its column layout when MappingName equals
                        ' the bound table's name, so it is reset after each rebind.
                        DataGridTableStyle2.MappingName = theUsageView.Table.TableName
                        ' The dates are assigned without ToShortDateString, relying on the
                        ' implicit conversion that Option Strict Off allows.
                        txtDateFrom.Text = _BillingPeriod.DateFrom
                        txtDateTo.Text = _BillingPeriod.DateTo
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub LoadBillingPeriod()
        Dim anIndex As Integer
        If cboLocation.SelectedIndex > -1 Then
            _BillingPeriodList = New ArrayList
            ' Clearing the items drops SelectedIndex to -1; the period handler ignores that case.
            cboPeriod.Items.Clear()
            cboPeriod.Enabled = True
            dtpFrom.Enabled = True
            dtpTo.Enabled = True

            _Location = theSystem.GetLocation(cboLocation.SelectedIndex)
            If _Location.BillingPeriodCount = 0 Then
                DisableBillingPeriodList()
            Else
                For anIndex = 0 To _Location.BillingPeriodCount - 1
                    _BillingPeriodList.Add(_Location.GetBillingPeriod(anIndex))
                Next

                ' Sorting relies on BillingPeriod's own comparison, and the first item after
                ' sorting becomes the default period.
                _BillingPeriodList.Sort()

                For anIndex = 0 To _BillingPeriodList.Count - 1
                    ' On the transaction tab only the first two sorted periods are offered; with
                    ' five periods the loop exits when anIndex reaches 2, leaving indices 0 and 1
                    ' in the combo.
                    If TabControl1.SelectedTab Is tbpTransaction And anIndex > 1 Then Exit For
                    _BillingPeriod = _BillingPeriodList(anIndex)
                    cboPeriod.Items.Add(_BillingPeriod.PeriodCode)
                Next

                If cboPeriod.Items.Count > 0 Then
                    ' This raises cboPeriod_SelectedIndexChanged, which binds both grids and sets
                    ' the date text boxes again.
                    cboPeriod.SelectedIndex = 0

                    ' Combo item 0 and list element 0 are the same period because the combo was
                    ' filled in list order.
                    _BillingPeriod = _BillingPeriodList(0)
                    dtpFrom.Value = _BillingPeriod.DateFrom
                    dtpTo.Value = _BillingPeriod.DateTo
                    txtDateFrom.Text = _BillingPeriod.DateFrom.ToShortDateString
                    txtDateTo.Text = _BillingPeriod.DateTo.ToShortDateString
                Else
                    DisableBillingPeriodList()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Used when the location has no periods, so that neither grid keeps data from a previous
    ''' location.
    ''' </summary>
    Private Sub DisableBillingPeriodList()
        cboPeriod.Enabled = False
        dtpFrom.Enabled = False
        dtpTo.Enabled = False
        dgTransaction.DataSource = Nothing
        dgInternetUsage.DataSource = Nothing
        txtDateFrom.Text = ""
        txtDateTo.Text = ""
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The period list is rebuilt because the transaction tab limits it to two entries and the
        ' other tab does not.
        LoadBillingPeriod()
    End Sub

    Private Sub dgTransaction_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTransaction.CurrentCellChanged
        ' Moving to any cell highlights its whole row, marking the row that btnSelect and
        ' btnDelete will act on.
        If dgTransaction.CurrentRowIndex > -1 Then dgTransaction.Select(dgTransaction.CurrentRowIndex)
    End Sub

    Private Sub dgInternetUsage_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgInternetUsage.CurrentCellChanged
        If dgInternetUsage.CurrentRowIndex > -1 Then dgInternetUsage.Select(dgInternetUsage.CurrentRowIndex)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnRebuild_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRebuild.Click
        If cboLocation.SelectedIndex > -1 Then
            _Location = theSystem.GetLocation(cboLocation.SelectedIndex)
            If Not _Location Is Nothing Then

                If cboPeriod.SelectedIndex > -1 Then
                    ' The default button is No; any answer other than No continues with the
                    ' rebuild.
                    If OTIISMessageBox.Show("Are you sure to build summary data with current allocation", _
                        "Build Internet Usage Summary", MessageBoxButtons.YesNo, _
                        MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> _
                        DialogResult.No Then
                        Try
                            Cursor = Cursors.WaitCursor
                            _BillingPeriod = _Location.GetBillingPeriod(cboPeriod.SelectedItem)
                            ' The rebuild returns a DataSet whose first table is wrapped in a new
                            ' view and replaces the grid's data.
                            theUsageView = New DataView(_BillingPeriod.BuildInternetUsageData().Tables(0))
                            dgInternetUsage.DataSource = theUsageView
                            DataGridTableStyle2.MappingName = theUsageView.Table.TableName

                            OTIISMessageBox.Show("Internet usage summary data has been updated", _
                                "Build Usage Summary Data", _
                                 MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Catch ex As Exception
                            OTIISMessageBox.Show(ex.Message, "Failed to build Internet Usage Summary", _
                             MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                            ' The user sees only the message, while the full exception text goes
                            ' to the log.
                            LogErr(ex.ToString)
                        Finally
                            ' The wait cursor is reset whether the rebuild succeeded or failed.
                            Cursor = Cursors.Default
                        End Try
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        If cboLocation.SelectedIndex > -1 Then
            _Location = theSystem.GetLocation(cboLocation.SelectedIndex)

            Try
                If Not _Location Is Nothing Then
                    If cboPeriod.SelectedIndex > -1 Then
                        ' A period code that the location cannot resolve ends the handler
                        ' silently.
                        If Not _Location.GetBillingPeriod(cboPeriod.SelectedItem) Is Nothing Then
                            _BillingPeriod = _Location.GetBillingPeriod(cboPeriod.SelectedItem)
                            ' Posting is only allowed for approved periods; otherwise the user is
                            ' told which period and location need approval.
                            If _BillingPeriod.Approved Then
                                Cursor = Cursors.WaitCursor

                                ' The posting call returns the location's transaction view, which
                                ' replaces what the grid showed.
                                theTransactionView = _Location.PostExternalTransactions(cboPeriod.SelectedItem)
                                dgTransaction.DataSource = theTransactionView

                                OTIISMessageBox.Show("Internet charge transactions have been posted successfully", _
                                    "Post Internet Charge Transaction", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                            Else
                                OTIISMessageBox.Show(_BillingPeriod.PeriodCode & " for " & _Location.LocationCode & _
                                " is not approved yet" & vbCrLf & "Please approve the period first", "Period Not Approved", _
                                  MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                            End If
                        End If
                    End If
                End If
            Finally
                ' No Catch is present, so errors from posting leave the handler, but the cursor is
                ' still reset first.
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        'NOTE:
        '   select Billing Transaction then select form:

        Dim anExternalTransaction As ExternalTransaction
        Dim anExternalTransactionForm As frmInternetBillingTransaction
        If dgTransaction.CurrentRowIndex > -1 Then
            anExternalTransactionForm = New frmInternetBillingTransaction
            ' The edit form opens as another child of the same MDI parent as this form.
            anExternalTransactionForm.MdiParent = Me.MdiParent

            ' The transaction is built from the data row behind the grid's current row in
            ' theTransactionView.
            anExternalTransaction = New ExternalTransaction(theTransactionView(dgTransaction.CurrentRowIndex).Row)
            anExternalTransactionForm.ShowEdit(anExternalTransaction)
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim anExternalTransactionForm As frmInternetBillingTransaction

        If cboLocation.SelectedIndex > -1 Then
            _Location = theSystem.GetLocation(cboLocation.SelectedIndex)
            ' New transactions are only allowed for the location of the site currently logged in;
            ' any other location only gets a message.
            If _Location.LocationCode <> CurrentSite.Location.LocationCode Then
                OTIISMessageBox.Show("You are currenly log in " & CurrentSite.SiteID & ", please log in to one of the sites in " & _Location.LocationCode & " to enter new transaction", _
                    "Site does not belong to the location", MessageBoxButtons.OK, MessageBoxIcon.Information, _
                                 MessageBoxDefaultButton.Button1)
            Else
                anExternalTransactionForm = New frmInternetBillingTransaction
                anExternalTransactionForm.MdiParent = Me.MdiParent
                'Add new transaction
                anExternalTransactionForm.ShowAdd()
            End If
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim anExternalTransaction As ExternalTransaction
        If dgTransaction.CurrentRowIndex > -1 Then
            ' The row is taken the same way as in btnSelect, and the user must confirm before
            ' Delete is called.
            anExternalTransaction = New ExternalTransaction(theTransactionView(dgTransaction.CurrentRowIndex).Row)
            If OTIISMessageBox.Show("Are you sure to delete this transaction?", "Delete Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> _
                DialogResult.No Then
                anExternalTransaction.Delete(False)
                'NOTE:
                '   remove populate in grid after delete
            End If
        End If
    End Sub
End Class
