' Menu click handlers for the main MDI window, kept in a partial class of frmMain. Most handlers
' follow one pattern: they ask IsFormOpen whether a form of the target type is already open, and
' if not they create one, make this window its MdiParent, and call a mode-specific Show method on
' it. Handlers that only open an add form usually skip that check, so repeated clicks open extra
' copies. Because the check is keyed by form type, menus that share a form type block each other
' while any one of their forms is open. A few handlers do work in place instead: they submit
' exchange rates, update the web cache data version, build group comparison data, and export the
' address master file. They do this through theSystem and CurrentSite, with a wait cursor,
' confirmation prompts and message-box error reporting.
Imports OTIISSystemLib
Imports ElmeZo

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Menu Handling subrutines "
#Region "VLAN menu"

    ''' <summary>
    ''' Opens the VLAN list inside this window. The IsFormOpen check means a second click does
    ''' nothing while a frmVLANList is already open, instead of stacking another copy.
    ''' </summary>
    Private Sub mnuVLANUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVLANUpdate.Click
        If Not (IsFormOpen(GetType(frmVLANList))) Then
            Dim frmVLANUpdate As New frmVLANList
            ' Setting MdiParent before the Show call is what makes the form open as a child inside
            ' this window rather than as a separate top-level window; every MDI handler below
            ' relies on the same order.
            frmVLANUpdate.MdiParent = Me
            frmVLANUpdate.ShowVLANList()
        End If
    End Sub

#End Region
#Region "task timer menu "
    ''' <summary>
    ''' There is no IsFormOpen check, so each click creates a new add form; several task timer group
    ''' add forms can be open at the same time.
    ''' </summary>
    Private Sub mnuAddTaskGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddTaskGroup.Click
        Dim frmTaskTimer As New frmTaskTimerGroup
        frmTaskTimer.MdiParent = Me
        frmTaskTimer.ShowAdd()
    End Sub

    Private Sub mnuEditTaskGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditTaskGroup.Click
        ' Editing starts from a selection list, and only one frmSelectTaskTimerGroup may be open;
        ' further clicks are ignored until it closes.
        If Not (IsFormOpen(GetType(frmSelectTaskTimerGroup))) Then
            Dim frmTaskTimer As New frmSelectTaskTimerGroup
            frmTaskTimer.MdiParent = Me
            frmTaskTimer.ShowTaskTimerGroup()
        End If

    End Sub

