' Shows recurring charges in a data grid, filtered by an optional client code and by an activity
' group and an item picked from two linked combo boxes. ShowCurrentCharge clears the client and
' fills the activity group list. Changing the activity group reloads the item list, and changing
' the item runs ApplyFilter. ApplyFilter rebuilds theView from the current site and rebinds the
' grid. The status bar count and total are always recomputed from whichever view is current. Both
' combo boxes put "- View All -" at index 0, so the backing list index is the combo index minus
' one.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataGridTableStyle
Imports System.Windows.Forms.DataGridColumnStyle
Imports System.Collections
Imports ValbeRel
Imports ValbeRel.CustomControl
Imports ValbeRel.CustomControl.DataGridFormat
Imports OTIISSystemLib
Imports System.ComponentModel
Public Class frmSelectRecurringCharge
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
    ''' <summary>
    ''' Declared WithEvents so that ListChanged on the bound view refreshes the status bar totals.
    ''' Each ApplyFilter moves the handler to the newly assigned view.
    ''' </summary>
    Private WithEvents theView As DataView
    Private _Client As Client
    Private _Item As AvailableItem
    Private _ActivityGroupList As ArrayList
    Private _ActivityGroup As ActivityGroup
    Private _ItemList As ArrayList

#Region "Public Function"
    ''' <summary>
    ''' Maps the combo selection onto the sorted _ActivityGroupList. Index 0 ("- View All -") or no
    ''' selection returns Nothing. For example, combo index 3 returns list element 2.
    ''' </summary>
    Private ReadOnly Property SelectedActivityGroup() As OTIISSystemLib.ActivityGroup
        Get
            If cboActivityGroup.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(_ActivityGroupList(cboActivityGroup.SelectedIndex - 1), OTIISSystemLib.ActivityGroup)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Works like SelectedActivityGroup, but over _ItemList. It depends on cboItem having been
    ''' filled from _ItemList after sorting, in the same order.
    ''' </summary>
    Private ReadOnly Property SelectedItem() As OTIISSystemLib.AvailableItem
        Get
            If cboItem.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(_ItemList(cboItem.SelectedIndex - 1), OTIISSystemLib.AvailableItem)
            End If
        End Get
    End Property

    ''' <summary>
    ''' LoadActivityGroup must run before ApplyFilter, because ApplyFilter reads both combo
    ''' selections through SelectedItem and SelectedActivityGroup.
    ''' </summary>
    Friend Sub ShowCurrentCharge()
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty

        Call LoadActivityGroup()
        Call ApplyFilter()
        Call UpdateStatusbar()
        Call FormatDataGrid()

        Me.Show()
    End Sub
#End Region

