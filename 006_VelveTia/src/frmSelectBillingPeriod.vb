' Lets the user pick a location and a billing period, then opens that period for editing.
' ShowBillingPeriod fills the location combo before showing the form. Selecting a location binds
' its billing periods (a DataView held in theView) to the grid and shows their count in the status
' bar. The select button wraps the grid's current row in a BillingPeriod and passes it to an MDI
' child edit form.
Imports MindFusion.Scheduling
Imports System.data
Imports ValbeRel.CustomControl.DataGridFormat
Imports ElmeZo
Imports OTIISSystemLib
Imports Xceed.Validation
Imports ValbeRel
Imports OTIISDBLib.OTIISDataSet
Imports ObreTro.OTIIS.DocGenLib.DocGen
Imports System.Windows.Forms

Public Class frmSelectBillingPeriod
    Inherits System.Windows.Forms.Form
    Private _Location As OTIISSystemLib.Location
    Private theView As DataView

    Friend Sub ShowBillingPeriod()
        StatusBarPanel1.Text = ""
        LoadLocation()
        Show()
    End Sub

    Private Sub LoadLocation()
        Dim intIndex As Integer

        'load locations into the combo
        With cboLocation
            ' Items are added in location-index order, so a combo SelectedIndex maps straight back
            ' to theSystem.GetLocation.
            For intIndex = 0 To theSystem.LocationCount - 1
                .Items.Add(theSystem.GetLocation(intIndex).LocationCode + " - " + theSystem.GetLocation(intIndex).Description)
            Next

            If .Items.Count > 0 Then
                ' Setting index 0 raises SelectedIndexChanged, so the first location's periods are
                ' bound before Show. With no locations the grid stays unbound.
                .SelectedIndex = 0
            End If
        End With
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged

        If cboLocation.SelectedIndex > -1 Then
            _Location = theSystem.GetLocation(cboLocation.SelectedIndex)
            'load all billing periods into the grid
            theView = _Location.GetAllBillingPeriod

            dgBillingPeriod.DataSource = theView

            StatusBar1.Panels(0).Text = "No of Periods:" & theView.Count
        End If
    End Sub

    Private Sub dgBillingPeriod_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBillingPeriod.CurrentCellChanged
        If dgBillingPeriod.CurrentRowIndex > -1 Then
            ' Highlights the whole row whenever the current cell moves.
            dgBillingPeriod.Select(dgBillingPeriod.CurrentRowIndex)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgBillingPeriod.CurrentRowIndex > -1 AndAlso cboLocation.SelectedIndex > -1 Then
            _Location = theSystem.GetLocation(cboLocation.SelectedIndex)

            Dim frmEdit As New frmBillingPeriod
            frmEdit.MdiParent = Me.MdiParent
            ' CurrentRowIndex indexes into theView, the grid's bound source, giving the typed row
            ' behind the chosen period.
            frmEdit.ShowEdit(New OTIISSystemLib.BillingPeriod(CType(theView.Item(dgBillingPeriod.CurrentRowIndex).Row, _
                                                              tblBillingPeriodRow)))
        End If
    End Sub
End Class
