' Lists a site's active suites in a grid and lets the user act on the selected one. Each of the
' two Friend entry points sets the mode, binds the grid to a fresh view from CurrentSite, shows
' the matching action button and opens the form. One of them must run before any button handler,
' because the handlers read theView and CurrentMode. Each handler wraps the selected view row in
' an ActiveSuite and passes it to the release, edit or lease review step.
Imports VelveTia.Globals
Imports Valberel.ErrorHandler
Imports OTIISDBLib
Imports System.Data.SqlClient
Imports OTIISSystemLib
Imports OTIISSystemLib.Components

Public Class frmSelectActiveSuite
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid is bound straight to this view, so the grid's current row index is also the
    ''' position of that row in the view.
    ''' </summary>
    Private theView As DataView
    ''' <summary>
    ''' Picks which status bar wording btnSelect_Click writes back after an edit.
    ''' </summary>
    Private CurrentMode As Mode

    Friend Sub ShowActiveSuites()
        ' Mode.ActiveSuite shows Release and hides Review.
        CurrentMode = Mode.ActiveSuite

        theView = CurrentSite.GetAllActiveSuites
        Me.dgActiveSuite.DataSource = theView
        StatusBar1.Panels(0).Text = "Suites Occupied/On Hold:" & theView.Count
        Me.btnReview.Visible = False
        Me.btnRelease.Visible = True
        Me.Show()
        Me.btnRelease.Focus()
    End Sub
    Friend Sub ShowActiveSuitesForReview()
        ' Mode.ReviewLease shows Review and hides Release.
        CurrentMode = Mode.ReviewLease

        theView = CurrentSite.GetAllActiveSuitesForReview
        Me.dgActiveSuite.DataSource = theView
        StatusBar1.Panels(0).Text = "No of Suite Occupied:" & theView.Count
        Me.btnReview.Visible = True
        Me.btnRelease.Visible = False
        Me.Show()
        Me.btnReview.Focus()
    End Sub

    Private Sub dgActiveSuite_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgActiveSuite.CurrentCellChanged
        ' CurrentRowIndex is -1 when the grid has no current row. Selecting the row highlights the
        ' whole row whenever the current cell moves.
        If dgActiveSuite.CurrentRowIndex > -1 Then
            dgActiveSuite.Select((dgActiveSuite.CurrentRowIndex))

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim addForm As New frmActiveSuite
        addForm.ShowAdd()
        ' The add form is disposed as soon as ShowAdd returns.
        addForm.Dispose()
    End Sub
    Private Sub btnRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelease.Click
        If dgActiveSuite.CurrentRowIndex > -1 Then
            Dim anActiveSuite As New ActiveSuite(CType(theView(dgActiveSuite.CurrentRowIndex).Row, OTIISDataSet.tblActiveSuiteRow))
            ' Button2 makes No the default, so pressing Enter does not release the suite.
            Dim res As DialogResult = OTIISMessageBox.Show("Currently Suite No " & anActiveSuite.SuiteNo & " is allocated to " & anActiveSuite.ClientID & vbCrLf & "Are you sure to release this Suite (not recommended) ?", "Release Active Suite", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If res = DialogResult.Yes Then
                anActiveSuite.Release(OTIISSystemLib.Globals.OTIISServerTime, False, False)
                Me.StatusBarPanel1.Text = "Suites Occupied/On Hold:" & theView.Count
            End If

        End If
    End Sub
    ''' <summary>
    ''' Also handles a double-click on the grid, so double-clicking a row opens it for editing.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, dgActiveSuite.DoubleClick
        If dgActiveSuite.CurrentRowIndex > -1 Then
            Dim editForm As New frmActiveSuite
            editForm.ShowEdit(New ActiveSuite(CType(theView(dgActiveSuite.CurrentRowIndex).Row, OTIISDataSet.tblActiveSuiteRow)))
            ' Uses the same status wording that the matching Show method set when the form opened.
            If CurrentMode = Mode.ReviewLease Then
                Me.StatusBarPanel1.Text = "No of Suite Occupied:" & theView.Count
            Else
                Me.StatusBarPanel1.Text = "Suites Occupied/On Hold:" & theView.Count
            End If
        End If
    End Sub
    Private Sub btnReview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReview.Click
        If dgActiveSuite.CurrentRowIndex > -1 Then
            Dim selectedActiveSuite As New ActiveSuite(CType(theView(dgActiveSuite.CurrentRowIndex).Row, OTIISDataSet.tblActiveSuiteRow))
            Dim theclient As OTIISSystemLib.Client = CurrentSite.GetClient(selectedActiveSuite.ClientID)
            ' If no client matches the suite's ClientID, nothing happens and no message is shown.
            If Not theclient Is Nothing Then
                If theclient.GetLatestLease(selectedActiveSuite) Is Nothing Then
                    OTIISMessageBox.Show("There are no allocations found for this record", "No Suite Allocation Found", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim r As New frmReviewLease
                ' The review form opens as a child of this form's MDI parent.
                r.MdiParent = Me.MdiParent
                r.ShowLease(theclient.GetLatestLease(selectedActiveSuite))
            End If
        End If
    End Sub
    Private Enum Mode
        ActiveSuite = 0
        ReviewLease = 1
    End Enum

End Class
