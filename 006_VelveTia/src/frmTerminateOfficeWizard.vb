' Walks the user through terminating a client's office arrangements and, optionally, moving the
' client onto a virtual membership at another site. ShowWizard loads address data, prepares the
' pages and then shows the form modally. Pages are added to TabControl1 one at a time as Next
' succeeds and removed again by Back, so the selected tab is always the newest one. Validating a
' page also fills shared state that later steps read: _Client, theExtView, _Item and the deposit
' held. btnCreate then terminates the client and, when rbtnYes is chosen, creates the new client,
' moves the selected extensions to it and journals the deposit transfer.
Option Strict Off
Option Explicit On 

Imports OTIISSystemLib

Public Class frmTerminateOfficeWizard
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region " Variables / Property "

    ''' <summary>
    ''' Only pages reached so far are in TabControl1, and the newest is always selected, so this is
    ''' the page that Next validates and Back removes.
    ''' </summary>
    Private ReadOnly Property CurrentPage() As TabPage
        Get
            Return TabControl1.SelectedTab
        End Get
    End Property

    ''' <summary>
    ''' Every wizard page in order, including those not yet shown; navigation finds pages here by
    ''' Tag, and Back restores index 0 as the welcome page.
    ''' </summary>
    Private _PageList As ArrayList
    ''' <summary>
    ''' Active sites in sorted order, kept parallel to cboSite.Items so that a combo index maps
    ''' straight into this list.
    ''' </summary>
    Private _SiteList As ArrayList

    ''' <summary>
    ''' Returns Nothing while cboSite has no selection, otherwise the site at the same position as
    ''' the chosen combo entry.
    ''' </summary>
    Private ReadOnly Property SelectedSite() As OTIISSystemLib.Site
        Get
            If cboSite.SelectedIndex > -1 Then
                Return _SiteList(cboSite.SelectedIndex)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Starts as the default extension item from LoadTransferExtPage, is replaced by btnSearchItem,
    ''' and is looked up again from txtItem when the extension page is validated.
    ''' </summary>
    Private _Item As OTIISSystemLib.AvailableItem
    ''' <summary>
    ''' Set only by ValidateClientSelectionPage; termination and new-client creation both act on
    ''' this client.
    ''' </summary>
    Private _Client As OTIISSystemLib.Client
    ''' <summary>
    ''' Built by LoadExt once a client is known; the rows selected in dgExtension become the
    ''' extensions moved to the new client.
    ''' </summary>
    Private theExtView As OTIISSystemLib.ClientActiveExtensionView


    Private ReadOnly Property SelectedExtItem As AvailableItem
        Get
            Return _Item
        End Get
    End Property

#End Region

#Region " New Methods "

    ''' <summary>
    ''' The Finally block restores the cursor even if loading address data throws; grid formatting
    ''' and page setup must run before ShowDialog so the welcome page is ready when the form opens.
    ''' </summary>
    Friend Sub ShowWizard()
        Try
            Me.Cursor = Cursors.WaitCursor
            Globals.CurrentSite.LoadAddressMaster()
        Finally
            Me.Cursor = Cursors.Default
        End Try
        FormatDataGrid()
        SetUpTabPages()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only the welcome page stays in the tab control; the other pages wait in _PageList until Next
    ''' adds them. Every page's controls are reset here as well.
    ''' </summary>
    Private Sub SetUpTabPages()
        _PageList = New ArrayList
        _PageList.Add(tbpWelcome)
        _PageList.Add(tbpSelectClient)
        _PageList.Add(tbpVirtual)
        _PageList.Add(tbpExtension)
        _PageList.Add(tbpPackage)
        _PageList.Add(tbpMoveSD)
        _PageList.Add(tbpEnd)

        btnBackTo.Enabled = False

        TabControl1.TabPages.Clear()
        TabControl1.Controls.Add(tbpWelcome)
        TabControl1.SelectedTab = tbpWelcome

        LoadAllPages()
    End Sub

    Private Sub LoadAllPages()
        LoadSelectClientPage()
        LoadTakeVirtualPage()
        LoadTransferExtPage()
        LoadSelectPackpagePage()
        LoadSecurityDepositTransferPage()
    End Sub

    ''' <summary>
    ''' Gives each text column of dgVirtual the current site's culture, so its prices and numbers
    ''' display in that site's format.
    ''' </summary>
    Private Sub FormatDataGrid()
        For Each tblStyle As DataGridTableStyle In dgVirtual.TableStyles
            For Each column As Object In tblStyle.GridColumnStyles
                If TypeOf column Is DataGridTextBoxColumn Then
                    CType(column, DataGridTextBoxColumn).FormatInfo = Globals.CurrentSite.CultureInfo
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Shared by both grids: selects the whole row of the current cell so the highlighted row
    ''' matches CurrentRowIndex, which Remove and Edit act on.
    ''' </summary>
    Private Sub dgVirtual_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgVirtual.CurrentCellChanged, dgExtension.CurrentCellChanged
        If TypeOf sender Is DataGrid AndAlso CType(sender, DataGrid).CurrentRowIndex > -1 Then
            CType(sender, DataGrid).Select(CType(sender, DataGrid).CurrentRowIndex)
        End If
    End Sub

