Imports OTIISSystemLib

''' <summary>
''' Lists the extension free trials of the current site. Create Client starts the client set-up
''' wizard for the selected trial.
''' </summary>
Public Class frmSelectExtensionFreeTrials

    Private theView As DataView

    Friend Sub ShowFreeTrials()
        theView = CurrentSite.GetAllExtensionFreeTrials()
        dgList.DataSource = theView
        lblStatus.Text = "No of Free Trials: " & theView.Count
        Show()
    End Sub

    Private Sub btnCreateClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateClient.Click
        If dgList.CurrentRowIndex <= -1 Then Exit Sub
        Dim frmClientSetupWizard As New frmClientSetUpWizard()
        frmClientSetupWizard.ShowForm(New Prospect(CType(theView.Item(dgList.CurrentRowIndex).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow)))
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
