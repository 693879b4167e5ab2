''' <summary>
''' Lists withholding tax codes in a grid and opens the current row in a frmWithHoldingTaxCode
''' editor under the same MDI parent; ShowWithHoldingTax must fill theView first, because the select
''' handler indexes it by grid row.
''' </summary>
Public Class frmSelectWithHoldingTaxCode
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Grid data source, kept to map a grid row index back to its typed data row.
    ''' </summary>
    Private theView As DataView

    Friend Sub ShowWithHoldingTax()
        LoadWithHoldingTaxList()
        Show()
        btnSelect.Focus()
    End Sub
    Private Sub LoadWithHoldingTaxList()
        theView = theSystem.GetAllWithHodlingTaxCode
        dgWithHoldingTax.DataSource = theView
        StatusBar1.Panels(0).Text = "No of WithHoldiing Tax Code:" & theView.Count
    End Sub

    Private Sub dgWithHoldingTax_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgWithHoldingTax.CurrentCellChanged
        ' CurrentRowIndex is -1 when no row is current, as with an empty list.
        If dgWithHoldingTax.CurrentRowIndex > -1 Then dgWithHoldingTax.Select(dgWithHoldingTax.CurrentRowIndex)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub

    ''' <summary>
    ''' Shared by the button and a grid double-click.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgWithHoldingTax.DoubleClick
        If dgWithHoldingTax.CurrentRowIndex > -1 Then
            Dim theForm As New frmWithHoldingTaxCode
            theForm.MdiParent = MdiParent
            theForm.ShowEdit(New OTIISSystemLib.WithHoldingTax(CType(theView.Item(dgWithHoldingTax.CurrentRowIndex).Row, OTIISDBLib.OTIISDataSet.tblWithHoldingTaxRow)))
        End If
    End Sub

End Class
