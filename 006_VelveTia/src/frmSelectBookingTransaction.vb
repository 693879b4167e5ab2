' Lets the user browse booking transactions filtered by client code, activity group, item and date
' range, then open or delete the selected one. ShowBookingTransation sets defaults and loads the
' grid and activity combo. Selecting an activity refills the item combo, and selecting an item or
' date requeries the grid through UpdateView and UpdateBookingView. _ItemList holds the
' AvailableItem objects in the same order as the item combo entries after "-View All-". theView is
' shared by the grid and the Select and Delete buttons, which build a Transaction from the row at
' the grid's current index.
Imports OTIISSystemLib
Imports ElmeZo
Imports ValbeRel.CustomControl.DateValidation
Imports System.Drawing.Printing
Imports ValbeRel.CustomControl
Imports VelveTia.OTIISPrinting

Public Class frmSelectBookingTransaction

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Private Variables
    Private theView As DataView
    Private _Client As Client
    Private _Activity As ActivityGroup
    Private _Item As AvailableItem
    Private _ItemList As ArrayList

#Region "Form Events"

    Friend Sub ShowBookingTransation()
        Try
            txtClient.Text = ""

            ' MdiParent must already be set by the caller; the Finally block restores the cursor
            ' even if a load throws.
            Me.MdiParent.Cursor = Cursors.WaitCursor
            ' Defaults to the open period's start through yesterday in server time. ValueChanged
            ' fires here, but on first show both combos are empty, so UpdateView's guard skips the
            ' query.
            dtpFrom.Value = CurrentSite.GetOpenPeriod.TransStartDate.Date
            dtpTo.Value = OTIISServerTime.AddDays(-1).Date
            ' Must exist before LoadActivity, because selecting the first activity calls
            ' LoadItems, which clears this list.
            _ItemList = New ArrayList

            FormatDataGrid()
            LoadBookingTransactions()
            LoadActivity()
            Me.Show()

        Finally
            Me.MdiParent.Cursor = Cursors.Default()
        End Try
    End Sub

    ''' <summary>
    ''' Applies the site's culture to every text column of the existing table styles so dates and
    ''' numbers display in site format; with no table styles nothing changes.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim aColumnStyle As DataGridColumnStyle
        Dim MyGrid As DataGridTableStyle
        For Each MyGrid In dgTransaction.TableStyles
            For Each aColumnStyle In MyGrid.GridColumnStyles
                If TypeOf aColumnStyle Is DataGridTextBoxColumn Then
                    CType(aColumnStyle, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Highlights the whole row whenever the current cell moves, so the visible selection matches
    ''' the CurrentRowIndex used by Select and Delete.
    ''' </summary>
    Private Sub dgTransaction_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTransaction.CurrentCellChanged
        If dgTransaction.CurrentRowIndex > -1 Then
            dgTransaction.Select(dgTransaction.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim Form As New frmSelectClient

        Form.ShowAllClientsDialog(txtClient.Text.Trim())

        If Form.DialogResult = Windows.Forms.DialogResult.OK Then
            txtClient.Text = Form.Client.ClientCode
            UpdateView()
        End If
        Form.Dispose()
        txtClient.Focus()
    End Sub

    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' Alt+Z and F5 both open the client search.
        If e.Alt And e.KeyCode = Keys.Z Then
            btnSearchClient_Click(sender, e)
        End If

        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box, so a typed code refilters the grid without the search
    ''' dialog; Cancel is never set, so focus is not held.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim())
        UpdateView()
    End Sub

#End Region

#Region "Data Grid Functions"

    ''' <summary>
    ''' The first load uses the unfiltered query; later filtering replaces theView through
    ''' UpdateBookingView.
    ''' </summary>
    Private Sub LoadBookingTransactions()
        theView = CurrentSite.GetBookingTransaction
        dgTransaction.DataSource = theView
        StatusBarPanel1.Text = "No of booking Transactions : " & theView.Count
    End Sub

#End Region

