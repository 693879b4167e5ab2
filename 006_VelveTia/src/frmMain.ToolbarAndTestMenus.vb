Imports Obretro.CoreClasses
Imports Obretro.CoreClasses.Procedures
Imports Obretro.CoreClasses.Configuration
Imports ElmeZorary.ExceptionClasses
Imports VelveTia.ReportGenerator
Imports OTIISDBLibrary
Imports System.Data.SqlClient

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub OTIISToolBar_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles OTIISToolBar.ButtonClick
        ' Every toolbar button needs a string Tag, because a missing Tag makes ToUpper throw. Only
        ' this first match ignores case.
        Dim strAction As String = CType(e.Button.Tag, String).ToUpper
        Select Case strAction
            Case "REFRESH"
                'we can use the similar method to refresh the current p
                'perfom all the reload from database setp
                Call Me.mnuRefresh_Click(sender, e)
                ' Refresh and save act on the form already open, so they skip the site checks
                ' below.
                Exit Sub
            Case "SAVE"
                'tell the current form to do their internam save
                mnuSave_Click(sender, e)
                Exit Sub
        End Select

        'before taking any steps need to deck if there is any site belone to user (else business can not continue)
        If CurrentUser.AllocatedSiteCount <= 0 Then
            OTIISMessageBox.Show("Your account does not have access granted to any obretro sites." & vbNewLine & _
                       "Contact Administrator to set up your access level", "Site Access", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
            Me.StatusBarPanel1.Text = "Session Started @ " & _StartTime.ToLongTimeString


            Exit Sub
        End If

        'check if current site is selected (default site), if no site is select, force user to choose a site
        If theSystem.CurrentSite Is Nothing Then
            'user may choose not to change default, or no permission to access to this site
            'meaning the system coutinues on the site that was assigned by the system
            Me.SelectCurrentSite()
        End If

        'if the site selection is cancel and site is not yet set
        If theSystem.CurrentSite Is Nothing Then
            ' When selection is cancelled or refused, the status bar shows only the session start,
            ' with no site part.
            Me.StatusBarPanel1.Text = "Session Started @ " & _StartTime.ToLongTimeString
            Exit Sub
        Else
            ' The status reads as session time, site name and open period, for example "Session
            ' Started @ 9:05:12 AM | SiteName | PeriodDescription".
            Me.StatusBarPanel1.Text = "Session Started @ " & _StartTime.ToLongTimeString & " | " & CurrentSite.SiteName & " | " & CurrentSite.GetOpenPeriod.ToDescription
        End If


        ' This match compares the tag as stored, so these command tags must already be uppercase
        ' to be reached.
        Select Case CType(e.Button.Tag, String)
            Case "CLIENT"
                Me.mnuViewClient_Click(sender, e)
            Case "RECEIPT"
                mnuAddReceipt_Click(sender, e)
            Case "TIMER"
                mnuRunTaskTimer_Click(sender, e)
            Case "TRANSACTION"
                mnuTransaction_Click(sender, e)
            Case "ENQUIRY"
                mnuViewProspect_Click(sender, e)
            Case "REQUEST"
                mnuRequestList_Click(sender, e)
            Case "PHONE"
                Me.mnuViewAllocation_Click(sender, e)
            Case "TRAVEL"
                Me.mnuTravellingTransaction_Click(sender, e)
            Case "PREVIEW"
                Me.GeneratePreviewInvoices()
        End Select

    End Sub

    Private Sub mnuTopMenu_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClientManagement.Select, mnuDebtors.Select, mnuDocument.Select

        ' The site checks run only when all three menus are enabled. If any is disabled, nothing
        ' is checked and the status bar is left as it was.
        If Not (mnuClientManagement.Enabled = False Or _
            Me.mnuDebtors.Enabled = False Or _
            Me.mnuDocument.Enabled = False) Then

            'before taking any steps need to deck if there is any site belone to user (else business can not continue)
            If CurrentUser.AllocatedSiteCount <= 0 Then
                OTIISMessageBox.Show("Your account does not have access to any obretro site." & vbNewLine & _
                           "Contact Administrator to set up your access level", "Site Access", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                Me.StatusBarPanel1.Text = "Session Started @ " & _StartTime.ToLongTimeString
                Exit Sub
            End If

            'check if current site is selected (default site), if no site is select, force user to choose a site
            If theSystem.CurrentSite Is Nothing Then
                'user may choose not to change default, or no permission to access to this site
                'meaning the system coutinues on the site that was assigned by the system
                Me.SelectCurrentSite()
            End If

            'if the site selection is cancel and site is not yet set
            If theSystem.CurrentSite Is Nothing Then
                Me.StatusBarPanel1.Text = "Session Started @ " & _StartTime.ToLongTimeString
                Exit Sub
            Else
                Me.StatusBarPanel1.Text = "Session Started @ " & _StartTime.ToLongTimeString & " | " & CurrentSite.SiteName & " | " & CurrentSite.GetOpenPeriod.ToDescription
            End If
        End If


    End Sub

    Private Sub frmMain_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        ' Locking is reset each time a different child window becomes active.
        ResetLocking()
    End Sub

    Private Sub mnuTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTest.Click
        ' Each click opens a new wizard without checking for one already open.
        Dim typeFrm As New frmOfficeClientSetupWizard
        typeFrm.MdiParent = Me
        typeFrm.ShowWizard()
    End Sub

    Private Sub mnuTESTFORM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTESTFORM.Click
        Dim typeFrm As New frmOfficeClientSetupWizard
        typeFrm.MdiParent = Me
        typeFrm.ShowWizard()
    End Sub

    Private Sub mnuOnlineBookingView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnlineBookingView.Click
        ' Only one booking view is kept open. Clicking again while it is open does nothing and
        ' does not bring it forward.
        If Not IsFormOpen(GetType(frmSelectOnlineBookingView)) Then
            Dim frm As New frmSelectOnlineBookingView()
            frm.MdiParent = Me
            frm.ShowBookingView()
        End If
    End Sub

End Class
