Imports OTIISSystemLib

''' <summary>
''' Lists the current exchange rates.
''' </summary>
Public Class frmExchangeRate

    ''' <summary>
    ''' The view is fetched and bound on each call. The count label shows its row count at load and
    ''' is not updated afterwards.
    ''' </summary>
    Friend Sub ShowExchangeRate()
        Dim theView As DataView = theSystem.GetCurrentExchangeRates()
        dgList.DataSource = theView
        lblStatus.Text = "No of Rates: " & theView.Count
        Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