#Region "Private Function"
    Private Sub LoadActivityGroup()
        Dim i As Integer
        _ActivityGroupList = New ArrayList()
        cboActivityGroup.Items.Clear()
        For i = 0 To theSystem.ActivityGroupCount - 1
            _ActivityGroup = theSystem.GetActivityGroup(i)
            _ActivityGroupList.Add(_ActivityGroup)
        Next
        cboActivityGroup.Items.Add("- View All -")

        ' Sorting happens before the combo is filled, so the combo order matches the list indices.
        ' ArrayList.Sort compares the elements through their IComparable implementation.
        _ActivityGroupList.Sort()
        For i = 0 To _ActivityGroupList.Count - 1
            _ActivityGroup = CType(_ActivityGroupList.Item(i), ActivityGroup)
            cboActivityGroup.Items.Add(_ActivityGroup.ActivityCode)
        Next
        If cboActivityGroup.Items.Count > 0 Then
            ' Selecting "- View All -" raises SelectedIndexChanged when the index changes, and
            ' that handler loads the item combo for all activity groups.
            cboActivityGroup.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboActivityGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboActivityGroup.SelectedIndexChanged
        If cboActivityGroup.SelectedIndex > -1 Then
            Call LoadAvailableItem()
        End If
    End Sub

    Private Sub LoadAvailableItem()
        If cboActivityGroup.SelectedIndex > -1 Then
            Dim i As Integer
            _ItemList = New ArrayList()
            cboItem.Items.Clear()
            ' Index 0 takes every available item of the current site. Any other index keeps only
            ' the items whose ActivityID equals the selected group's ActivityID.
            If cboActivityGroup.SelectedIndex = 0 Then
                'all activity
                For i = 0 To CurrentSite.AvailableItemCount - 1
                    _Item = CurrentSite.GetAvailableItem(i)
                    _ItemList.Add(_Item)
                Next
            Else
                _ActivityGroup = CType(_ActivityGroupList(cboActivityGroup.SelectedIndex - 1), ActivityGroup)
                For i = 0 To CurrentSite.AvailableItemCount - 1
                    _Item = CurrentSite.GetAvailableItem(i)
                    If _Item.ActivityID = _ActivityGroup.ActivityID Then
                        _ItemList.Add(_Item)
                    End If
                Next
            End If
            cboItem.Items.Add("- View All -")

            ' Sorted before the combo is filled, so that SelectedItem's index-minus-one lookup
            ' lands on the matching item.
            _ItemList.Sort()
            For i = 0 To _ItemList.Count - 1
                _Item = CType(_ItemList.Item(i), AvailableItem)
                cboItem.Items.Add(_Item.ItemCode)
            Next

            If cboItem.Items.Count > 0 Then
                cboItem.Enabled = True
                ' Choosing index 0 raises cboItem's SelectedIndexChanged when the index changes,
                ' which reapplies the grid filter.
                cboItem.SelectedIndex = 0
            Else
                cboItem.Enabled = False
            End If
        End If
    End Sub

    Private Sub cboItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboItem.SelectedIndexChanged
        If cboItem.SelectedIndex > -1 Then
            Call ApplyFilter()
        End If
    End Sub
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles theView.ListChanged
        Call UpdateStatusbar()
    End Sub

    ''' <summary>
    ''' Both panels are reset to zero first, so they still read zero when no view is bound. The loop
    ''' sums BillingAmount over only the rows visible through the filter. For example, rows of 10,
    ''' 20.5 and 5 give 35.5, which is then formatted by the site's FormatDecimalValue.
    ''' </summary>
    Private Sub UpdateStatusbar()
        StatusBarPanel1.Text = "No of Recurring Charge Record: 0"
        StatusBarPanel2.Text = "Total Charge: 0"
        If Not theView Is Nothing Then
            StatusBarPanel1.Text = "No of Recurring Charge Record: " & theView.Count

            Dim rv As DataRowView
            Dim TotalBillingAmt As Decimal
            For Each rv In theView
                TotalBillingAmt = TotalBillingAmt + CType(rv("BillingAmount"), Decimal)
            Next
            StatusBarPanel2.Text = "Total Charge: " & CurrentSite.FormatDecimalValue(CType(TotalBillingAmt, String))
        End If
    End Sub

    ''' <summary>
    ''' Gives every text-box column the site's CultureInfo, so numbers and dates in the grid follow
    ''' the site's formatting.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim objTableStyle As DataGridTableStyle
        For Each objTableStyle In dgRecurringCharge.TableStyles
            For Each objCol As DataGridTextBoxColumn In objTableStyle.GridColumnStyles
                objCol.FormatInfo = CurrentSite.CultureInfo
            Next
        Next
    End Sub
    ''' <summary>
    ''' The client criterion applies only if the typed code resolves to a client. Otherwise it is
    ''' dropped and the text is ignored. An item selection takes precedence over the activity group,
    ''' since every item already belongs to one group. Single quotes are doubled to escape them in
    ''' the filter string. For example, client "AB'C" with item "X1" gives " ClientCode='AB''C' AND
    ''' ItemCode='X1'".
    ''' </summary>
    Private Sub ApplyFilter()
        _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim)

        Dim strFilter As String
        strFilter = ""
        If Not _Client Is Nothing Then
            If Not SelectedItem Is Nothing Then
                strFilter = " ClientCode='" & txtClient.Text.Trim.Replace("'", "''") & "' AND ItemCode='" & SelectedItem.ItemCode.Replace("'", "''") & "'"
            Else
                If Not SelectedActivityGroup Is Nothing Then
                    strFilter = " ClientCode='" & txtClient.Text.Trim.Replace("'", "''") & "' AND ActivityID='" & SelectedActivityGroup.ActivityID.Replace("'", "''") & "'"
                Else
                    strFilter = " ClientCode='" & txtClient.Text.Trim.Replace("'", "''") & "'"
                End If
            End If
        Else
            If Not SelectedItem Is Nothing Then
                strFilter = " ItemCode='" & SelectedItem.ItemCode.Replace("'", "''") & "'"
            Else
                If Not SelectedActivityGroup Is Nothing Then
                    strFilter = " ActivityID='" & SelectedActivityGroup.ActivityID.Replace("'", "''") & "'"
                Else
                    strFilter = String.Empty
                End If
            End If
        End If

        ' With no criteria, the overload without a filter is called and all recurring charges are
        ' returned.
        If strFilter.Length = 0 Then
            theView = CurrentSite.GetAllRecurringCharge()
        Else
            theView = CurrentSite.GetAllRecurringCharge(strFilter)
        End If
        dgRecurringCharge.DataSource = theView

        Call UpdateStatusbar()
    End Sub
#End Region

#Region "Events"
    ''' <summary>
    ''' When the current cell changes, the whole row is selected, so the grid behaves as a row
    ''' picker.
    ''' </summary>
    Private Sub dgRecurringCharge_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRecurringCharge.CurrentCellChanged
        If dgRecurringCharge.CurrentRowIndex > -1 Then
            dgRecurringCharge.Select(dgRecurringCharge.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' The search dialog starts from the typed code. ApplyFilter runs even when the dialog is
    ''' cancelled, so whatever code is in the box still takes effect. ApplyFilter also looks up
    ''' _Client again from the text, replacing the value set here.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim search As New frmSelectClient()
        search.ShowAllClientsDialog(txtClient.Text.Trim())

        If search.DialogResult = System.Windows.Forms.DialogResult.OK Then
            txtClient.Text = search.Client.ClientCode
            txtClientName.Text = search.Client.CompanyName
            _Client = search.Client
            Call UpdateStatusbar()
        End If
        Call ApplyFilter()
        search.Dispose()
        txtClient.Focus()
    End Sub


    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        ' F5 opens the client search from the keyboard.
        If e.KeyCode = Keys.F5 Then
            btnSearchClient_Click(sender, e)
        Else
            If e.KeyCode = Keys.F5 Then btnSearchClient_Click(sender, e)
        End If
    End Sub


    ''' <summary>
    ''' Leaving the client box reapplies the filter, so a typed code takes effect without using the
    ''' search button.
    ''' </summary>
    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        Call ApplyFilter()
    End Sub

    Private Sub txtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClient.TextChanged
        ' The client name is only filled by the search dialog, so it is cleared once the code box
        ' is emptied, to keep the two from disagreeing.
        If txtClient.Text.Trim.Length = 0 Then
            txtClientName.Text = ""
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Passes the current filtered view, together with the grid's table style, to
        ' CopyToClipboard.
        CopyToClipboard(theView, DataGridTableStyle1)
    End Sub
#End Region
End Class
