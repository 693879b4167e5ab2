Imports OTIISSystemLib

''' <summary>
''' Lists the exchange rates kept per period (Submit Current Rate copies them there), filtered by
''' currency code as it is typed.
''' </summary>
Public Class frmExchangeHistroy

    Private theView As DataView

    Friend Sub ShowExchangeRateHistory()
        theView = theSystem.GetExchangeRateHistory()
        dgList.DataSource = theView
        lblStatus.Text = "No of Rates: " & theView.Count
        Show()
    End Sub

    Private Sub txtCurrency_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCurrency.TextChanged
        If theView Is Nothing Then Return
        If txtCurrency.Text.Trim.Length = 0 Then
            theView.RowFilter = String.Empty
        Else
            theView.RowFilter = "CurrencyCode LIKE '" & txtCurrency.Text.Trim.Replace("'", "''") & "*'"
        End If
        lblStatus.Text = "No of Rates: " & theView.Count
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