#End Region

#Region " Form Load "

    ''' <summary>
    ''' Clears the client summary fields; the termination date defaults to today and credit back
    ''' starts unticked.
    ''' </summary>
    Private Sub LoadSelectClientPage()
        txtClient.Text = String.Empty
        txtClientName.Text = String.Empty
        txtHottdesk.Text = String.Empty
        txtLease.Text = String.Empty
        txtRec.Text = String.Empty
        txtSmartOffice.Text = String.Empty
        txtVirtual.Text = String.Empty
        txtExtAlloc.Text = String.Empty
        DTPTerminate.Value = Today.Date
        chkCreditBack.Checked = False
    End Sub

    ''' <summary>
    ''' Whatever is already typed is passed as the search filter. On OK the code, name and
    ''' allocation counts are copied across before the dialog is disposed.
    ''' </summary>
    Private Sub btnSearchClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchClient.Click
        Dim f As New frmSelectClient
        f.ShowAllClientsDialog(txtClient.Text.Trim)
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            txtClient.Text = f.Client.ClientCode
            txtClientName.Text = f.Client.CompanyName
            txtLease.Text = f.Client.LeaseCount
            txtRec.Text = f.Client.RecurringAllocationCount
            txtSmartOffice.Text = f.Client.SmartOfficeAllocationCount
            txtHottdesk.Text = f.Client.HottdeskAllocationCount
            txtVirtual.Text = f.Client.VirtualMembershipCount
            txtExtAlloc.Text = f.Client.ExtensionAllocationCount
        End If
        f.Dispose()
        DTPTerminate.Focus()
    End Sub

    ''' <summary>
    ''' Alt+Z and F5 open the same client search as the button.
    ''' </summary>
    Private Sub txtClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClient.KeyDown
        If e.Alt And e.KeyCode = Keys.Z Then
            Call btnSearchClient_Click(sender, e)
        ElseIf e.KeyCode = Keys.F5 Then
            Call btnSearchClient_Click(sender, e)
        End If
    End Sub

    Private Sub LoadTakeVirtualPage()
        LoadSites()
        LoadReasons()
        rtxtReason.Text = String.Empty
        rbtnYes.Checked = True

    End Sub

    Private Sub cboReason_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReason.SelectedIndexChanged
        ' The free-text reason is enabled only for index 5, the "Other (Please specify)" entry
        ' added by LoadReasons; ValidateTakeVirtualPage checks the same index.
        rtxtReason.Enabled = (cboReason.SelectedIndex = 5)
    End Sub

    ''' <summary>
    ''' Index 0 is a prompt rather than a reason, and ValidateTakeVirtualPage rejects it.
    ''' </summary>
    Private Sub LoadReasons()
        cboReason.Items.Clear()
        cboReason.Items.Add("- Please select -")
        cboReason.Items.Add("- Waved on lease -")
        cboReason.Items.Add("- Approved by General Manager -")
        cboReason.Items.Add("- Client is bad debt -")
        cboReason.Items.Add("- Client is on old lease agreement -")
        cboReason.Items.Add("- Other (Please specify) -")
        cboReason.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Keeps only active sites, sorts them by Site's own ordering and preselects the first
    ''' virtual-office site, falling back to the first site. For example, with sorted sites A
    ''' (office), B (virtual) and C (virtual), B at index 1 is selected.
    ''' </summary>
    Private Sub LoadSites()
        Dim intIndex As Integer, ComboIndex As Integer = -1
        _SiteList = New ArrayList
        Dim pSite As Site
        cboSite.Items.Clear()
        For intIndex = 0 To Globals.CurrentSite.Location.SiteCount - 1
            pSite = Globals.CurrentSite.Location.GetSite(intIndex)
            If pSite.ActiveSite Then _SiteList.Add(pSite)
        Next
        _SiteList.Sort()
        For intIndex = 0 To _SiteList.Count - 1
            cboSite.Items.Add(CType(_SiteList(intIndex), OTIISSystemLib.Site).SiteName)
            If ComboIndex = -1 AndAlso CType(_SiteList(intIndex), OTIISSystemLib.Site).SiteType.SiteTypeID = OTIISSystemLib.OTIISSiteType.VirtualOffice Then
                ComboIndex = intIndex
            End If
        Next
        If ComboIndex > -1 Then
            cboSite.SelectedIndex = ComboIndex
        ElseIf cboSite.Items.Count > 0 Then
            cboSite.SelectedIndex = 0
        End If

    End Sub

    Private Sub rbtnYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnYes.CheckedChanged
        ' The reason group is needed only when no new virtual client will be created.
        gbReason.Enabled = Not rbtnYes.Checked

    End Sub


    ''' <summary>
    ''' Fills the extension item fields with the site's default extension item, leaving them blank
    ''' when the site has none.
    ''' </summary>
    Private Sub LoadTransferExtPage()
        _Item = Globals.CurrentSite.GetAvailableItemByType(OTIISItemType.ExtensionITem)
        txtItem.Text = String.Empty
        txtItemName.Text = String.Empty
        If Not _Item Is Nothing Then
            txtItem.Text = _Item.ItemCode
            txtItemName.Text = _Item.Description
        End If
    End Sub

    ''' <summary>
    ''' Does nothing until a client has been validated; binding the grid to the view lets the user's
    ''' row selections pick the extensions to move.
    ''' </summary>
    Private Sub LoadExt()
        If _Client Is Nothing Then Exit Sub
        theExtView = _Client.GetClientActiveExtensionView
        dgExtension.DataSource = theExtView
    End Sub

    Private _PackageList As ArrayList
    Private ReadOnly Property MyPackageList() As ArrayList
        Get
            Return _PackageList
        End Get
    End Property

    ''' <summary>
    ''' The list starts with one package for the fixed item code, at quantity 1 and current price,
    ''' only if that item exists. MyPackageList returns this same list object, so the add, edit and
    ''' remove buttons all change _PackageList.
    ''' </summary>
    Private Sub LoadSelectPackpagePage()
        _PackageList = New ArrayList
        Dim pItem As AvailableItem = Globals.CurrentSite.GetAvailableItem("IM000153")
        If pItem IsNot Nothing Then MyPackageList.Add(New ProposedVirtualPackage(pItem, 1, pItem.CurrentPrice))
        dgVirtual.DataSource = MyPackageList


    End Sub

    ''' <summary>
    ''' Setting DataSource to Nothing and back makes the grid show the changed ArrayList, which
    ''' raises no change notifications of its own.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If dgVirtual.CurrentRowIndex > -1 Then
            MyPackageList.RemoveAt(dgVirtual.CurrentRowIndex)
            dgVirtual.DataSource = Nothing
            dgVirtual.DataSource = Me.MyPackageList
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dgVirtual.CurrentRowIndex > -1 Then
            Dim f As New frmProposedVirtualPackage
            ' The package object itself is handed to the edit dialog, so any change lands directly
            ' in the list.
            f.ShowEdit(CType(MyPackageList(dgVirtual.CurrentRowIndex), ProposedVirtualPackage))
            f.Dispose()
            dgVirtual.DataSource = Nothing
            dgVirtual.DataSource = Me.MyPackageList
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim f As New frmProposedVirtualPackage
        ' The list itself is passed, so the add dialog can append to it before the grid is
        ' rebound.
        f.ShowAdd(MyPackageList)
        f.Dispose()
        dgVirtual.DataSource = Nothing
        dgVirtual.DataSource = MyPackageList
    End Sub

    Private Sub LoadSecurityDepositTransferPage()
        txtDepositHeld.Text = String.Empty
        ' The transfer amount starts at 0, which passes deposit validation if the user leaves it
        ' unchanged.
        txtDepositTranser.Text = 0
        txtCardHolder.Text = String.Empty
        txtCardNumber.Text = String.Empty
        txtCardID.Text = String.Empty

        LoadCreditCardType()
        LoadExpiryMonth()
        LoadExpiryYear()
    End Sub

    Private Sub chkSkipDeposit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkipDeposit.CheckedChanged
        ' Skipping the deposit disables the card details and the amount; validation still requires
        ' the amount to be a non-negative number.
        gbCreditCard.Enabled = Not chkSkipDeposit.Checked
        txtDepositTranser.Enabled = Not chkSkipDeposit.Checked
    End Sub

    Private Sub LoadCreditCardType()
        cboCreditCardType.Items.Clear()
        Dim intIndex As Integer
        ' Card types are listed in theSystem's order, and the first is selected when any exist.
        For intIndex = 0 To theSystem.CreditCardTypeCount - 1
            cboCreditCardType.Items.Add(theSystem.GetCreditCard(intIndex).Description)
        Next
        If cboCreditCardType.Items.Count > 0 Then cboCreditCardType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Months are listed as "01" to "12" and the server's current month is selected; for a server
    ''' month of 7, index 6 ("07") is chosen.
    ''' </summary>
    Private Sub LoadExpiryMonth()
        cboExpiryMonth.Items.Clear()
        Dim intIndex As Integer, Index As Integer
        For intIndex = 0 To 11
            cboExpiryMonth.Items.Add(Format(intIndex + 1, "00"))
            If OTIISSystemLib.Globals.OTIISServerTime.Month = intIndex + 1 Then Index = intIndex
        Next
        If Index > -1 Then
            cboExpiryMonth.SelectedIndex = Index
        Else
            cboExpiryMonth.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Lists eleven years starting from the server's current year.
    ''' </summary>
    Private Sub LoadExpiryYear()
        Dim intIndex, Current As Integer, Index As Integer = -1
        cboExpiryYear.Items.Clear()
        Current = OTIISSystemLib.Globals.OTIISServerTime.Year
        For intIndex = 0 To 10
            cboExpiryYear.Items.Add(Format(Current + intIndex, "00"))
            If Microsoft.VisualBasic.Right(Current, 2) = Format(Current + intIndex, "00") Then Index = intIndex
        Next
        If Index > -1 Then
            cboExpiryYear.SelectedIndex = Index
        Else
            cboExpiryYear.SelectedIndex = 0
        End If
    End Sub