#End Region
#Region " Task timer offSet "


    ''' <summary>
    ''' Opens the task timer offset list in its own form type, so its one-instance check is
    ''' independent of the task group forms above.
    ''' </summary>
    Private Sub mnuSetTaskOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetTaskOffset.Click
        If Not (IsFormOpen(GetType(frmSelectTaskTimerOffSet))) Then
            Dim frmOffset As New frmSelectTaskTimerOffSet
            frmOffset.MdiParent = Me
            frmOffset.ShowTaskTimerOffSetList()
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Unlike the tax, courier, user and client add handlers, this add form is guarded, so at most
    ''' one standard code add form is open at a time.
    ''' </summary>
    Private Sub mnuStandardCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStandardCode.Click
        If Not (IsFormOpen(GetType(frmStandardCode))) Then
            Dim frmStandardCode As New frmStandardCode
            frmStandardCode.MdiParent = Me
            frmStandardCode.ShowAdd()
        End If
    End Sub

    ''' <summary>
    ''' Shows standard descriptions through a separate selection form type; it can be open alongside
    ''' the frmStandardCode add form.
    ''' </summary>
    Private Sub mnuViewStandardDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewStandardDescription.Click
        If Not (IsFormOpen(GetType(frmSelectStandardCode))) Then
            Dim frmSelectStandardCode As New frmSelectStandardCode
            frmSelectStandardCode.MdiParent = Me
            frmSelectStandardCode.ShowStandardDescription()
        End If

    End Sub


    ''' <summary>
    ''' Tax rates are listed in frmSelectTaxRate; service tax rates use a different form type (see
    ''' mnuViewServiceTaxRate), so the two lists can be open together.
    ''' </summary>
    Private Sub mnuViewTaxRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewTaxRate.Click
        If Not (IsFormOpen(GetType(frmSelectTaxRate))) Then
            Dim frmSelectTaxRate As New frmSelectTaxRate
            frmSelectTaxRate.MdiParent = Me
            frmSelectTaxRate.ShowTaxRate()
        End If
    End Sub

    ''' <summary>
    ''' Unguarded add form: every click opens a fresh frmTaxCode.
    ''' </summary>
    Private Sub mnuAddTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddTax.Click
        Dim frmTaxCode As New frmTaxCode
        frmTaxCode.MdiParent = Me
        frmTaxCode.ShowAdd()
    End Sub

    Private Sub mnuEditTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditTax.Click
        ' mnuEditTax and mnuSelectServiceTax both check for frmSelectTaxCode, so while the list
        ' opened by either menu is showing, the other menu does nothing. They differ only in
        ' calling ShowTax versus ShowServiceTax.
        If Not (IsFormOpen(GetType(frmSelectTaxCode))) Then
            Dim frmSelectTaxCode As New frmSelectTaxCode
            frmSelectTaxCode.MdiParent = Me
            frmSelectTaxCode.ShowTax()
        End If
    End Sub
    ''' <summary>
    ''' Same form type as mnuEditTax, opened through ShowServiceTax; it is blocked by an open tax
    ''' code list in either mode.
    ''' </summary>
    Private Sub mnuSelectServiceTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectServiceTax.Click
        If Not (IsFormOpen(GetType(frmSelectTaxCode))) Then
            Dim frmSelectTaxCode As New frmSelectTaxCode
            frmSelectTaxCode.MdiParent = Me
            frmSelectTaxCode.ShowServiceTax()
        End If
    End Sub

    ''' <summary>
    ''' Unguarded add form for withholding tax codes; each click opens a new one.
    ''' </summary>
    Private Sub mnuAddWithHoldingTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddWithHoldingTax.Click
        Dim frmWithHoldingTaxCode As New frmWithHoldingTaxCode
        frmWithHoldingTaxCode.MdiParent = Me
        frmWithHoldingTaxCode.ShowAdd()
    End Sub

    ''' <summary>
    ''' Withholding tax codes and rates (next handler) use two different form types that both expose
    ''' ShowWithHoldingTax. Each menu's check therefore sees only its own form type.
    ''' </summary>
    Private Sub mnuEditWithHoldingTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditWithHoldingTax.Click
        If Not (IsFormOpen(GetType(frmSelectWithHoldingTaxCode))) Then
            Dim frmSelectWithHoldingTaxCode As New frmSelectWithHoldingTaxCode
            frmSelectWithHoldingTaxCode.MdiParent = Me
            frmSelectWithHoldingTaxCode.ShowWithHoldingTax()
        End If
    End Sub

    ''' <summary>
    ''' Checks for frmSelectWithHoldingTaxRate only, so it opens even while the withholding tax code
    ''' list is showing.
    ''' </summary>
    Private Sub mnuWithHoldingTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWithHoldingTax.Click
        If Not (IsFormOpen(GetType(frmSelectWithHoldingTaxRate))) Then
            Dim frmSelectWithHoldingTaxRate As New frmSelectWithHoldingTaxRate
            frmSelectWithHoldingTaxRate.MdiParent = Me
            frmSelectWithHoldingTaxRate.ShowWithHoldingTax()
        End If
    End Sub

    ''' <summary>
    ''' Tax regions, regional taxes, regional tax rates and per-item regional rates each have their
    ''' own form type, so each of these four menus allows one open instance independently.
    ''' </summary>
    Private Sub mnuTaxRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTaxRegion.Click
        If Not (IsFormOpen(GetType(frmSelectTaxRegion))) Then
            Dim frmSelectTaxRegion As New frmSelectTaxRegion
            frmSelectTaxRegion.MdiParent = Me
            frmSelectTaxRegion.ShowSelectTaxRegion()
        End If
    End Sub

    Private Sub mnuRegionalTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegionalTax.Click
        If Not (IsFormOpen(GetType(frmSelectRegionalTax))) Then
            Dim frmSelectRegionalTax As New frmSelectRegionalTax
            frmSelectRegionalTax.MdiParent = Me
            frmSelectRegionalTax.ShowSelectRegionalTax()
        End If
    End Sub

    Private Sub mnuRegionalTaxRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegionalTaxRate.Click
        If Not (IsFormOpen(GetType(frmSelectRegionalTaxRate))) Then
            Dim frmSelectRegionalTaxRate As New frmSelectRegionalTaxRate
            frmSelectRegionalTaxRate.MdiParent = Me
            frmSelectRegionalTaxRate.ShowSelectRegionalTaxRate()
        End If
    End Sub

    ''' <summary>
    ''' Same one-instance pattern; the local variable name does not matter, only the type passed to
    ''' IsFormOpen.
    ''' </summary>
    Private Sub mnuSetRegionalTaxRateForItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetRegionalTaxRateForItems.Click
        If Not (IsFormOpen(GetType(frmSetRegionalTaxRateForItems))) Then
            Dim theSetTaxRateForItemForm As New frmSetRegionalTaxRateForItems
            theSetTaxRateForItemForm.MdiParent = Me
            theSetTaxRateForItemForm.ShowSetRegionalTaxRateForItems()
        End If
    End Sub

    ''' <summary>
    ''' No IsFormOpen check, so every click opens another transaction list for tax adjustment.
    ''' </summary>
    Private Sub mnuTaxAdjustment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTaxAdjustment.Click
        Dim frmTaxAdjustment As New frmSelectTaxTransaction
        frmTaxAdjustment.MdiParent = Me
        frmTaxAdjustment.ShowTransactions()
    End Sub

    ''' <summary>
    ''' The variable is named after the plain tax rate form, but the type created and checked is
    ''' frmSelectServiceTaxRate.
    ''' </summary>
    Private Sub mnuViewServiceTaxRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewServiceTaxRate.Click
        If Not (IsFormOpen(GetType(frmSelectServiceTaxRate))) Then
            Dim frmSelectTaxRate As New frmSelectServiceTaxRate
            frmSelectTaxRate.MdiParent = Me
            frmSelectTaxRate.ShowTaxRate()
        End If
    End Sub

#End Region
#Region " Virtual Menu Handlers "
    ''' <summary>
    ''' Unguarded add form for virtual office items.
    ''' </summary>
    Private Sub mnuAddVirtual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddVirtual.Click
        Dim frmVirtual As New frmVirtualOffice
        frmVirtual.MdiParent = Me
        frmVirtual.ShowAdd()
    End Sub

    Private Sub mnuEditVirtual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditVirtual.Click
        ' Editing virtual office items reuses frmSelectItemMaster. Any open frmSelectItemMaster,
        ' whatever mode it was opened in, stops this menu from opening another.
        If Not (IsFormOpen(GetType(frmSelectItemMaster))) Then
            Dim frmSelectItem As New frmSelectItemMaster
            frmSelectItem.MdiParent = Me
            frmSelectItem.ShowAllVirtualOfficeItems()
        End If
    End Sub

    ''' <summary>
    ''' No check here; each click opens a new virtual price setup form.
    ''' </summary>
    Private Sub mnuSetUpVirtual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetUpVirtual.Click
        Dim theSetupForm As New frmSetUpVirtualOffice
        theSetupForm.MdiParent = Me
        theSetupForm.ShowVirtualPrice()
    End Sub

    ''' <summary>
    ''' Virtual office products, packages and promotions (next two handlers) each use their own
    ''' selection form type and one-instance check.
    ''' </summary>
    Private Sub mnuSelectProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectProduct.Click
        If Not (IsFormOpen(GetType(frmSelectVirtualOfficeProduct))) Then
            Dim ShowFrm As New frmSelectVirtualOfficeProduct
            ShowFrm.MdiParent = Me
            ShowFrm.ShowVirtualOfficeProduct()
        End If
    End Sub

    Private Sub mnuViewVirtualPackage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewVirtualPackage.Click
        If Not (IsFormOpen(GetType(frmSelectVirtualOfficePackage))) Then
            Dim ShowFrm As New frmSelectVirtualOfficePackage
            ShowFrm.MdiParent = Me
            ShowFrm.ShowVirtualOfficePackage()
        End If
    End Sub

    Private Sub mnuSelectPromotion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectPromotion.Click
        If Not (IsFormOpen(GetType(frmSelectVirtualOfficePromotion))) Then
            Dim SelectFrm As New frmSelectVirtualOfficePromotion
            SelectFrm.MdiParent = Me
            SelectFrm.ShowVirtualOfficePromotion()
        End If
    End Sub

    ''' <summary>
    ''' The open check is written as an early Exit Sub instead of an If block; when a setup fee list
    ''' is already open, ShowVirtualSetUpFee is never reached.
    ''' </summary>
    Private Sub mnuVirtualSetUpFee_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuVirtualSetUpFee.Click
        Dim SelectFrm As New frmSelectVirtualSetUpFee

        If IsFormOpen(GetType(frmSelectVirtualSetUpFee)) Then Exit Sub
        SelectFrm.MdiParent = Me
        SelectFrm.ShowVirtualSetUpFee()
    End Sub
#End Region

#Region " Interest rate rate "
    ''' <summary>
    ''' Same early-exit form of the check; ShowCountryForInterest is the entry mode for the interest
    ''' rate list.
    ''' </summary>
    Private Sub mnuInterestRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInterestRate.Click
        If IsFormOpen(GetType(frmSelectInterestRate)) Then Exit Sub
        Dim frmInterestRate As New frmSelectInterestRate
        frmInterestRate.MdiParent = Me
        frmInterestRate.ShowCountryForInterest()

    End Sub
#End Region

#Region " Courier Menu handlers "
    ''' <summary>
    ''' Unguarded add form: each click opens a new courier form.
    ''' </summary>
    Private Sub mnuAddCourier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddCourier.Click
        Dim frmCourier As New frmCourier
        frmCourier.MdiParent = Me
        frmCourier.ShowAdd()
    End Sub

    ''' <summary>
    ''' Couriers, courier weights and courier zones (next two handlers) each have a separate
    ''' selection form type, so up to one of each can be open.
    ''' </summary>
    Private Sub mnuEditCourier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCourier.Click
        If Not (IsFormOpen(GetType(frmSelectCourier))) Then
            Dim frmCourier As New frmSelectCourier
            frmCourier.MdiParent = Me
            frmCourier.ShowCourierList()
        End If
    End Sub

    Private Sub mnuWeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeight.Click
        If Not (IsFormOpen(GetType(frmSelectCourierWeight))) Then
            Dim frmWeight As New frmSelectCourierWeight
            frmWeight.MdiParent = Me
            frmWeight.ShowWeightList()
        End If
    End Sub

    Private Sub mnuZone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZone.Click
        If Not (IsFormOpen(GetType(frmSelectCourierZone))) Then
            Dim frmZone As New frmSelectCourierZone
            frmZone.MdiParent = Me
            frmZone.ShowZoneList()
        End If
    End Sub

#End Region
#Region "Exchange Rate"
    ''' <summary>
    ''' frmExchangeRate itself is the guarded form here, not a selection list.
    ''' </summary>
    Private Sub mnuExchangeRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExchangeRate.Click
        If Not (IsFormOpen(GetType(frmExchangeRate))) Then
            Dim frmExchangeRate As New frmExchangeRate
            frmExchangeRate.MdiParent = Me
            frmExchangeRate.ShowExchangeRate()
        End If
    End Sub

    ''' <summary>
    ''' Copies the current exchange rates into history for a chosen account period on the server.
    ''' Read-only accounts are stopped before any dialog is shown.
    ''' </summary>
    Private Sub mnuSubmitExchageRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSubmitExchageRate.Click
        If DataReadOnly Then
            OTIISMessageBox.Show("Your account is read-only", "Account Read-only", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' Everything after the read-only check is inside Try, so both cancelling and errors end in
        ' the Finally block.
        Try
            Dim frmSelectPeriod As New frmSelectPeriod
            ' DialogResult is read as soon as ShowLast2Period returns, so that call must keep
            ' control until the user closes the period dialog. Any result other than OK ends the
            ' handler, and Exit Sub inside Try still runs the Finally block.
            frmSelectPeriod.ShowLast2Period()
            If frmSelectPeriod.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

            ' The selected period string is used twice: shown in the confirmation prompt and
            ' passed unchanged to UpdateExchangeRate.
            Dim sYrMM As String = frmSelectPeriod.SelectedAccountPeriod

            ' Yes is the default button here, so pressing Enter confirms the copy.
            If OTIISMessageBox.Show("Are you sure you wish to copy current exchange rate to the history table as of " & sYrMM & " on server?", "Submit Current Rate", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' The wait cursor is set only after the user confirms, so it is never shown while
                ' the dialogs are waiting for input.
                Cursor = Cursors.WaitCursor
                theSystem.UpdateExchangeRate(sYrMM)

                OTIISMessageBox.Show("Exchange rate data has been succusfully updated", "Data Archiving Completed", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            ' Only ex.Message is shown, with a pointer to local support; unlike the group
            ' comparison handler, nothing is passed to LogErr here.
            OTIISMessageBox.Show(ex.Message & vbCrLf & "Please contact your local support team for more details", "Data Archiving Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Restores the normal cursor on every path: success, cancelled period selection, a No
            ' answer, and an exception.
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' The form type is spelled frmExchangeHistroy; the IsFormOpen check must use that exact type
    ''' to find an open instance.
    ''' </summary>
    Private Sub mnuExchangeHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExchangeHistory.Click
        If Not (IsFormOpen(GetType(frmExchangeHistroy))) Then
            Dim frmHistroy As New frmExchangeHistroy
            frmHistroy.MdiParent = Me
            frmHistroy.ShowExchangeRateHistory()
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Opens the billing data list in its usage mode, one instance at a time.
    ''' </summary>
    Private Sub mnuPostNetTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPostNetTransaction.Click
        If Not (IsFormOpen(GetType(frmSelectBillingData))) Then
            Dim frmBilling As New frmSelectBillingData
            frmBilling.MdiParent = Me
            frmBilling.ShowUsage()
        End If
    End Sub

    ''' <summary>
    ''' The billing period list uses its own form type, so it can be open alongside
    ''' frmSelectBillingData.
    ''' </summary>
    Private Sub mnuSelectBillingPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectBillingPeriod.Click
        If Not (IsFormOpen(GetType(frmSelectBillingPeriod))) Then
            Dim frmBilling As New frmSelectBillingPeriod
            frmBilling.MdiParent = Me
            frmBilling.ShowBillingPeriod()
        End If
    End Sub

    Private Sub mnuViewBookingRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewBookingRules.Click
        OTIISMessageBox.Show("This menu is under construction...", "Menu under development", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
    End Sub

    ''' <summary>
    ''' Hottdesk services and packages (next handler) use separate form types, even though both
    ''' local variables share one name.
    ''' </summary>
    Private Sub mnuHottdeskService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHottdeskService.Click
        If Not (IsFormOpen(GetType(frmSelectHottdeskService))) Then
            Dim frmSelHottdeskservice As New frmSelectHottdeskService
            frmSelHottdeskservice.MdiParent = Me
            frmSelHottdeskservice.ShowService()
        End If
    End Sub
    Private Sub mnuHottdeskPackage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHottdeskPackage.Click
        If Not (IsFormOpen(GetType(frmSelectHottdeskPackage))) Then
            Dim frmSelHottdeskservice As New frmSelectHottdeskPackage
            frmSelHottdeskservice.MdiParent = Me
            frmSelHottdeskservice.ShowPackage()
        End If
    End Sub

    ''' <summary>
    ''' Asks the server to bump the data version used for web host caching. No form is involved; the
    ''' work is a single theSystem call.
    ''' </summary>
    Private Sub mnuUpdateDataVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdateDataVer.Click
        Try
            ' Button2 (No) is the default, so pressing Enter cancels. Exit Sub is inside Try, but
            ' no Finally or cursor change needs undoing.
            If OTIISMessageBox.Show("Are you sure to update the data version for web host cache?", "Update Data Version", MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Exit Sub
            theSystem.UpdateDataVersion()
            ' Reached only if UpdateDataVersion returned without throwing.
            OTIISMessageBox.Show("cache data version has been updated", "Data Version Updated", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            ' The exception text is neither shown nor logged here; the user gets a fixed message
            ' asking them to report the failure.
            OTIISMessageBox.Show("Data version has not been updated" & vbCrLf & _
                   "Please report this error to your local support team", "Failed to Update Data Version", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Builds group account summary data for one chosen period. The period and confirmation steps
    ''' sit outside Try, so an exception there is not caught by this handler's Catch.
    ''' </summary>
    Private Sub mnuBuildCompasion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBuildCompasion.Click
        Dim frmPeriod As New frmSelectPeriod
        frmPeriod.ShowLast2Period()
        ' Cancelling the period dialog, or any result other than OK, ends the handler before the
        ' confirmation prompt.
        If frmPeriod.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim sYrMM As String = frmPeriod.SelectedAccountPeriod

        ' Any answer other than Yes stops here, before the wait cursor is set.
        If OTIISMessageBox.Show("Do you wish to build group comparison data for " & sYrMM & " ?", "Build Group Comparison Data", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Try
            Cursor = Cursors.WaitCursor
            ' The period string from frmSelectPeriod is passed as is; this handler does no format
            ' checking on it.
            theSystem.BuildGroupAccountSummaryData(sYrMM)

            OTIISMessageBox.Show("Group comparsion Data has been built successfully", "Build Group Comparsion Data", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Catch ex As Exception
            ' The full exception, including the stack trace from ToString, goes to LogErr; the
            ' user sees only a generic failure message.
            LogErr(ex.ToString)
            OTIISMessageBox.Show("Failed to build Group comparsion Data" & vbCrLf & _
                                 "Please contact your local support for more details", "Error in Building Group Comparsion Data", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Resets the cursor after both success and failure of the build.
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Only one debtors file loader may be open; it starts in ShowLoadDebtorsData mode.
    ''' </summary>
    Private Sub mnuLoadDebtorsFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoadDebtorsFile.Click
        If Not (IsFormOpen(GetType(frmLoadDebtorsFile))) Then
            Dim frmLoad As New frmLoadDebtorsFile
            frmLoad.MdiParent = Me
            frmLoad.ShowLoadDebtorsData()
        End If
    End Sub


    ''' <summary>
    ''' The Handles clause wires this method to mnuRegisterOfficeDiscountCode despite its name. It
    ''' and mnuViewOfficeDiscountCode check the same form type, so while either pre-approval list is
    ''' open, neither menu opens another.
    ''' </summary>
    Private Sub mnuOfficeSalesPreApproval_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles mnuRegisterOfficeDiscountCode.Click

        Dim frmS As New frmSelectOfficePreApproval
        If Not (IsFormOpen(GetType(frmSelectOfficePreApproval))) Then
            ' The local variable shadows the type name; New still creates an instance of the
            ' frmSelectOfficePreApproval type.
            Dim frmSelectOfficePreApproval As New frmSelectOfficePreApproval
            frmSelectOfficePreApproval.MdiParent = Me
            frmSelectOfficePreApproval.ShowOfficePreApproval()
        End If



    End Sub

    ''' <summary>
    ''' Same form type as the register handler above, opened through ShowViewOfficePreApproval
    ''' instead of ShowOfficePreApproval.
    ''' </summary>
    Private Sub mnuViewOfficeDiscountCode_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles mnuViewOfficeDiscountCode.Click
        Dim frmS As New frmSelectOfficePreApproval
        If Not (IsFormOpen(GetType(frmSelectOfficePreApproval))) Then
            Dim frmSelectOfficePreApproval As New frmSelectOfficePreApproval
            frmSelectOfficePreApproval.MdiParent = Me
            frmSelectOfficePreApproval.ShowViewOfficePreApproval()
        End If


    End Sub

#Region "user"

    ''' <summary>
    ''' Unguarded add form: each click opens a new frmUser.
    ''' </summary>
    Private Sub mnuAddUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddUser.Click
        Dim frmUser As New frmUser
        frmUser.MdiParent = Me
        frmUser.ShowAdd()
    End Sub

    ''' <summary>
    ''' Editing and allocating users (next handler) share frmSelectUser. With the list open in
    ''' either mode, the other menu does nothing.
    ''' </summary>
    Private Sub mnuEditUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditUser.Click
        If Not (IsFormOpen(GetType(frmSelectUser))) Then
            Dim frmUpdateUser As New frmSelectUser
            frmUpdateUser.MdiParent = Me
            frmUpdateUser.ShowUserList()
        End If
    End Sub

    ''' <summary>
    ''' Blocked by any open frmSelectUser, including one opened from mnuEditUser.
    ''' </summary>
    Private Sub mnuAllocateUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllocateUser.Click
        If Not (IsFormOpen(GetType(frmSelectUser))) Then
            Dim frmUpdateUser As New frmSelectUser
            frmUpdateUser.MdiParent = Me
            frmUpdateUser.ShowUserForAllocation()
        End If
    End Sub

#End Region

#Region "Client Menu Handlers"

    ''' <summary>
    ''' Unguarded; several new-client forms can be open at once.
    ''' </summary>
    Private Sub mnuAddClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddClient.Click

        Dim frmClient As New frmClient
        frmClient.MdiParent = Me
        frmClient.ShowAdd()

    End Sub

    ''' <summary>
    ''' With no client list open, this opens one. With one already open, a second list is opened
    ''' unless the open one is in EditClient mode, so this menu does not always stop at a single
    ''' instance.
    ''' </summary>
    Private Sub mnuViewClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewClient.Click
        If Not (IsFormOpen(GetType(frmSelectClient))) Then
            Dim frmClient As New frmSelectClient
            frmClient.MdiParent = Me
            frmClient.ShowAllClients()
        Else
            Dim frmC As frmSelectClient
            ' GetOpenForm returns the open instance of the type; its CurrentMode decides whether a
            ' new list is needed.
            frmC = GetOpenForm(GetType(frmSelectClient))
            ' Example: if the open list was opened by mnuViewAddress (mode AddAddress), the mode
            ' differs from EditClient, so a second frmSelectClient with its own caption opens
            ' beside it.
            If frmC.CurrentMode <> OTIISMode.EditClient Then
                Dim frmC1 As New frmSelectClient
                frmC1.MdiParent = Me
                ' The caption is set before ShowAllClients, which lets the second list be told
                ' apart from the first in the window list.
                frmC1.Text = "O.T.I.I.S -Select Client -"
                frmC1.ShowAllClients()
            End If

        End If

    End Sub

    ''' <summary>
    ''' The termination form is a one-instance MDI child opened through ShowTerminate.
    ''' </summary>
    Private Sub mnuTerminate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTerminate.Click
        If Not (IsFormOpen(GetType(frmTerminateClient))) Then
            Dim frmClient As New frmTerminateClient
            frmClient.MdiParent = Me
            frmClient.ShowTerminate()
        End If
    End Sub

    ''' <summary>
    ''' Travelling clients, delivery options and archived clients (next two handlers) each have
    ''' their own selection form type.
    ''' </summary>
    Private Sub mnuTravellingClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTravellingClient.Click
        If Not (IsFormOpen(GetType(frmSelectTravellingClient))) Then
            Dim frmSelectTravellingSite As New frmSelectTravellingClient
            frmSelectTravellingSite.MdiParent = Me
            frmSelectTravellingSite.ShowTravellingSite()
        End If
    End Sub

    Private Sub mnuDeliveryOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeliveryOption.Click
        If Not (IsFormOpen(GetType(frmSelectDeliveryOption))) Then
            Dim frmDeliveryOption As New frmSelectDeliveryOption
            frmDeliveryOption.MdiParent = Me
            frmDeliveryOption.ShowDeliveryOptions()
        End If
    End Sub

    ''' <summary>
    ''' Archived clients use frmSelectArchivedClient, so this list can be open next to the normal
    ''' client list.
    ''' </summary>
    Private Sub mnuArchiveClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuArchiveClient.Click
        If Not (IsFormOpen(GetType(frmSelectArchivedClient))) Then
            Dim frmArchivedClient As New frmSelectArchivedClient
            frmArchivedClient.MdiParent = Me
            frmArchivedClient.ShowAllClients()

        End If
    End Sub

    ''' <summary>
    ''' Shares the frmSelectClient type with mnuViewClient and mnuViewAddress, but has no
    ''' second-instance branch. Any open client list, in any mode, makes this click do nothing.
    ''' </summary>
    Private Sub mnuMarkUpExempt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMarkUpExempt.Click
        If Not (IsFormOpen(GetType(frmSelectClient))) Then
            Dim frmClient As New frmSelectClient
            frmClient.MdiParent = Me
            frmClient.ShowAllClientsMarkUp()
        End If
    End Sub

    ''' <summary>
    ''' Global client search, contacts and global client links (next handlers) are each limited to
    ''' one open form of their own type.
    ''' </summary>
    Private Sub mnuGlobalClientSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGlobalClientSearch.Click
        If Not (IsFormOpen(GetType(frmGlobalClientSearch))) Then
            Dim frmGCS As New frmGlobalClientSearch
            frmGCS.MdiParent = Me
            frmGCS.ShowClient()
        End If
    End Sub


    Private Sub mnuViewContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewContact.Click
        If Not (IsFormOpen(GetType(frmSelectContact))) Then
            Dim frmClient As New frmSelectContact
            frmClient.MdiParent = Me
            frmClient.ShowClientCredential()
        End If
    End Sub

    Private Sub mnuViewGlobalClientLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewGlobalClientLink.Click
        If Not (IsFormOpen(GetType(frmSelectGlobalClient))) Then
            Dim frmClient As New frmSelectGlobalClient
            frmClient.MdiParent = Me
            frmClient.ShowGlobalClient()
        End If
    End Sub
#End Region

#Region "Prospect Menu Handlers"
    ''' <summary>
    ''' The prospect form is not an MDI child. It is centred on screen, and it is disposed right
    ''' after ShowAdd returns, so ShowAdd must keep control until the user finishes; otherwise the
    ''' form would be disposed while still in use.
    ''' </summary>
    Private Sub mnuNewProspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewProspect.Click
        Dim frmP As New frmProspect
        frmP.StartPosition = FormStartPosition.CenterScreen
        frmP.ShowAdd()

        frmP.Dispose()
    End Sub

    ''' <summary>
    ''' UseNewClientWizard picks between two different wizard forms. The newer one opens as an MDI
    ''' child; the older one opens as a centred standalone form that is disposed once ShowForm
    ''' returns.
    ''' </summary>
    Private Sub mnuClientWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClientWizard.Click
        If UseNewClientWizard Then
            Dim frmClientW As New frmOfficeClientSetupWizard
            frmClientW.MdiParent = Me
            frmClientW.ShowWizard()
        Else

            Dim frmC As New frmClientSetUpWizard
            frmC.StartPosition = FormStartPosition.CenterScreen
            ' As with the prospect form, Dispose runs straight after ShowForm, so that call has to
            ' finish with the user before returning.
            frmC.ShowForm()
            frmC.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Proposal items, web enquiries, free trials and prospects (next handlers) each allow one open
    ''' selection form of their own type.
    ''' </summary>
    Private Sub mnuProposalItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProposalItem.Click
        If Not (IsFormOpen(GetType(frmSelectProposalItem))) Then
            Dim frmP As New frmSelectProposalItem
            frmP.MdiParent = Me
            frmP.ShowProposalItemType()
        End If
    End Sub
    Private Sub mnuViewOnlineEnquiry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewOnlineEnquiry.Click
        If Not (IsFormOpen(GetType(frmSelectWebEnquiry))) Then
            Dim frmS As New frmSelectWebEnquiry
            frmS.MdiParent = Me
            frmS.ShowWebEnquiry()
        End If
    End Sub

    Private Sub mnuViewFreeTrial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewFreeTrial.Click
        If Not (IsFormOpen(GetType(frmSelectExtensionFreeTrials))) Then
            Dim frmS As New frmSelectExtensionFreeTrials
            frmS.MdiParent = Me
            frmS.ShowFreeTrials()
        End If

    End Sub

    Private Sub mnuViewProspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewProspect.Click
        If Not (IsFormOpen(GetType(frmSelectProspect))) Then
            Dim frmS As New frmSelectProspect
            frmS.MdiParent = Me
            frmS.ShowProspects()
        End If
    End Sub

    ''' <summary>
    ''' No IsFormOpen check, so each click opens another proposed tenancy list.
    ''' </summary>
    Private Sub mnuProposedTenancy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProposedTenancy.Click
        Dim frmS As New frmSelectProposedTenancy
        frmS.MdiParent = Me
        frmS.ShowProposedTenancy()

    End Sub

#End Region

#Region "Address Master "
    ''' <summary>
    ''' Opens a client list whose caption and ShowClientForAddress mode are for the address master.
    ''' If a frmSelectClient is already open in a mode other than AddAddress, a second list is
    ''' opened alongside it; if the open one is already in AddAddress mode, the click does nothing.
    ''' </summary>
    Private Sub mnuViewAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewAddress.Click
        If Not (IsFormOpen(GetType(frmSelectClient))) Then
            Dim frmC As New frmSelectClient
            frmC.MdiParent = Me
            frmC.Text = "O.T.I.I.S -Select Client for Address Master-"
            frmC.ShowClientForAddress()
        Else
            Dim frmC As frmSelectClient
            ' GetOpenForm supplies the existing client list so that its CurrentMode can be
            ' compared with OTIISMode.AddAddress.
            frmC = GetOpenForm(GetType(frmSelectClient))
            If frmC.CurrentMode <> OTIISMode.AddAddress Then
                Dim frmC1 As New frmSelectClient
                frmC1.MdiParent = Me
                frmC1.Text = "O.T.I.I.S -Select Client for Address Master-"
                frmC1.ShowClientForAddress()
            End If

        End If
    End Sub

#End Region

    ''' <summary>
    ''' Exports the current site's address master to a file chosen by the user. The default name is
    ''' MAILADDR-, the site ID, a dash, then the year followed by the month and day padded to two
    ''' digits, so month 3 becomes 03.
    ''' </summary>
    Private Sub mnuAddressFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddressFile.Click

        Dim savcsv As New SaveFileDialog
        savcsv.InitialDirectory = OTIISSystem.CSVFileDefaultFilePath
        ' The dialog offers only .csv, but the generator below is given a tab character as its
        ' separator.
        savcsv.Filter = "csv files (*.csv)|*.csv"
        savcsv.FilterIndex = 1
        savcsv.FileName = "MAILADDR-" & CurrentSite.SiteID & "-" & Now.Year & Format(Now.Month, "00") & Format(Now.Day, "00")
        ' OverwritePrompt asks before replacing an existing file. RestoreDirectory puts the
        ' process's current directory back after the dialog closes.
        savcsv.OverwritePrompt = True
        savcsv.RestoreDirectory = True
        savcsv.ValidateNames = True

        ' Nothing is written unless the user confirms the save dialog with OK.
        If savcsv.ShowDialog = Windows.Forms.DialogResult.OK Then

            Try
                Cursor = Cursors.WaitCursor

                ' The generated file goes to exactly the path the user picked, and that same path
                ' is then opened by Process.Start.
                CurrentSite.GenerateAddressMasterFile(savcsv.FileName, vbTab)

                ' Button2 (No) is the default, so pressing Enter does not open the file.
                If OTIISMessageBox.Show("Do you want to open this file now?", "Open Address file", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    ' Process.Start on a file path opens it with the application associated with
                    ' its extension.
                    Process.Start(savcsv.FileName)
                End If
            Catch ex As Exception
                ' The full exception goes to LogErr, and its message is shown to the user; the
                ' Finally block then restores the cursor.
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message, "Error in Generating CSV File", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Finally
                Cursor = Cursors.Default
            End Try

        End If
    End Sub

#Region " Extensions "

    ''' <summary>
    ''' Extension allocations, active extensions and team allocations (next handlers) each use a
    ''' separate form type and one-instance check.
    ''' </summary>
    Private Sub mnuViewAllocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewAllocation.Click

        If Not (IsFormOpen(GetType(frmSelectExtensionAllocation))) Then
            Dim frmSelectExtension As New frmSelectExtensionAllocation
            frmSelectExtension.MdiParent = Me
            frmSelectExtension.ShowExtensionAllocation()
        End If
    End Sub
    Private Sub mnuActiveExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActiveExtension.Click
        If Not (IsFormOpen(GetType(frmSelectActiveExtension))) Then

            Dim frmActiveExtension As New frmSelectActiveExtension
            frmActiveExtension.MdiParent = Me
            frmActiveExtension.ShowActiveExtensions()
        End If
    End Sub

    Private Sub mnuTeamExtension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeamExtension.Click
        If Not (IsFormOpen(GetType(frmSelectCBSTeamAllocation))) Then

            Dim frmTeamAllocation As New frmSelectCBSTeamAllocation
            frmTeamAllocation.MdiParent = Me
            frmTeamAllocation.ShowCBSTeamAllocations()
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Register phone, dashboard, dial, remove phone and call forward (the next four handlers) all
    ''' open frmSelectPhone in different modes. They share one IsFormOpen check by type, so while
    ''' any one of these phone forms is open, all five menus do nothing.
    ''' </summary>
    Private Sub mnuRegExt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegExt.Click
        If Not (IsFormOpen(GetType(frmSelectPhone))) Then

            Dim frmPhone As New frmSelectPhone
            frmPhone.MdiParent = Me
            frmPhone.ShowRegisterPhone()
        End If

    End Sub

    ''' <summary>
    ''' Blocked by a frmSelectPhone opened from any of the five phone menus, not only by an open
    ''' dashboard.
    ''' </summary>
    Private Sub mnuDashboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDashboard.Click
        If Not (IsFormOpen(GetType(frmSelectPhone))) Then

            Dim frmPhone As New frmSelectPhone
            frmPhone.MdiParent = Me
            frmPhone.ShowDashboard()
        End If
    End Sub

    Private Sub mnuDial1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDial1.Click
        If Not (IsFormOpen(GetType(frmSelectPhone))) Then

            Dim frmPhone As New frmSelectPhone
            frmPhone.MdiParent = Me
            frmPhone.ShowDial1()

        End If
    End Sub

    ''' <summary>
    ''' Same shared frmSelectPhone check; opens in ShowRemovePhone mode when no phone form is open.
    ''' </summary>
    Private Sub mnuRemovePhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemovePhone.Click

        If Not (IsFormOpen(GetType(frmSelectPhone))) Then

            Dim frmPhone As New frmSelectPhone
            frmPhone.MdiParent = Me
            frmPhone.ShowRemovePhone()

        End If

    End Sub
    ''' <summary>
    ''' Same shared frmSelectPhone check; opens in ShowCallForward mode.
    ''' </summary>
    Private Sub mnuCallForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCallForward.Click
        If Not (IsFormOpen(GetType(frmSelectPhone))) Then

            Dim frmPhone As New frmSelectPhone
            frmPhone.MdiParent = Me
            frmPhone.ShowCallForward()

        End If

    End Sub


#Region " Suites "

    ''' <summary>
    ''' Suite allocation has its own form type, independent of the active suite list.
    ''' </summary>
    Private Sub mnuSuiteAllocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSuiteAllocation.Click
        If Not (IsFormOpen(GetType(frmSelectSuiteAllocation))) Then
            Dim frmSelectSuiteAllocation As New frmSelectSuiteAllocation
            frmSelectSuiteAllocation.MdiParent = Me
            frmSelectSuiteAllocation.ShowSuiteAllocation()

        End If

    End Sub

    ''' <summary>
    ''' Refuses to open the active suite list when the current site returns Nothing for the Suite
    ''' item type, and tells the user instead.
    ''' </summary>
    Private Sub mnuActiveSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActiveSuite.Click
        If CurrentSite.GetAvailableItemByType(OTIISItemType.Suite) Is Nothing Then
            OTIISMessageBox.Show("Suite is not available in the current working site." & vbCrLf & _
                                 "Please contact your local support team.", "Item Not Avaialble", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' The availability check comes first, so on a site without suites the message appears even
        ' if a frmSelectActiveSuite is already open.
        If Not (IsFormOpen(GetType(frmSelectActiveSuite))) Then

            Dim frmActiveSuite As New frmSelectActiveSuite
            frmActiveSuite.MdiParent = Me
            frmActiveSuite.ShowActiveSuites()
        End If

    End Sub

    ''' <summary>
    ''' Uses the same frmSelectActiveSuite type as mnuActiveSuite, so either one blocks the other.
    ''' This handler makes no suite availability check before opening.
    ''' </summary>
    Private Sub mnuReviewLease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReviewLease.Click
        If Not (IsFormOpen(GetType(frmSelectActiveSuite))) Then

            Dim frmActiveSuite As New frmSelectActiveSuite
            frmActiveSuite.MdiParent = Me
            frmActiveSuite.ShowActiveSuitesForReview()

        End If

    End Sub

#End Region

#Region " Vlan "
    ''' <summary>
    ''' The list opens if the site offers either VLAN or VPN; the message appears only when both
    ''' lookups return Nothing. And (not AndAlso) runs both lookups every time. Example: a site with
    ''' VPN but no VLAN gives True And False, which is False, so the list opens.
    ''' </summary>
    Private Sub mnuActiveVLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActiveVLAN.Click
        If CurrentSite.GetAvailableItemByType(OTIISItemType.VLAN) Is Nothing And _
            CurrentSite.GetAvailableItemByType(OTIISItemType.VPN) Is Nothing Then
            OTIISMessageBox.Show("Smart Office/Smart Office VPN are not available in the current working site." & vbCrLf & _
                                 "Please contact your local support team.", "Item Not Avaialble", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        If Not (IsFormOpen(GetType(frmSelectActiveVLAN))) Then
            Dim frmActiveVLAN As New frmSelectActiveVLAN
            frmActiveVLAN.MdiParent = Me
            frmActiveVLAN.ShowActiveVLANs()

        End If
    End Sub
    ''' <summary>
    ''' VLAN allocation uses its own form type and runs no site availability check.
    ''' </summary>
    Private Sub mnuVLANAllocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVLANAllocation.Click
        If Not (IsFormOpen(GetType(frmSelectVLANAllocation))) Then

            Dim frmSelectVLANAllocation As New frmSelectVLANAllocation
            frmSelectVLANAllocation.MdiParent = Me
            frmSelectVLANAllocation.ShowVLANAllocation()

        End If

    End Sub
#End Region


#Region " Suite Billing, linksys and mac address etc "
    ''' <summary>
    ''' Only one net billing info list may be open; the form type is spelled frmSelectNetbilingInfo.
    ''' </summary>
    Private Sub mnuBillingInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBillingInfo.Click
        If Not (IsFormOpen(GetType(frmSelectNetbilingInfo))) Then

            Dim frmSelectNetbilingInfo As New frmSelectNetbilingInfo
            frmSelectNetbilingInfo.MdiParent = Me
            frmSelectNetbilingInfo.ShowNetbillingInfo()

        End If
    End Sub
#End Region

#Region "Wireless User"
    Private Sub mnuViewWirelessUser_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles mnuViewWirelessUser.Click

        ' One wireless user list at a time, opened through ShowWirelessUsers.
        If Not (IsFormOpen(GetType(frmSelectWirelessUser))) Then

            Dim frmSelectWirelessUser As New frmSelectWirelessUser
            frmSelectWirelessUser.MdiParent = Me
            frmSelectWirelessUser.ShowWirelessUsers()

        End If

    End Sub
#End Region

#Region "Hottdesk Account"
    Private Sub mnuHottdeskAllocation_Click( _
            ByVal sender As Object,
            ByVal e As System.EventArgs) Handles mnuHottdeskAllocation.Click

        ' Hottdesk package allocation and hottdesk user accounts (next handler) use separate form
        ' types, so both can be open together.
        If Not (IsFormOpen(GetType(frmSelectHottdeskPackageActive))) Then

            Dim frmSelectHottdeskPackageActive As New frmSelectHottdeskPackageActive
            frmSelectHottdeskPackageActive.MdiParent = Me
            frmSelectHottdeskPackageActive.ShowClientPackageActive()

        End If
    End Sub

    Private Sub mnuHottdeskAccount_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles mnuHottdeskAccount.Click

        ' Opens the hottdesk user list when no frmSelectHottdeskUser is already open.
        If Not (IsFormOpen(GetType(frmSelectHottdeskUser))) Then

            Dim frmHottdeskUsers As New frmSelectHottdeskUser
            frmHottdeskUsers.MdiParent = Me
            frmHottdeskUsers.ShowHottdeskUsers()

        End If

    End Sub
#End Region

#Region "Menu PINCODE"
    ''' <summary>
    ''' The Handles clause binds this method to mnuFAXPINCode, not to a menu matching the method
    ''' name. It opens the PIN code list once, in ShowPINCode mode.
    ''' </summary>
    Private Sub mnuViewPINCode_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles mnuFAXPINCode.Click

        If Not (IsFormOpen(GetType(frmSelectPINCode))) Then

            Dim frmSelectPINCode As New frmSelectPINCode
            frmSelectPINCode.MdiParent = Me
            frmSelectPINCode.ShowPINCode()

        End If
    End Sub
#End Region
End Class
