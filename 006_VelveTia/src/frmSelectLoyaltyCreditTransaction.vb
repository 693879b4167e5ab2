' Shows a client's loyalty credit transactions in an MDI child grid, totals their amounts in the
' status bar, and lets the user copy the list. ShowLoyaltyCredit must run first, because it loads
' the view that GetTotal and the copy button read.
Imports OTIISSystemLib
Imports ValbeRel

Public Class frmSelectLoyaltyCreditTransaction

    Dim _Client As Client

    Dim theView As Data.DataView

    Friend Sub ShowLoyaltyCredit(ByVal Client As Client)

        ' MdiParent must already be set, since its cursor changes too; the Finally block restores
        ' both cursors even if loading fails.
        Me.Cursor = Cursors.WaitCursor
        Me.MdiParent.Cursor = Cursors.WaitCursor

        Try
            _Client = Client
            theView = CurrentSite.GetLoyaltyCreditList(Client.ClientID)
            Me.dgLoyaltyCredit.DataSource = theView
            Me.Show()
            StatusBarPanel1.Text = "Total Point(s):" & GetTotal()
        Finally
            Me.Cursor = Cursors.Default
            Me.MdiParent.Cursor = Cursors.Default
        End Try

    End Sub

    Private Function GetTotal() As Decimal
        ' Sums Amount over the view's rows (0 when empty), then rounds with banker's rounding, so
        ' 12.005 becomes 12.00.
        GetTotal = 0

        For Each row As Data.DataRowView In theView
            GetTotal += CType(row.Item("Amount"), Decimal)
        Next

        Return CType(Decimal.Round(GetTotal, 2), Decimal)
    End Function

    Private Sub dgLoyaltyCredit_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgLoyaltyCredit.CurrentCellChanged
        ' CurrentRowIndex is -1 when there is no current row, so nothing is selected.
        If Me.dgLoyaltyCredit.CurrentRowIndex > -1 Then
            Me.dgLoyaltyCredit.Select(Me.dgLoyaltyCredit.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Uses the grid's first table style to shape the copied data.
        CopyToClipboard(theView, Me.dgLoyaltyCredit.TableStyles(0))
    End Sub
End Class