#End Region

#Region "Navigate buttons "

    ''' <summary>
    ''' On the end page Next closes the form. Otherwise the current page must pass validation; the
    ''' next page is the one tagged one higher, except that choosing rbtnNo on the virtual page
    ''' jumps straight to the end page. On reaching the end page Next is disabled and relabelled
    ''' Finish, and the create label is shown.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        If TabControl1.SelectedTab Is tbpEnd Then
            Me.Close()
        Else
            If ValidatePage(Me.CurrentPage) Then
                Dim pPage As TabPage = GetNextPage()
                If Me.CurrentPage Is tbpVirtual And rbtnNo.Checked Then pPage = tbpEnd
                If Not pPage Is Nothing Then
                    TabControl1.TabPages.Add(pPage)
                    TabControl1.SelectedTab = pPage
                    btnBackTo.Enabled = True
                End If

                If TabControl1.SelectedTab Is tbpEnd Then
                    lblCreate.Visible = True
                    lblEnd2.Visible = False
                    lblEnd3.Visible = False
                    btnNext.Enabled = False
                    btnNext.Text = "Finish"
                Else
                    btnNext.Enabled = True
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The previous page is picked before the current page is removed; from the end page with
    ''' rbtnNo it returns to the virtual page, undoing the skip made by Next. Reaching the welcome
    ''' page rebuilds the tab control with that page alone and disables Back.
    ''' </summary>
    Private Sub btnBackTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackTo.Click
        Dim pPage As TabPage = GetPrevPage()
        If Me.CurrentPage Is tbpEnd And rbtnNo.Checked Then pPage = tbpVirtual
        TabControl1.TabPages.Remove(Me.CurrentPage)
        If Not pPage Is Nothing Then
            TabControl1.SelectedTab = pPage
            btnNext.Enabled = True
            btnNext.Text = "Next>"
        End If

        If TabControl1.SelectedTab Is tbpWelcome Then
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add(_PageList(0))
            TabControl1.SelectedTab = _PageList(0)
            btnBackTo.Enabled = False
        Else
            btnBackTo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Relies on each page's Tag holding its position number: from a page tagged 2 it returns the
    ''' page tagged 3, and it returns Nothing after the last page.
    ''' </summary>
    Private Function GetNextPage() As TabPage
        For Each pPage As TabPage In _PageList
            If CType(pPage.Tag, Integer) = CType(CurrentPage.Tag + 1, Integer) Then
                Return pPage
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Mirror of GetNextPage: returns the page tagged one lower, or Nothing before the first page.
    ''' </summary>
    Private Function GetPrevPage() As TabPage
        For Each pPage As TabPage In _PageList
            If CType(pPage.Tag, Integer) = CType(CurrentPage.Tag - 1, Integer) Then
                Return pPage
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Clicking the tab strip only shows a warning, so pages cannot be reached without passing
    ''' validation.
    ''' </summary>
    Private Sub TabControl1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseDown
        OTIISMessageBox.Show("Please use navigate buttons", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        ' The current page is always the last shown tab.
        TabControl1.SelectedIndex = TabControl1.TabCount - 1
    End Sub
#End Region

#Region " Next Pages"

    ''' <summary>
    ''' Tags 1, 2, 3 and 5 pick a validator; the package page (tag 4) and every other page always
    ''' pass.
    ''' </summary>
    Private Function ValidatePage(ByVal Page As TabPage) As Boolean
        Select Case CType(Page.Tag, String)
            Case 1
                Return ValidateClientSelectionPage()
            Case 2
                Return ValidateTakeVirtualPage()
            Case 3
                Return ValidateExtensionPage()
            Case 4
                Return True
            Case 5
                Return ValidateDepositTransferPage()
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' With no extensions selected the user must confirm, and No is the default answer. The item is
    ''' then resolved from the typed code, so an edited code replaces any earlier search choice.
    ''' </summary>
    Private Function ValidateExtensionPage() As Boolean
        If theExtView.SelectedExtCount = 0 Then
            If OTIISMessageBox.Show("No extension is continued to be used?", "No extension to continue", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Return False
            End If
        End If

        _Item = Globals.CurrentSite.GetAvailableItemByCode(txtItem.Text.Trim)
        If _Item Is Nothing Then
            OTIISMessageBox.Show("Please select valid item", "Invalid Item Code", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            txtItem.SelectAll()
            txtItem.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Runs on every Next from the client page, so the client, the suggested new code, the
    ''' extension grid and the deposit held are all reloaded whenever this page is passed again.
    ''' </summary>
    Private Function ValidateClientSelectionPage() As Boolean
        _Client = Globals.CurrentSite.GetClientByCode(txtClient.Text)
        If _Client Is Nothing Then
            ShowWarningMessage("Client not found in the system")
            txtClient.SelectAll()
            txtClient.Focus()
            Return False
        End If
        If _Client.ActiveSuiteCount > 0 Then
            ' The box follows the answer, so answering No clears any earlier tick.
            chkRelease.Checked = (OTIISMessageBox.Show("Do you wish to release all active suites?", "Release Active Suite", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes)
        End If

        ' A termination date on or before the end of the open period needs explicit confirmation,
        ' with No as the default answer.
        If DTPTerminate.Value.Date <= Globals.CurrentSite.GetOpenPeriod.EndDate Then
            If OTIISMessageBox.Show("The termination date is in the current period." & vbNewLine & "Are you sure you wish to terminate all recurring charge on this date?", "Terminate Recurring Charge", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                DTPTerminate.Focus()
                Return False
            End If
        End If
        txtNewCode.Text = _Client.ClientCode

        LoadExt()
        txtDepositHeld.Text = _Client.CurrentSecurityDepositHeld

        Return True

    End Function

    ''' <summary>
    ''' With rbtnYes the new code must not already exist at the chosen site; with rbtnNo a real
    ''' reason must be chosen, and "Other" also needs text.
    ''' </summary>
    Private Function ValidateTakeVirtualPage() As Boolean
        If Me.rbtnYes.Checked Then
            If SelectedSite.IsClientExisting(txtNewCode.Text.Trim) Then
                ShowWarningMessage("This new client code is already in use at " & SelectedSite.SiteName)
                txtNewCode.SelectAll()
                txtNewCode.Focus()
                Return False
            End If
        ElseIf Me.rbtnNo.Checked Then
            If cboReason.SelectedIndex = 0 Then
                cboReason.SelectAll()
                cboReason.Focus()
                ShowWarningMessage("Please select the reason")
                Return False
            ElseIf cboReason.SelectedIndex = 5 AndAlso rtxtReason.TextLength = 0 Then
                rtxtReason.SelectAll()
                rtxtReason.Focus()
                ShowWarningMessage("Please enter the reason")
                Return False
            End If
        End If

        Return True
    End Function


    ''' <summary>
    ''' The amount must be non-blank, numeric and not negative; unless the deposit is skipped it
    ''' also cannot exceed a numeric held amount, so with 500 held a transfer of 600 fails and 500
    ''' passes.
    ''' </summary>
    Private Function ValidateDepositTransferPage() As Boolean
        If txtDepositTranser.Text.Trim.Length = 0 Then
            ShowWarningMessage("Invalid value, please enter positive numeric value")
            txtDepositTranser.Focus()
            Return False
        End If
        If Not IsNumeric(txtDepositTranser.Text.Trim) OrElse CDec(txtDepositTranser.Text.Trim) < 0D Then
            ShowWarningMessage("Invalid value, please enter positive numeric value")
            txtDepositTranser.Focus()
            Return False
        End If
        If Not chkSkipDeposit.Checked AndAlso IsNumeric(txtDepositHeld.Text) Then
            If CDec(txtDepositHeld.Text) < CDec(txtDepositTranser.Text) Then
                txtDepositTranser.SelectAll()
                txtDepositTranser.Focus()
                ShowWarningMessage("Cannnot transfer more than the held amount")
                Return False
            End If
        End If

        Return True
    End Function

    Private Sub ShowWarningMessage(ByVal msg As String)
        OTIISMessageBox.Show(msg, "Client Termination Wizard", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

    End Sub


#End Region

#Region "Button Events"

    ''' <summary>
    ''' Suites are released only if the user agreed on the client page; recurring charges end on the
    ''' termination date, stamped with the server date, and all active extensions are released from
    ''' that date.
    ''' </summary>
    Private Sub TerminateClient()
        If chkRelease.Checked Then
            _Client.ReleaseAllActiveSuites(DTPTerminate.Value.Date)
        End If
        _Client.TerminateRecurringAllocation(DTPTerminate.Value.Date, OTIISSystemLib.Globals.OTIISServerTime.Date)
        _Client.ReleaseAllActiveExtensions(DTPTerminate.Value.Date)
    End Sub

    ''' <summary>
    ''' Creates the new client at the chosen site from the new code and the old client, moves the
    ''' selected extensions to it, then records the deposit transfer on the old client unless the
    ''' deposit is skipped.
    ''' </summary>
    Private Sub CreateNewClient()
        Dim pNewClient As OTIISSystemLib.Client = SelectedSite.GetNewVirtualClient(txtNewCode.Text, _Client)
        Me.AllocateExtension(pNewClient)
        If Not chkSkipDeposit.Checked Then
            _Client.AddJournal(Globals.CurrentSite.GetOpenPeriod, OTIISSystemLib.Globals.OTIISServerTime.Date, CDec(txtDepositTranser.Text), String.Empty, CDec(txtDepositTranser.Text), 0D, 0D, 0D, 0D, OTIISJournalType.SecurityDepositTransfer)
        End If
    End Sub

    Private Sub AllocateExtension(ByVal newClient As Client)
        Dim pList As ArrayList = theExtView.GetSelectedExtensions
        For Each pExt As OTIISSystemLib.Extension In pList
            ' Each extension is allocated from the day after termination to the new client's
            ' primary contact, at the item's current price.
            pExt.AllocateExtension(SelectedExtItem, newClient.GetPrimaryContact, DTPTerminate.Value.AddDays(1).Date, 0, SelectedExtItem.CurrentPrice, String.Empty, True, False, False)
        Next
    End Sub

    ''' <summary>
    ''' The old client is always terminated; a new client is created only when rbtnYes is chosen.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        TerminateClient()
        If rbtnYes.Checked Then CreateNewClient()
    End Sub

    ''' <summary>
    ''' OK with an item fills its code and description, OK without one clears them, and Cancel
    ''' leaves the fields unchanged.
    ''' </summary>
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItem.Click
        Dim f As New frmSearchItem

        f.ShowAllPhoneItems()
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            _Item = f.SelectedItem
            If _Item IsNot Nothing Then
                txtItem.Text = _Item.ItemCode
                txtItemName.Text = _Item.Description
            Else
                txtItem.Text = String.Empty
                txtItemName.Text = String.Empty
            End If
        End If
        f.Dispose()
        txtItem.Focus()
    End Sub

#End Region
End Class
