Imports OTIISSystemLib

''' <summary>
''' Terminates one virtual sales record, or all ongoing virtual sales of a client, on a date.
''' </summary>
Public Class frmTerminateVirtualSales

    ''' <summary>
    ''' Set only by the single-sale overload of ShowSales. btnOK uses it to choose between one sale
    ''' and the whole client.
    ''' </summary>
    Private _Sales As VirtualSalesActive
    ''' <summary>
    ''' Set only by the client overload of ShowSales. It is used when _Sales is Nothing.
    ''' </summary>
    Private _Client As Client

    Friend Sub ShowSales(ByVal theSales As VirtualSalesActive)
        _Sales = theSales
        txtClient.Text = theSales.ClientID
        txtSales.Text = theSales.ItemCode & " x " & theSales.Qty & " (" & theSales.SalesDate.ToShortDateString & ")"
        ' The default termination date is the date part of OTIISServerTime.
        dtpTerminate.Value = OTIISServerTime.Date
        lblMsg.Text = String.Empty
        ' The form is shown modally, so the caller can read DialogResult when it returns.
        ShowDialog()
    End Sub

    Friend Sub ShowSales(ByVal theClient As Client, ByVal TerminateDate As Date)
        _Client = theClient
        txtClient.Text = theClient.ClientCode & " - " & theClient.CompanyName
        txtSales.Text = theClient.VirtualsalesActiveCount & " ongoing virtual office sales"
        dtpTerminate.Value = TerminateDate
        lblMsg.Text = String.Empty
        ShowDialog()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Only a single sale is checked against its sales date, using the date part of the picker.
        ' Terminating all of a client's sales has no date check here.
        If _Sales IsNot Nothing AndAlso dtpTerminate.Value.Date < _Sales.SalesDate Then
            lblMsg.Text = "The termination date cannot be before the sales date"
            Return
        End If
        If _Sales IsNot Nothing Then
            _Sales.Terminate(dtpTerminate.Value.Date)
        Else
            _Client.TerminateAllVirtualSales(dtpTerminate.Value.Date)
        End If
        ' DialogResult is set before Close, so the caller sees OK. Cancel likewise sets Cancel.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
