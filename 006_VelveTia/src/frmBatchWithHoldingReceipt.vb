' Runs a batch entry form for withholding tax receipts across the clients of the current site.
' ShowBatchEntry must be called to open the form: it checks that the site applies withholding tax,
' then binds the grid to the site's client withholding view. The client type and tax ID combo
' boxes narrow the rows through ApplyFilter. Approval edits drive each row's amount to allocate,
' and every list change refreshes the batch total in the status bar. Submit writes the changes
' with the note and transaction date.
Option Explicit On
Imports ElmeZo.OTIISException
Imports OTIISSystemLib

Public Class frmBatchWithHoldingReceipt

    Private WithEvents theView As ClientWithHoldingTaxView

    ''' <summary>
    ''' The view is assigned before the combo boxes are loaded because setting their SelectedIndex
    ''' raises SelectedIndexChanged, which calls ApplyFilter on theView.
    ''' </summary>
    Friend Sub ShowBatchEntry()
        If Not CurrentSite.ApplyWithHoldingTax Then
            OTIISMessageBox.Show("There is no withholding tax configuration found for the current site", _
                                "No Withholding Tax", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Me.Close()
            MyBase.Dispose()
            Exit Sub
        End If
        Me.txtSiteName.Text = CurrentSite.SiteName
        Me.FormatDataGrid()
        Me.theView = CurrentSite.GetClientWithHoldingTaxView
        Me.LoadClientType()
        Me.LoadWithHoldingIDFilter()
        Me.dgBatchReceipt.DataSource = Me.theView
        Me.StatusBarPanel1.Text = "Batch Total: 0"
        Me.txtNote.Text = String.Empty
        ' theView_ListChanged has no Handles clause, so it is attached here by hand.
        AddHandler Me.theView.ListChanged, AddressOf Me.theView_ListChanged
        Me.Show()
    End Sub

    Private Sub dgBatchReceipt_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBatchReceipt.CurrentCellChanged
        Me.UpdateAllocatedAmt()
    End Sub

    ''' <summary>
    ''' Sums AmountToAllocate over the rows the view enumerates; for rows of 100 and 50 the panel
    ''' shows "Batch Total:150".
    ''' </summary>
    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim currDRV As DataRowView
        Dim result As Decimal
        For Each currDRV In Me.theView
            result += currDRV.Row.Item("AmountToAllocate")
        Next
        Me.StatusBarPanel1.Text = "Batch Total:" & result
    End Sub
    Private Sub ApplyFilter()
        Me.theView.ClientType = SelectedClientType
        Me.theView.ShowOnlyClientWithTaxID = WithHoldingIDFilter
        Me.theView.SetRowFilter()
    End Sub

    ''' <summary>
    ''' Only rows with pending changes are touched. An approved row with a zero amount takes its
    ''' WithHoldingTax (for example 25). An approved row with a non-zero amount keeps it. An
    ''' unapproved row is reset to 0.
    ''' </summary>
    Private Sub UpdateAllocatedAmt()
        Dim currDRV As DataRowView
        For Each currDRV In theView
            If currDRV.Row.RowState <> DataRowState.Unchanged Then
                If CBool(currDRV.Item("Approved")) Then
                    If currDRV.Item("AmountToAllocate") = 0 Then
                        currDRV.Row.Item("AmountToAllocate") = currDRV.Row.Item("WithHoldingTax")
                    End If
                Else
                    currDRV.Item("AmountToAllocate") = 0
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Text columns format their values with the site's culture.
    ''' </summary>
    Private Sub FormatDataGrid()
        Dim aCol As Object
        For Each ts As DataGridTableStyle In Me.dgBatchReceipt.TableStyles
            For Each aCol In ts.GridColumnStyles
                If TypeOf aCol Is DataGridTextBoxColumn Then
                    CType(aCol, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub
    Private ReadOnly Property WithHoldingIDFilter() As Boolean
        Get
            ' Index 1 matches the "Only With Tax ID" item added in LoadWithHoldingIDFilter.
            Select Case Me.cboWithHoldingID.SelectedIndex
                Case 1
                    Return True
                Case Else
                    Return False
            End Select
        End Get
    End Property

    Private Sub LoadWithHoldingIDFilter()
        Me.cboWithHoldingID.Items.Clear()
        Me.cboWithHoldingID.Items.Add("- View All -")
        Me.cboWithHoldingID.Items.Add("- Only With Tax ID -")
        Me.cboWithHoldingID.SelectedIndex = 0
    End Sub

    Private Sub cboWithHoldingID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWithHoldingID.SelectedIndexChanged
        ' Skips filtering while no item is selected.
        If Me.cboWithHoldingID.SelectedIndex > -1 Then
            Me.ApplyFilter()
        End If
    End Sub

    Private ReadOnly Property SelectedClientType() As ClientType
        Get
            ' Index 0 is the leading "View All" item, so no client type filter is applied.
            If Me.cboClientType.SelectedIndex <= 0 Then Return Nothing
            ' The one-item offset for "View All" maps combo index 3 to client type 2.
            Return theSystem.GetClientType(Me.cboClientType.SelectedIndex - 1)
        End Get
    End Property

    Private Sub LoadClientType()
        Me.cboClientType.Items.Clear()
        Me.cboClientType.Items.Add("- View All - ")
        For index As Integer = 0 To (theSystem.ClientTypeCount - 1)
            Me.cboClientType.Items.Add(theSystem.GetClientType(index).Description)
        Next
        Me.cboClientType.SelectedIndex = 0
    End Sub

    Private Sub cboClientType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClientType.SelectedIndexChanged
        If Me.cboClientType.SelectedIndex > -1 Then
            Me.ApplyFilter()
        End If
    End Sub


    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        ' ValidateEntry recalculates allocated amounts, so an approval edited in the current cell
        ' still counts before the changes are saved.
        If Me.ValidateEntry Then
            Me.theView.UpdateChanges(Me.txtNote.Text, Me.dtpTrans.Value)
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        Me.UpdateAllocatedAmt()
        Return True
    End Function
End Class
