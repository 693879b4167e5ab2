Imports OTIISSystemLib

''' <summary>
''' Adds a virtual sales record for a client, or corrects one.
''' </summary>
Public Class frmVirtualSalesActive

    ''' <summary>
    ''' Set only by ShowEdit. Nothing means add mode.
    ''' </summary>
    Private _Sales As VirtualSalesActive
    ''' <summary>
    ''' Filled only by the client lookup in txtClient_Validating, and only in add mode.
    ''' </summary>
    Private _Client As Client

    ''' <summary>
    ''' ShowAdd leaves the client blank. _Client is set once the client box is validated.
    ''' </summary>
    Friend Sub ShowAdd()
        txtQty.Text = "1"
        dtpSalesDate.Value = OTIISServerTime.Date
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Friend Sub ShowEdit(ByVal theSales As VirtualSalesActive)
        _Sales = theSales
        txtClient.Text = theSales.ClientID
        ' An edited sale keeps its client, so the box is locked.
        txtClient.ReadOnly = True
        txtItem.Text = theSales.ItemCode
        txtQty.Text = CStr(theSales.Qty)
        dtpSalesDate.Value = theSales.SalesDate
        lblMsg.Text = String.Empty
        Show()
    End Sub

    Private Sub txtClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtClient.Validating
        ' The code is looked up upper-case and trimmed at the current site. An unknown code clears
        ' the name and leaves _Client Nothing, which blocks OK. Blank text skips the lookup, so
        ' _Client keeps the result of the last one.
        If _Sales Is Nothing AndAlso txtClient.Text.Trim.Length > 0 Then
            _Client = CurrentSite.GetClientByCode(txtClient.Text.Trim.ToUpper)
            If _Client Is Nothing Then txtClientName.Text = String.Empty Else txtClientName.Text = _Client.CompanyName
        End If
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ValidateIntegerKeyPress(sender, e)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' In both modes the item must be available at the current site.
        Dim Item As AvailableItem = CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim.ToUpper)
        If _Sales Is Nothing AndAlso _Client Is Nothing Then
            lblMsg.Text = "Please enter a client code of this site"
            txtClient.Focus()
        ElseIf Item Is Nothing Then
            lblMsg.Text = "Item " & txtItem.Text.Trim & " is not available at this site"
            txtItem.Focus()
        ElseIf Not IsNumeric(txtQty.Text) OrElse CInt(txtQty.Text) <= 0 Then
            lblMsg.Text = "Please enter the quantity"
            txtQty.Focus()
        Else
            If _Sales Is Nothing Then
                _Client.AddNewVirtualSales(Item, CInt(txtQty.Text), dtpSalesDate.Value.Date)
            Else
                ' Editing can change the item, quantity and date, but not the client.
                _Sales.Item = Item
                _Sales.Qty = CInt(txtQty.Text)
                _Sales.SalesDate = dtpSalesDate.Value.Date
            End If
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
