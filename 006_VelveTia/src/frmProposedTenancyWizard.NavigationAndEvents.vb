' Drives page navigation and the final save for the proposed-tenancy wizard. The pages live in
' MyPageList and are ordered by integer Tag values. Next validates the current page, looks up the
' page whose Tag is one higher and adds it to the tab control. Back removes the current page and
' returns to the page whose Tag is one lower, so the tab strip shows only the steps visited so
' far. CurrentPage is the shared state every handler reads, and clicks on the tabs are reverted to
' it. On the confirm page a successful save locks the page and re-enables Next so that it closes
' the form.
Imports System.Data.SqlClient
Imports ElmeZo.clsExceptionHandler
Imports ElmeZo
Imports OTIISSystemLib
Imports OTIISDBLib
Imports DocGenLib
Imports DocGenDBLib
Imports ValbeRel.clsConstants
Imports OTIISSystemLib.clsDealSelection
Imports OTIISScheduleLib

Partial Public Class frmProposedTenancyWizard
    Inherits System.Windows.Forms.Form

#Region "Enums"
    Private Enum Mode
        Add
        Edit
    End Enum

#End Region

#Region "Controls and Fields"

#End Region

#Region "Columns Layout"
#End Region


#Region "Private Methods"

#Region "Confirm Page"

    ''' <summary>
    ''' Saving needs MyProposedTenancy to exist already. Without it the user is sent to the Review
    ''' button and nothing is saved.
    ''' </summary>
    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        If MyProposedTenancy Is Nothing Then
            OTIISMessageBox.Show("Please review the tenancy agreement details first", _
                                        "Review Tenancy Agreement", _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Information, _
                                        MessageBoxDefaultButton.Button1)
            btnReview.Focus()
            Return
        End If

        ' The default button is Yes, so pressing Enter confirms the save.
        If OTIISMessageBox.Show("Are you sure you wish to save this tenancy agreement proposal?", _
                            "Save Tenancy Agreement", _
                            MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Question, _
                            MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

            ' A failed save is logged and reported, and the handler returns before the document
            ' request and before the page is locked, so every button stays enabled for a retry.
            Try
                MyProposedTenancy.SaveThisProposedTenancy()
            Catch ex As Exception
                LogErr(ex.ToString)
                OTIISMessageBox.Show("Error occured during the process and the data could not be saved." & vbCrLf & _
                                     "Please report to the problem to your local IT support team", _
                                     "Error - saving tenancy agreement", _
                                     MessageBoxButtons.OK, _
                                     MessageBoxIcon.Exclamation, _
                                     MessageBoxDefaultButton.Button1)
                Return
            End Try

            'generate docgen if requested
            If chkRequestReport.Checked Then RequestDocument()

            ' After a successful save the confirm page is locked. The report options and all
            ' navigation buttons except Next are disabled, and Next is enabled so that
            ' btnNext_Click treats it as Finish.
            cboReportTemplate.Enabled = False
            chkRequestReport.Enabled = False
            lblConfirmationMsg.Text = "Congratulations!!"
            lblMsg1.Text = String.Empty
            lblMsg2.Text = "Your proposal no is " & MyProposedTenancy.TenancyProposalNo & " " & _
                            "and the document has been requested to the docgen system."
            lblMsg3.Text = String.Empty
            lblMsg4.Text = String.Empty
            lblMsg5.Text = String.Empty
            lblMsg6.Text = String.Empty
            btnConfirm.Enabled = False
            btnBackTo.Enabled = False
            btnReview.Enabled = False
            btnCancel.Enabled = False
            btnNext.Enabled = True
        End If

    End Sub


#End Region   'Confirm Page

#Region "Button Navigation Methods"
    ''' <summary>
    ''' On Yes the form is only closed and disposed; no save is attempted here.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If OTIISMessageBox.Show("Are you sure you wish to exit the wizard?", _
                         "Cancel Wizard", _
                         MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question, _
                         MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Next can be enabled on the confirm page only after btnConfirm_Click has saved, so in
        ' that state it acts as Finish and closes the form instead of advancing.
        If CurrentPage.Name = tbpConfirm.Name AndAlso btnNext.Enabled = True Then
            Me.Close()
            MyBase.Dispose()
        Else
            'validate current page
            If Me.ValidatePage(Me.CurrentPage) Then
                ' Clears any earlier status-bar message once the current page has passed
                ' validation.
                sbpProposedTenancyWizard.Text = String.Empty
                'Retrieve next page and show
                Dim tpCurrentPage As TabPage
                tpCurrentPage = GetNextPage()
                If tpCurrentPage Is Nothing = False Then
                    ' A page is added to the tab control only when it is reached, so the tab strip
                    ' grows by one tab per step; Back removes it again.
                    Me.tbcProposedTenancy.TabPages.Add(tpCurrentPage)
                    Me.tbcProposedTenancy.SelectedTab = tpCurrentPage
                    Me.btnBackTo.Enabled = True
                    Me.CurrentPage = tpCurrentPage
                End If
                ' Reaching the confirm page disables Next and labels it Finish, and only a
                ' successful save enables it again. On the preview page the button reads Preview
                ' and its enabled state is left unchanged.
                If Me.CurrentPage Is Me.tbpConfirm Then
                    Me.btnNext.Enabled = False
                    Me.btnNext.Text = "Finish"
                ElseIf Me.CurrentPage Is Me.tbpPreview Then
                    Me.btnNext.Text = "Preview"
                Else
                    Me.btnNext.Enabled = True
                End If
            End If
        End If
    End Sub

    Private Sub btnBackTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackTo.Click
        Dim tpCurrentPage As TabPage

        tpCurrentPage = GetPrevPage()
        If tpCurrentPage Is Nothing = False Then
            ' Removing the page being left keeps the tab strip equal to the path visited,
            ' mirroring the Add in btnNext_Click.
            Me.tbcProposedTenancy.TabPages.Remove(Me.CurrentPage)
            Me.tbcProposedTenancy.SelectedTab = tpCurrentPage
            Me.CurrentPage = tpCurrentPage
            Me.btnNext.Enabled = True
            Me.btnBackTo.Enabled = True
        End If

        ' The proposal-selection page is the first step, so Back is disabled there. Elsewhere the
        ' Next label is restored, which undoes the Finish label set on the confirm page.
        If CurrentPage Is tbpSelectProposal Then
            Me.btnBackTo.Enabled = False
        ElseIf CurrentPage Is tbpPreview Then
            Me.btnNext.Text = "Preview"
        Else
            Me.btnNext.Text = "Next>"
        End If
        sbpProposedTenancyWizard.Text = String.Empty
    End Sub

    Private Function GetNextPage() As TabPage
        ' Tag holds the page's step number. For example, a current Tag of 3 returns the MyPageList
        ' page tagged 4, or Nothing after the last step. A Tag that CInt cannot convert throws
        ' here.
        Dim iTagValue As Integer = CInt(CurrentPage.Tag) + 1
        For Each tpItem As TabPage In MyPageList
            If CInt(tpItem.Tag) = iTagValue Then
                Return tpItem
            End If
        Next
        Return Nothing
    End Function

    Private Function GetPrevPage() As TabPage
        ' This is the same lookup one step lower. When no page has a lower Tag it returns Nothing,
        ' and btnBackTo_Click then leaves the current page in place.
        Dim iTagValue As Integer = CInt(CurrentPage.Tag) - 1
        For Each tpItem As TabPage In MyPageList
            If CInt(tpItem.Tag) = iTagValue Then
                Return tpItem
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Chooses the validator by page name. A page with no validator of its own, such as the confirm
    ''' page, always passes.
    ''' </summary>
    Private Function ValidatePage(ByVal SelectedTabPage As TabPage) As Boolean
        Dim bResult As Boolean
        If SelectedTabPage.Name = tbpSelectProposal.Name Then
            bResult = ValidateProposalPage()
        ElseIf SelectedTabPage.Name = tbpTenant.Name Then
            bResult = ValidateTenantPage()
        ElseIf SelectedTabPage.Name = tbpGuarantor.Name Then
            bResult = ValidateGuarantorPage()
        ElseIf SelectedTabPage.Name = tbpBank.Name Then
            bResult = ValidateBankDetailPage()
        ElseIf SelectedTabPage.Name = tbpSuite.Name Then
            bResult = ValidateSuitePage()
        ElseIf SelectedTabPage.Name = tbpDeal.Name Then
            bResult = ValidateDealPage()
        ElseIf SelectedTabPage.Name = tbpRent.Name Then
            bResult = ValidateRentPage()
        ElseIf SelectedTabPage.Name = tbpPreview.Name Then
            bResult = ValidatePreviewPage()
        Else
            Return True
        End If

        Return bResult
    End Function

    ''' <summary>
    ''' Applies the site culture to the grid columns so that numbers and dates format for the
    ''' current site. Only the dgSuite loop checks column types; the other three loops cast every
    ''' column style to DataGridTextBoxColumn, so those grids must hold text-box columns only.
    ''' </summary>
    Private Sub FormatDataGrid()

        For Each ts As DataGridTableStyle In dgProposal.TableStyles
            For Each c As DataGridTextBoxColumn In ts.GridColumnStyles
                c.FormatInfo = CurrentSite.CultureInfo
            Next

        Next
        For Each ts As DataGridTableStyle In dgSuite.TableStyles
            For Each dtc As Object In ts.GridColumnStyles
                If TypeOf dtc Is DataGridTextBoxColumn Then
                    CType(dtc, DataGridTextBoxColumn).FormatInfo = CurrentSite.CultureInfo
                End If
            Next
        Next

        For Each ts As DataGridTableStyle In dgSuiteAllocation.TableStyles
            For Each c As DataGridTextBoxColumn In ts.GridColumnStyles
                c.FormatInfo = CurrentSite.CultureInfo
            Next

        Next
        For Each ts As DataGridTableStyle In dgPreview.TableStyles
            For Each c As DataGridTextBoxColumn In ts.GridColumnStyles
                c.FormatInfo = CurrentSite.CultureInfo
            Next

        Next
    End Sub

    ''' <summary>
    ''' Replaces all status-bar panels with one owner-drawn ColorPanel in red that springs to fill
    ''' the bar. The navigation handlers clear this panel's text.
    ''' </summary>
    Private Sub LoadColorPanel()
        Me.StatusBar1.Panels.Clear()
        sbpProposedTenancyWizard = New ValbeRel.CustomControl.ColorPanel(Me.StatusBar1)
        StatusBar1.Panels.Add(sbpProposedTenancyWizard)
        With sbpProposedTenancyWizard
            .ForeColor = Color.Red
            .Style = StatusBarPanelStyle.OwnerDraw
            .BorderStyle = StatusBarPanelBorderStyle.Sunken
            .AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        End With
    End Sub
#End Region

#Region "Control's events"

    ''' <summary>
    ''' Any mouse press on the tab strip shows a warning and snaps the selection back to
    ''' CurrentPage, so the tabs cannot be used to skip ValidatePage.
    ''' </summary>
    Private Sub tbcProposedTenancy_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tbcProposedTenancy.MouseDown
        MessageBox.Show("Please use navigate buttons", String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Me.tbcProposedTenancy.SelectedTab = Me.CurrentPage
    End Sub

    ''' <summary>
    ''' One Leave handler serves the last input field of each page. Moving focus to Next lets the
    ''' user tab from the final field straight to navigation.
    ''' </summary>
    Private Sub LastField_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalDeposit.Leave, btnRemoveSuite.Leave, dtpDebitDate.Leave, txtCrContactNo2.Leave, txtComments.Leave, txtRentUp.Leave, txtHOEmail.Leave, txtCabinet.Leave, txtDealDefined.Leave
        btnNext.Select()
        btnNext.Focus()
    End Sub

#End Region

#End Region

End Class
