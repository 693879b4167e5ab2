' Modal dialog that lets the user pick one regional tax from a given tax region and shows that
' tax's default rate for today. ShowSearchRegionalTax stores the region, fills the combo box and
' blocks on ShowDialog. SelectedRegionalTax then maps the combo choice back to the region's
' RegionalTaxs, and the DialogResult tells OK apart from Cancel.
Option Explicit On

Imports OTIISSystemLib

Public Class frmSearchRegionalTax
    Private _TaxRegion As TaxRegion

    Friend ReadOnly Property SelectedRegionalTax() As RegionalTax
        Get
            If cboTax.SelectedIndex <= 0 Then
                Return Nothing
            End If
            ' Entry 0 is the "- N/A -" placeholder, so combo index 2 maps to RegionalTaxs(1).
            Return CType(_TaxRegion.RegionalTaxs(cboTax.SelectedIndex - 1), RegionalTax)
        End Get
    End Property

    Friend Sub ShowSearchRegionalTax(ByVal TaxRegion As TaxRegion)
        _TaxRegion = TaxRegion
        txtTaxRegion.Text = _TaxRegion.Description
        LoadTax()
        Me.ShowDialog()
    End Sub


    Private Sub LoadTax()
        cboTax.Items.Clear()
        cboTax.Items.Add("- N/A -")
        If _TaxRegion Is Nothing = False Then
            Dim RegionalTax As RegionalTax
            For Each RegionalTax In _TaxRegion.RegionalTaxs
                cboTax.Items.Add(RegionalTax.Name)
            Next
            ' Choosing the placeholder fires SelectedIndexChanged, which leaves the rate box
            ' empty.
            cboTax.SelectedIndex = 0
        End If
    End Sub

    Private Sub cboTax_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTax.SelectedIndexChanged
        ' Clearing the items can leave the index at -1; that state is skipped.
        If cboTax.SelectedIndex > -1 Then
            If SelectedRegionalTax Is Nothing = False Then
                ' The rate shown is the default as of today's date.
                txtTaxRate.Text = SelectedRegionalTax.DefaultRate(Today())
            Else
                txtTaxRate.Text = String.Empty
            End If
        End If
    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