#Region "Track Activity and Item Combo functions"

    ''' <summary>
    ''' Entry 0 is "-View All-", so the activity at combo index i is GetActivityGroup(i - 1).
    ''' </summary>
    Private Sub LoadActivity()
        Dim Index As Integer
        cboActivity.Items.Clear()
        cboActivity.Items.Add("-View All-")

        For Index = 0 To theSystem.ActivityGroupCount - 1
            cboActivity.Items.Add(theSystem.GetActivityGroup(Index).ActivityCode)
        Next

        ' Setting index 0 raises SelectedIndexChanged, which fills the item combo.
        If cboActivity.Items.Count > -1 Then cboActivity.SelectedIndex = 0
    End Sub

    Private Sub cboActivity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivity.SelectedIndexChanged
        If cboActivity.SelectedIndex > -1 Then
            cboItem.Enabled = True
            LoadItems()
        Else
            cboItem.Enabled = False
        End If
    End Sub

#Region "Item code Combo"

    Private Sub LoadItems()
        Dim Index As Integer
        cboItem.Items.Clear()
        _ItemList.Clear()
        cboItem.Items.Add("-View All-")

        ' For example, combo index 3 picks activity group 2 and keeps only available items whose
        ' ActivityID matches it.
        If cboActivity.SelectedIndex = 0 Then
            For Index = 0 To CurrentSite.AvailableItemCount - 1
                cboItem.Items.Add(CurrentSite.GetAvailableItem(Index).ItemCode)
                _ItemList.Add(CurrentSite.GetAvailableItem(Index))
            Next
        Else
            _Activity = theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)

            For Index = 0 To CurrentSite.AvailableItemCount - 1
                If _Activity.ActivityID = CurrentSite.GetAvailableItem(Index).ActivityID Then
                    cboItem.Items.Add(CurrentSite.GetAvailableItem(Index).ItemCode)
                    _ItemList.Add(CurrentSite.GetAvailableItem(Index))
                End If
            Next
        End If

        ' The list always holds at least "-View All-", so index 0 is selected, which raises
        ' cboItem_SelectedIndexChanged and requeries the grid.
        If cboItem.Items.Count > 0 Then cboItem.SelectedIndex = 0
    End Sub

#End Region

    Private Sub cboItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboItem.SelectedIndexChanged
        If cboItem.SelectedIndex > -1 Then
            UpdateView()
        End If
    End Sub

#End Region

#Region "Date Change Function"

    ''' <summary>
    ''' Shared by both date pickers, so changing either bound refilters.
    ''' </summary>
    Private Sub dtpFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.ValueChanged, dtpTo.ValueChanged
        UpdateView()
    End Sub

#End Region

#Region "UpdateView and Update View Functions"

    Private Sub UpdateView()
        ' Both combos need a selection; until then no query runs.
        If (cboActivity.SelectedIndex > -1 AndAlso cboItem.SelectedIndex > -1) Then
            dtpFrom.Enabled = True
            dtpTo.Enabled = True
            UpdateBookingView()
        End If
    End Sub

#Region "UpdateBookingView"

    ''' <summary>
    ''' A specific item takes precedence: its ItemID filters alone, without the activity ID. For
    ''' example, item combo index 2 reads _ItemList(1), the first matching item after "-View All-".
    ''' </summary>
    Private Sub UpdateBookingView()
        If cboItem.SelectedIndex = 0 Then
            If cboActivity.SelectedIndex = 0 Then
                theView = CurrentSite.GetAllBookingTransactions(txtClient.Text.Trim(), dtpFrom.Value, dtpTo.Value)
            Else
                _Activity = theSystem.GetActivityGroup(cboActivity.SelectedIndex - 1)
                theView = CurrentSite.GetAllBookingTransactions(txtClient.Text.Trim(), _Activity.ActivityID, dtpFrom.Value, dtpTo.Value)
            End If
        Else
            _Item = _ItemList.Item(cboItem.SelectedIndex - 1)
            theView = CurrentSite.GetAllBookingTransactions(txtClient.Text.Trim(), dtpFrom.Value, dtpTo.Value, _Item.ItemID)
        End If

        dgTransaction.DataSource = theView
        ' Shows the row count of the filtered view.
        StatusBar1.Panels.Item(0).Text = "No of Transactions:" & theView.Count
    End Sub

#End Region

#End Region

#Region "Button Events"

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgTransaction.CurrentRowIndex > -1 Then
            Dim x As New frmUpdateTransaction()
            x.MdiParent() = MdiParent
            ' The Transaction is built from the DataRow behind the grid's current row in theView.
            x.ShowTransaction(New Transaction(theView.Item(dgTransaction.CurrentRowIndex).Row))
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim TheTransaction As Transaction

        If dgTransaction.CurrentRowIndex > -1 Then
            TheTransaction = New Transaction(theView.Item(dgTransaction.CurrentRowIndex).Row)

            ' A travelling transaction belonging to another site's location is refused here before
            ' any confirmation is asked.
            If TheTransaction.IsTravellingTransaction And (TheTransaction.TravellingSite.Location.LocationCode) <> (CurrentSite.Location.LocationCode) Then
                OTIISMessageBox.Show("Travelling client transactions cannot be deleted at home site.", "Travelling Client Transaction", MessageBoxButtons.OK, _
                MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' The default button is No, so pressing Enter does not delete.
            If OTIISMessageBox.Show("Are you sure to delete the selected transaction?", "Delete Transaction", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                TheTransaction.Delete()
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes the form and then releases its resources.
        Me.Close()
        Me.Dispose()
    End Sub

#End Region

End Class
