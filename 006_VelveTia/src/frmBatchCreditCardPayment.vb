' Lists the current site's batch receipts in a grid through a view whose payment code is set to
' CC, shows the view's allocated total in the status bar, and lodges the batch when the user
' confirms. ShowBatchEntry must run first, because it creates the view that the grid, the total
' and the upload all read. Saving passes the view's credit card payments to the site and lodges
' them, using the global calls when the site's country is flagged PCI. The form closes only if
' that succeeds, while closing without saving clears the site's pending credit card payments.
#Region " Imports "

Imports ValbeRel
Imports OTIISSystemLib
Imports ElmeZo
Imports OTIISDBLib

#End Region

Public Class frmBatchCreditCardPayment
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private WithEvents theView As BatchReceiptView
    Private Const PaymentCodeCC As String = "CC"

#Region " Member variables "
    Private BatchPaymentList As ArrayList
#End Region

#Region " Show Batch Entry "
    Friend Sub ShowBatchEntry()
        txtSiteName.Text = CurrentSite.SiteName
        FormatDataGrid()

        ' The view is assigned before binding and the first total, since UpdateAllocatedAmt
        ' dereferences it.
        theView = CurrentSite.GetBatchReceiptView(True)
        theView.PaymentCode = PaymentCodeCC
        theView.SelectAll()
        Me.dgBatchReceipt.DataSource = theView
        UpdateAllocatedAmt()

        Me.Show()

    End Sub

    Private Sub dgBatchReceipt_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBatchReceipt.CurrentCellChanged
        ' Skips recalculation while theView is still unset, as it is until ShowBatchEntry assigns
        ' it.
        If Not theView Is Nothing Then
            UpdateAllocatedAmt()
        End If
    End Sub

    ''' <summary>
    ''' Asks the view to recompute the amount to allocate, then shows its total, so edits are
    ''' reflected on each current-cell change.
    ''' </summary>
    Private Sub UpdateAllocatedAmt()
        theView.UpdateAmountToAllocate()
        StatusBarPanel1.Text = "Batch Total:" & CStr(theView.GetTotalAllocated())
    End Sub

    Private Sub FormatDataGrid()
        Dim dgtStyle As DataGridTableStyle
        Dim colStyle As Object

        For Each dgtStyle In dgBatchReceipt.TableStyles
            For Each colStyle In dgtStyle.GridColumnStyles
                If TypeOf colStyle Is DataGridTextBoxColumn Then
                    ' Only text box columns get the site's culture, so their values format in that
                    ' culture.
                    CType(colStyle, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next

        Next
    End Sub
#End Region

#Region " Upload Batch Payment "
    Private Function UploadBatchPayment() As Boolean

        Try

            ' Button2 makes No the default, so pressing Enter does not lodge the batch.
            If OTIISMessageBox.Show("Are you sure you wish to lodge batch credit card payment?", "Batch Credit Card Processing", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                Cursor = Cursors.WaitCursor
                Me.MdiParent.Cursor = Cursors.WaitCursor
                If CurrentSite.Country.IsPCICountry Then
                    CurrentSite.AddGlobalCreditCardPayment(theView.AddCreditCardPayment)
                    CurrentSite.LodgeGlobalBatchCreditCardPayment()
                Else
                    CurrentSite.AddCreditCardPayment(theView.AddCreditCardPayment)
                    CurrentSite.LodgeBatchCreditCardPayment()
                End If

                OTIISMessageBox.Show("Credit Card Payment have successfully been uploaded. It may take approximately 30 minutes to process all transactions.", "Request Sucessful", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                Return True
            Else

                Return False

            End If

        Catch ex As Exception

            ' On failure the error is logged and False keeps the form open.
            LogErr(ex.ToString)

            OTIISMessageBox.Show("Failed to lodge batch credit card payment requests. Please refer to the log for more details.", _
                                            "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            Return False

        Finally

            ' Runs on every path, including a No answer, so the wait cursors never stay set.
            Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default

        End Try

    End Function
#End Region

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If UploadBatchPayment() Then
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Discards the credit card payments held by the site before the form closes.
        CurrentSite.ClearCreditCardPayment()
        Me.Close()
        MyBase.Dispose()
    End Sub
End Class
