' Lists every tax transaction of the current site in a grid and lets the user add one, open the
' selected one for editing, or delete it. ShowTransactions applies the site's culture to the grid
' columns, binds the grid to the view from CurrentSite.GetAllTaxTransaction, then shows the form.
' The view is held WithEvents, so its ListChanged event keeps the status bar count in step as rows
' change. Adding and editing happen in a separate frmTaxTransaction.
Imports OTIISSystemLib
Imports System.Data.SqlClient
Imports OTIISDBLib.OTIISDataSet

Public Class frmSelectTaxTransaction

    ''' <summary>
    ''' Assigned in UpdateView; declared WithEvents so theView_ListChanged runs on each change to
    ''' the bound list.
    ''' </summary>
    Private WithEvents theView As DataView

    Friend Sub ShowTransactions()
        FormatDataGrid()
        UpdateView()
        Me.Show()

    End Sub
    Private Sub UpdateView()

        theView = CurrentSite.GetAllTaxTransaction()
        dgTaxTransaction.DataSource = theView
        Me.StatusBarPanel1.Text = "No of Tax Transaction : " & theView.Count

    End Sub

    Private Sub FormatDataGrid()

        Dim TableStyle As DataGridTableStyle
        For Each TableStyle In dgTaxTransaction.TableStyles
            Dim column As DataGridTextBoxColumn
            For Each column In TableStyle.GridColumnStyles
                ' Each column style is cast to a text box column so its values format with the
                ' site's CultureInfo.
                column.FormatInfo = CurrentSite.CultureInfo
            Next
        Next

    End Sub

    Private Sub dgtaxTransaction_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTaxTransaction.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row; otherwise the whole row is
        ' highlighted so selection follows the current cell.
        If dgTaxTransaction.CurrentRowIndex > -1 Then
            dgTaxTransaction.Select(dgTaxTransaction.CurrentRowIndex)
        End If
    End Sub

    Private Sub theView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) _
            Handles theView.ListChanged
        Me.StatusBarPanel1.Text = "No of Tax Transaction : " & theView.Count
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgTaxTransaction.DoubleClick

        If Me.dgTaxTransaction.CurrentRowIndex > -1 Then
            Dim mtaxTransaction As TaxTransaction
            ' The grid's current row index is used as the position in theView to reach the
            ' underlying typed row.
            mtaxTransaction = New TaxTransaction(CType((theView.Item(dgTaxTransaction.CurrentRowIndex).Row), tblTaxTransactionRow))
            Dim frmtaxTransaction As New frmTaxTransaction
            frmtaxTransaction.ShowEdit(mtaxTransaction)
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Me.dgTaxTransaction.CurrentRowIndex > -1 Then
            Dim mTaxTransaction As TaxTransaction
            mTaxTransaction = New TaxTransaction(CType((theView.Item(dgTaxTransaction.CurrentRowIndex).Row), tblTaxTransactionRow))
            If OTIISMessageBox.Show("Are you sure to delete the selected tax transaction?", _
                 "Delete Tax Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                 MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                ' If the deleted row leaves theView, ListChanged refreshes the status count.
                mTaxTransaction.Delete()
            End If
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmTaxTransaction As New frmTaxTransaction
        frmTaxTransaction.ShowAdd()
    End Sub
End Class
