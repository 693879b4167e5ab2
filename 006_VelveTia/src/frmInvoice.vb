Imports OTIISSystemLib

''' <summary>
''' Shows one client's preview invoice: its lines and sub total.
''' </summary>
Public Class frmInvoice

    Private _InvoicePreview As InvoicePreview
    Private theView As DataView

    ''' <summary>
    ''' Fills the header from the preview and binds its lines. The sub total shown is the preview's
    ''' own value, not a sum of the grid rows.
    ''' </summary>
    Friend Sub ShowPreivewInvoice(ByVal thePreview As InvoicePreview)
        _InvoicePreview = thePreview
        txtInvoiceNo.Text = thePreview.InvoiceNo
        txtClient.Text = thePreview.Client.ClientCode & " - " & thePreview.Client.CompanyName
        txtSubTotal.Text = FormatDecimal(thePreview.SubTotal)
        theView = thePreview.GetAllInvoiceLinePreviews
        ' The filter keeps only the rows whose InvoiceNo equals this preview's number.
        theView.RowFilter = "InvoiceNo='" & thePreview.InvoiceNo & "'"
        dgInvoiceLine.DataSource = theView
        Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
