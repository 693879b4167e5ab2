' Turns the wizard's entries into billing records for a new client: virtual office memberships,
' phone extension allocations, smart office and VPN connections on a VLAN, and hot desk packages.
' Most schedules follow one pattern: a first-month record, an optional discounted middle record
' with a fixed end, then an open-ended full-price record that starts the day after it. Dates,
' prices and quantities come from read-only properties that read the form controls each time they
' are used, so the controls must be filled in before the Create and Update methods run. The
' virtual office and hot desk schedules share _SelectedDiscountType, cboDiscountMonth and
' txtDiscount, so both services get the same introductory deal. Extension and smart office updates
' catch exceptions and show a message instead of passing them on.
Option Explicit On

Imports OTIISSystemLib.Utilities
Imports OTIISSystemLib
Imports OTIISDBLib
Imports System.Configuration.ConfigurationSettings
Imports System.Windows.Forms.PictureBox
Imports OTIISDBLib.CommonDB
Imports System.Data.SqlClient
Imports OTIISSystemLib.HottdeskUtilities

Partial Public Class frmClientSetUpWizard
    Inherits System.Windows.Forms.Form

#Region "Create Virtual Office Deal"

    ''' <summary>
    ''' Writes the virtual office membership for the chosen discount, then the optional deposit, the
    ''' sales entry and the set-up fee, in that order. Each case writes a first-month record, and
    ''' the open-ended full-price record starts one month after VirtualStartDate. The two-month
    ''' cases add a fixed middle record for the second month. For example, with a start of 15 Jan
    ''' and FirstTwoMonthFree, the first month starts 15 Jan, the free record runs 15 Feb to 14 Mar,
    ''' and full price starts 15 Mar. If the discount type matches no case, no membership is
    ''' written, but the deposit, sales and set-up fee steps still run.
    ''' </summary>
    Private Sub CreateAllVirtualOffice()

        Select Case _SelectedDiscountType

            Case DiscountType.FirstMonthFree
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, 0, VirtualListPrice, NoteForFirstMonth)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1), VirtualPrice, VirtualListPrice, "", chkVirtualMarkUp.Checked)

            Case DiscountType.FirstMonthHalf
                ' Only the charged price is halved. VirtualListPrice is passed unchanged, so the
                ' record still carries the undiscounted list price.
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * 0.5, VirtualListPrice, NoteForFirstMonth)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1), VirtualPrice, VirtualListPrice, "", chkVirtualMarkUp.Checked)

            Case DiscountType.FirstTwoMonthFree
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, 0, VirtualListPrice, "Free for First 2 Month")
                ' The middle record ends the day before AddMonths(2), so it meets the full-price
                ' record on the next line with no gap and no overlapping day.
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualStartDate.AddMonths(2).AddDays(-1).Date, 0, VirtualListPrice, "Free for First 2 Month", chkVirtualMarkUp.Checked)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(2).Date, VirtualPrice, VirtualListPrice, "", chkVirtualMarkUp.Checked)

            Case DiscountType.FirstTwoMonthHalf
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * 0.5, VirtualListPrice, "Half Price for First 2 Month")
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualStartDate.AddMonths(2).AddDays(-1).Date, VirtualPrice * 0.5, VirtualListPrice, "Half Price for First 2 Month", chkVirtualMarkUp.Checked)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(2).Date, VirtualPrice, VirtualListPrice, "", chkVirtualMarkUp.Checked)

            Case DiscountType.NoDiscount
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice, VirtualListPrice, NoteForFirstMonth)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1), VirtualPrice, VirtualListPrice, "", chkVirtualMarkUp.Checked)

            Case DiscountType.DefineManually
                ' Here the month count and the percentage come from cboDiscountMonth and
                ' txtDiscount instead of a fixed rule.
                GenerateMembershipManually()
        End Select

        'If user accepts to pay deposit, add deposit to pay bill to client, then add deposit billed transaction to get invoice and process bill to get smart bucks 
        If chkBillDeposit.Checked Then
            ' Val reads only the leading numeric part of the text, so an empty or non-numeric
            ' deposit box bills a deposit of 0. The deposit is dated at the server time, not at
            ' the membership start.
            _Client.AddDepositBilled(_VirtualItem, Val(txtTotalDeposit.Text), OTIISServerTime, "Security Deposit for " & _VirtualItem.ItemName)
        End If

        ' This runs only after all membership and deposit records above have been written.
        CreateVirtualSales()

        Dim SetUpFeeItem As AvailableItem = CurrentSite.GetSetUpFeeItem(OTIISSetUpFeeType.VirtualOfficeSetUpFee)
        ' A missing set-up fee item only produces a warning. The membership, deposit and sales
        ' records already written are kept.
        If SetUpFeeItem Is Nothing Then
            OTIISMessageBox.Show("Could not find set up fee item in the current site." & vbNewLine & "Set up fee transaction will not be entered", "Set Up Fee Item Not Found", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Else
            ' The fee is one unit at the item's current price, dated on the server's date with the
            ' time removed, and its description is taken in the selected language.
            CurrentSite.AddTransaction(SetUpFeeItem, _Client, 1, SetUpFeeItem.CurrentPrice(0), OTIISServerTime.Date, SetUpFeeItem.AltItemName(SelectedLanguage.LanguageID), "")
        End If

    End Sub

    ''' <summary>
    ''' Builds the manual discount schedule. The number of discounted months comes from
    ''' cboDiscountMonth, and DiscountRate is applied to both the first month and the middle record.
    ''' For example, 4 months, a start of 10 Mar and txtDiscount 25 give a rate of 0.75: the first
    ''' month starts 10 Mar, the middle record runs 10 Apr to 9 Jul at 75%, and full price starts 10
    ''' Jul. A month count below 1 matches no case, so no membership is written.
    ''' </summary>
    Private Sub GenerateMembershipManually()
        Dim DiscountMonth As Integer = CInt(Val(cboDiscountMonth.SelectedItem))
        Select Case DiscountMonth

            Case 1
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * DiscountRate, VirtualListPrice, NoteForFirstMonth)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualPrice, VirtualListPrice, "", chkVirtualMarkUp.Checked)

            Case 2
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * DiscountRate, VirtualListPrice, NoteForFirstMonth)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualStartDate.AddMonths(2).AddDays(-1).Date, VirtualPrice * DiscountRate, VirtualListPrice, "", chkVirtualMarkUp.Checked)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(2), VirtualPrice, VirtualListPrice, "", chkVirtualMarkUp.Checked)

            ' The discounted span stretches to the day before AddMonths(DiscountMonth), which
            ' makes this case the general form of Case 2.
            Case Is >= 3
                _Client.CreateFirstMonthVirtualMemberShip(_VirtualItem, VirtualStartDate, VirtualPrice * DiscountRate, VirtualListPrice, NoteForFirstMonth)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(1).Date, VirtualStartDate.AddMonths(DiscountMonth).AddDays(-1).Date, VirtualPrice * DiscountRate, VirtualListPrice, "", chkVirtualMarkUp.Checked)
                _Client.CreateVirtualMemberShip(_VirtualItem, VirtualStartDate.AddMonths(DiscountMonth).Date, VirtualPrice, VirtualListPrice, "", chkVirtualMarkUp.Checked)

        End Select

    End Sub

    ''' <summary>
    ''' Treats txtDiscount as a percentage taken off the price and returns the multiplier to apply.
    ''' Zero, a negative value or non-numeric text (which Val reads as 0) give 1, meaning full
    ''' price. For example, 20 gives (100 - 20) / 100 = 0.8.
    ''' </summary>
    Private ReadOnly Property DiscountRate() As Decimal
        Get
            If Val(txtDiscount.Text.Trim) <= 0 Then
                Return 1
            Else
                Return CDec((100 - Val(txtDiscount.Text.Trim)) / 100)
            End If
        End Get
    End Property

#End Region

#Region "Free Trial Extension"

    ''' <summary>
    ''' The time part is removed here and on ExtEndDate, so later day counts compare whole calendar
    ''' days.
    ''' </summary>
    Private ReadOnly Property ExtStartDate() As Date
        Get
            Return dtpExtensionStart.Value.Date
        End Get
    End Property

    Private ReadOnly Property ExtEndDate() As Date
        Get
            Return dtpExtensionEnd.Value.Date
        End Get
    End Property

    Private ReadOnly Property ExtPrice() As Decimal
        Get
            ' Non-numeric text gives a price of 0; otherwise the number is read using the current culture.
            If Not IsNumeric(txtExtPrice.Text.Trim) Then Return 0
            Return CDec(txtExtPrice.Text.Trim)
        End Get
    End Property


    Private ReadOnly Property Department() As OTIISSystemLib.Department
        Get
            Return _Department
        End Get
    End Property

    ''' <summary>
    ''' The item is looked up by the code in txtExtItem each time the property is read, so it always
    ''' follows the current text.
    ''' </summary>
    Private ReadOnly Property SelectedExtItem() As AvailableItem
        Get
            Return CurrentSite.GetAvailableItemByCode(Me.txtExtItem.Text.Trim)
        End Get
    End Property

    ''' <summary>
    ''' Allocates the single extension typed in txtExtension to the client's first contact. It calls
    ''' ReleaseProspect for that contact, then adds an open-ended allocation: a first month, then
    ''' ongoing from one month later, both at ExtPrice. If no extension matches the number, only the
    ''' department is updated. Any exception is logged and shown as an information message and is
    ''' not rethrown, so the wizard carries on.
    ''' </summary>
    Private Sub UpdateFreeTrialExtension()

        Dim Extension As OTIISSystemLib.Extension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        Dim Contact As OTIISSystemLib.Contact = _Client.GetContact(0)

        Try
            If Not Extension Is Nothing Then
                Extension.ReleaseProspect(Contact)
                AddExtensionAllocation(SelectedExtItem, Contact, Extension, ExtStartDate, ExtPrice(), chkExtMarkUp.Checked)
            End If

            ' This is inside the Try block, so a failed allocation also skips assigning the
            ' department.
            _Client.Department = SelectedDepartment

        Catch ex As Exception
            LogErr(ex.ToString)

            OTIISMessageBox.Show(ex.Message, "Cannot allocate extension", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Allocates every proposed extension in _ExtensionAllocList, but only while the extension
    ''' panel is enabled. Entries with IsCurrent set get an open-ended allocation, and the others
    ''' end on their EndDate. If any extension is already in use, the method shows a warning and
    ''' leaves at once. Allocations made for earlier entries stay in place, while later entries and
    ''' the department update are skipped.
    ''' </summary>
    Private Sub UpdateExtension()

        If pExtension.Enabled Then
            Dim Extension As OTIISSystemLib.Extension
            Dim Contact As OTIISSystemLib.Contact = _Client.GetContact(0)

            Try
                For Each ExtAlloc As ProposedExtensionAllocation In _ExtensionAllocList
                    Extension = CurrentSite.Location.GetExtension(ExtAlloc.ExtensionNo)
                    If Not Extension Is Nothing Then

                        If Extension.IsInUse Then
                            OTIISMessageBox.Show("This extension is already in use", "Extension is in use", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If

                        If ExtAlloc.IsCurrent Then
                            AddExtensionAllocation(ExtAlloc.ExtItem, Contact, Extension, ExtAlloc.StartDate, ExtAlloc.Price, ExtAlloc.AcceptMarkUp)
                        Else
                            AddExtensionAllocation(ExtAlloc.ExtItem, Contact, Extension, ExtAlloc.StartDate, CDate(ExtAlloc.EndDate), ExtAlloc.Price, ExtAlloc.AcceptMarkUp)
                        End If

                    End If
                Next

                _Client.Department = SelectedDepartment

            Catch ExErr As Runtime.InteropServices.ExternalException
                LogErr(ExErr.ToString)
                OTIISMessageBox.Show(ExErr.Message, "Cannot allocate extension", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            Catch ex As Exception

                OTIISMessageBox.Show(ex.Message, "Cannot allocate extension", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Open-ended allocation. The first month never takes the markup (False), and the ongoing
    ''' allocation from one month later uses AcceptMarkUp. Both records use the same price. This
    ''' overload does not check IsInUse itself.
    ''' </summary>
    Private Sub AddExtensionAllocation(ByVal ExtItem As AvailableItem, ByVal PrimaryContact As OTIISSystemLib.Contact, ByVal Extension As OTIISSystemLib.Extension, ByVal ExtStartDate As Date, ByVal ExtPrice As Decimal, ByVal AcceptMarkUp As Boolean)
        CurrentSite.AllocateExtensionForFirstMonth(ExtItem, PrimaryContact, Extension, ExtStartDate, ExtPrice, String.Empty, False _
                                                   , False)

        CurrentSite.AllocateExtension(ExtItem, PrimaryContact, Extension, ExtStartDate.AddMonths(1), ExtPrice, String.Empty, AcceptMarkUp _
                                        , False, False)
    End Sub

    ''' <summary>
    ''' Fixed-end allocation. The number of days from start to end is compared with the length of
    ''' the first billing month. For example, with a start of 10 Jan the first month ends 9 Feb, a
    ''' 30-day span. An end of 25 Jan (15 days) gives one short allocation, 10 Jan to 25 Jan. An end
    ''' of 9 Feb gives exactly the first month. An end of 30 Apr gives the first month plus an
    ''' allocation from 10 Feb to 30 Apr.
    ''' </summary>
    Private Sub AddExtensionAllocation(ByVal ExtItem As AvailableItem, ByVal PrimaryContact As OTIISSystemLib.Contact, ByVal Extension As OTIISSystemLib.Extension, ByVal ExtStartDate As Date, ByVal ExtEndDate As Date, ByVal ExtPrice As Decimal, ByVal AcceptMarkUp As Boolean)

        ' The in-use check is repeated here, so this overload does not depend on its caller having
        ' checked.
        If Extension.IsInUse Then
            OTIISMessageBox.Show("This extension is already in use", "Cannot allocate extension", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        If ExtEndDate.Subtract(ExtStartDate).Days < ExtStartDate.AddMonths(1).AddDays(-1).Subtract(ExtStartDate).Days Then
            CurrentSite.AllocateExtension(ExtItem, PrimaryContact, Extension, ExtStartDate, ExtEndDate, ExtPrice, String.Empty, AcceptMarkUp _
                                            , False, False)

        ElseIf ExtEndDate.Subtract(ExtStartDate).Days = ExtStartDate.AddMonths(1).AddDays(-1).Subtract(ExtStartDate).Days Then
            CurrentSite.AllocateExtensionForFirstMonth(ExtItem, PrimaryContact, Extension, ExtStartDate, ExtPrice, String.Empty, False _
                                                       , False)


        Else
            CurrentSite.AllocateExtensionForFirstMonth(ExtItem, PrimaryContact, Extension, ExtStartDate, ExtPrice, String.Empty, False _
                                                   , False)

            CurrentSite.AllocateExtension(ExtItem, PrimaryContact, Extension, ExtStartDate.AddMonths(1), ExtEndDate, ExtPrice, String.Empty, AcceptMarkUp _
                                            , False, False)
        End If

    End Sub

#End Region

#Region "VLAN Allocation - Smart Office"

    Private ReadOnly Property SmartOfficeStart() As Date
        Get
            Return dtpSmartOfficeStart.Value.Date
        End Get
    End Property

    Private ReadOnly Property SmartOfficeEnd() As Date
        Get
            Return dtpSmartOfficeEnd.Value.Date
        End Get
    End Property

    ''' <summary>
    ''' Val and CType turn non-numeric text into a price of 0 rather than raising an error.
    ''' SmartOfficeListPrice behaves the same way.
    ''' </summary>
    Private ReadOnly Property SmartOfficePrice() As Decimal
        Get
            Return CType(Val(txtPrice.Text.Trim), Decimal)
        End Get
    End Property

    Private ReadOnly Property SmartOfficeListPrice() As Decimal
        Get
            Return CType(Val(txtListPrice.Text.Trim), Decimal)
        End Get
    End Property

    ''' <summary>
    ''' Adds up Qty for every SmartOffice item in the whole proposed list, and the total is
    ''' recomputed on each read. For example, entries of 2 and 3 smart office connections plus 1 VPN
    ''' give 5 here and 1 from VPNConnection. These list-wide totals are passed into every
    ''' AddSmartOffice call, not just each entry's own quantity.
    ''' </summary>
    Private ReadOnly Property NoOfConnection() As Integer
        Get
            Dim Qty As Integer = 0
            For Each VLANAlloc As ProposedVLANAllocation In _SmartOfficeAllocList
                If VLANAlloc.GetItem.ItemType = OTIISItemType.SmartOffice Then
                    Qty += VLANAlloc.Qty
                End If
            Next

            Return Qty
        End Get
    End Property

    Private ReadOnly Property VPNConnection() As Integer
        Get
            Dim Qty As Integer = 0
            For Each VLANAlloc As ProposedVLANAllocation In _SmartOfficeAllocList
                If VLANAlloc.GetItem.ItemType = OTIISItemType.VPN Then
                    Qty += VLANAlloc.Qty
                End If
            Next

            Return Qty
        End Get
    End Property

    Private ReadOnly Property QtyForSmartOffice() As Integer
        Get
            ' Val ignores trailing non-numeric text, and CInt rounds any fraction to the nearest
            ' integer, with halves going to the even number.
            Return CInt(Val(txtQty.Text))
        End Get
    End Property

    ''' <summary>
    ''' Only runs while the smart office panel is enabled and txtVLAN names a VLAN the site can
    ''' find; otherwise it does nothing. Each proposed allocation is added, and then the connection
    ''' totals are written onto the VLAN's active record. If an exception occurs, the allocations
    ''' already added stay, the totals are not updated, and a message is shown.
    ''' </summary>
    Private Sub UpdateSmartOffice()

        If pSmartOffice.Enabled Then

            Dim VLAN As OTIISSystemLib.VLAN = CurrentSite.GetVLAN(txtVLAN.Text.Trim)
            If VLAN Is Nothing Then Exit Sub


            Try
                For Each VLANAlloc As ProposedVLANAllocation In _SmartOfficeAllocList
                    AddSmartOffice(VLANAlloc)
                Next

                UpdateNoOfConnection(VLAN.GetActiveVLAN)

            Catch ex As Exception

                OTIISMessageBox.Show(ex.Message, "Failed to allocate VLAN", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            End Try

        End If
    End Sub


    ''' <summary>
    ''' Uses the same first-month split as the fixed-end extension overload. The charged price comes
    ''' from the allocation, and the list price is the item's current price. First-month records are
    ''' not passed AcceptMarkUp; only the ongoing or fixed-end connection records are.
    ''' </summary>
    Private Sub AddSmartOffice(ByVal VLANAlloc As ProposedVLANAllocation)

        Dim VLAN As OTIISSystemLib.VLAN = VLANAlloc.GetVLAN
        Dim AvailableItem As AvailableItem = VLANAlloc.GetItem
        Dim StartDate As Date = VLANAlloc.StartDate

        If VLANAlloc.IsCurrent Then
            _Client.AddSmartOfficeForFirstMonth(VLAN, AvailableItem, StartDate, VLANAlloc.Price, AvailableItem.CurrentPrice(0), VLANAlloc.Qty, NoOfConnection, VPNConnection, NoteForFirstMonth)
            _Client.AddSmartOfficeConnection(VLAN, AvailableItem, StartDate.AddMonths(1), VLANAlloc.Price, AvailableItem.CurrentPrice(0), VLANAlloc.Qty, NoOfConnection, VPNConnection, "", VLANAlloc.AcceptMarkUp)

        Else
            Dim EndDate As Date = CDate(VLANAlloc.EndDate)

            ' For example, with a start of 1 Mar the first month ends 31 Mar, a 30-day span. An
            ' end of 20 Mar (19 days) takes this single-connection branch, and an end of exactly
            ' 31 Mar takes the next one.
            If EndDate.Subtract(StartDate).Days < StartDate.AddMonths(1).AddDays(-1).Subtract(StartDate).Days Then
                _Client.AddSmartOfficeConnection(VLAN, AvailableItem, StartDate, EndDate, VLANAlloc.Price, AvailableItem.CurrentPrice(0), VLANAlloc.Qty, NoOfConnection, VPNConnection, "", VLANAlloc.AcceptMarkUp)

            ElseIf EndDate.Subtract(StartDate).Days = StartDate.AddMonths(1).AddDays(-1).Subtract(StartDate).Days Then
                _Client.AddSmartOfficeForFirstMonth(VLAN, AvailableItem, StartDate, VLANAlloc.Price, AvailableItem.CurrentPrice(0), VLANAlloc.Qty, NoOfConnection, VPNConnection, NoteForFirstMonth)

            Else
                _Client.AddSmartOfficeForFirstMonth(VLAN, AvailableItem, StartDate, VLANAlloc.Price, AvailableItem.CurrentPrice(0), VLANAlloc.Qty, NoOfConnection, VPNConnection, NoteForFirstMonth)
                _Client.AddSmartOfficeConnection(VLAN, AvailableItem, StartDate.AddMonths(1), EndDate, VLANAlloc.Price, AvailableItem.CurrentPrice(0), VLANAlloc.Qty, NoOfConnection, VPNConnection, "", VLANAlloc.AcceptMarkUp)

            End If
        End If

    End Sub

    Private Sub UpdateNoOfConnection(ByVal ActiveVLAN As ActiveVLAN)
        ' If there is no active VLAN record, the totals are simply not stored.
        If Not ActiveVLAN Is Nothing Then
            ActiveVLAN.NoOfStandardConnection = NoOfConnection
            ActiveVLAN.NoOfVPNConnection = VPNConnection
        End If
    End Sub

    ''' <summary>
    ''' Hands the proposed list to the allocation list form and disposes of that form as soon as the
    ''' call returns. The labels and controls are then refreshed from the list's current contents.
    ''' </summary>
    Private Sub btnViewSmartOfficeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewSmartOfficeList.Click
        Dim VLANAllocList As New frmVLANAllocationList

        VLANAllocList.ShowVLANAllocationList(_SmartOfficeAllocList)
        VLANAllocList.Dispose()

        lblNoOfSmartOffice.Text = "No of Smart Office: " & NoOfConnection
        lblNoOfVPN.Text = "No of VPN: " & VPNConnection
        btnViewSmartOfficeList.Visible = _SmartOfficeAllocList.Count > 0
        ' txtVLAN and its search button are locked while the list has entries, so the VLAN looked
        ' up in UpdateSmartOffice stays the one the entries were made against.
        txtVLAN.Enabled = _SmartOfficeAllocList.Count = 0
        btnSearchVLAN.Enabled = _SmartOfficeAllocList.Count = 0

    End Sub

#End Region

#Region "Create Hottdesk Membership"

    ''' <summary>
    ''' Virtual office clients start the hot desk schedule on VirtualStartDate, so it lines up with
    ''' their membership. In-house clients and any other type use StartDate.
    ''' </summary>
    Private ReadOnly Property HottdeskStartDate() As Date
        Get
            Select Case SelectedClientType.ID
                Case OTIISClientType.ClientInHouse
                    Return StartDate
                Case OTIISClientType.ClientWithVirtualOffice
                    Return VirtualStartDate
                Case Else
                    Return StartDate
            End Select
        End Get
    End Property

    Private ReadOnly Property HottdeskListPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtHottdeskListPrice.Text)
        End Get
    End Property

    Private ReadOnly Property HottdeskPrice() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(txtHottdeskPrice.Text)
        End Get
    End Property

    Private Sub CreateAllHottdeskAllocation()
        CreateHottdeskPacakge()
    End Sub

    ''' <summary>
    ''' Hot desk version of the manual discount schedule, using the same month count and
    ''' DiscountRate as the virtual office. Records are attached to the primary contact. Only the
    ''' first discounted record passes True. For example, 2 months with a start of 1 May and a rate
    ''' of 0.5 give 1 May to 31 May at half price, 1 Jun to 30 Jun at half price, and full price
    ''' from 1 Jul. A count below 1 writes nothing.
    ''' </summary>
    Private Sub GenerateHottdeskV2MembershipManually()
        Dim DiscountMonth As Integer = CInt(Val(cboDiscountMonth.SelectedItem))
        Select Case DiscountMonth

            Case 1
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate, HottdeskStartDate.AddMonths(1).AddDays(-1), HottdeskPrice * DiscountRate, True)
                _Client.GetPrimaryContact().AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate.AddMonths(1), HottdeskPrice)

            Case 2
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate, HottdeskStartDate.AddMonths(1).AddDays(-1), HottdeskPrice * DiscountRate, True)
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate.AddMonths(1), HottdeskStartDate.AddMonths(2).AddDays(-1), HottdeskPrice * DiscountRate, False)
                _Client.GetPrimaryContact().AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate.AddMonths(2), HottdeskPrice)

            Case Is >= 3
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate, HottdeskStartDate.AddMonths(1).AddDays(-1), HottdeskPrice * DiscountRate, True)
                ' Here the discounted middle period ends as in the virtual office schedule.
                ' With 3 months and a start on the 1st, the first period covers month 1, the
                ' second covers months 2 and 3, and full price starts at month 4.
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate.AddMonths(1), HottdeskStartDate.AddMonths(DiscountMonth).AddDays(-1), HottdeskPrice * DiscountRate, False)
                _Client.GetPrimaryContact().AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate.AddMonths(DiscountMonth).Date, HottdeskPrice)

        End Select
    End Sub

    ''' <summary>
    ''' If the site has no hot desk package, the method warns and writes nothing. When
    ''' chkApplyVODeal is unchecked, a single full-price package starts on HottdeskStartDate,
    ''' whatever discount was chosen. Otherwise, it follows the same discount cases as the virtual
    ''' office.
    ''' </summary>
    Private Sub CreateHottdeskPacakge()
        If MyHottdeskPackage Is Nothing Then
            OTIISMessageBox.Show("No Package Information found in the current site. " & _
                                 "Hottdesk Membership charge will not be set up", "Hottdesk Package Not Found", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        If Not chkApplyVODeal.Checked Then
            _Client.GetPrimaryContact.AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate, HottdeskPrice)
            Exit Sub
        End If

        Select Case _SelectedDiscountType

            Case DiscountType.FirstMonthFree
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate, HottdeskStartDate.AddMonths(1).AddDays(-1).Date, 0, True)
                _Client.GetPrimaryContact().AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate.AddMonths(1), HottdeskPrice)

            Case DiscountType.FirstMonthHalf
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate, HottdeskStartDate.AddMonths(1).AddDays(-1).Date, HottdeskPrice * 0.5, True)
                _Client.GetPrimaryContact().AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate.AddMonths(1), HottdeskPrice)

            Case DiscountType.FirstTwoMonthFree
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate, HottdeskStartDate.AddMonths(1).AddDays(-1), 0, True)
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate.AddMonths(1), HottdeskStartDate.AddMonths(2).AddDays(-1), 0, False)
                _Client.GetPrimaryContact().AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate.AddMonths(2), HottdeskPrice)

            Case DiscountType.FirstTwoMonthHalf
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate, HottdeskStartDate.AddMonths(1).AddDays(-1), HottdeskPrice * 0.5, True)
                _Client.GetPrimaryContact().AddHottdeskClientPackage(MyHottdeskPackage, HottdeskStartDate.AddMonths(1), HottdeskStartDate.AddMonths(2).AddDays(-1), HottdeskPrice * 0.5, False)
                _Client.GetPrimaryContact().AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate.AddMonths(2), HottdeskPrice)

            Case DiscountType.NoDiscount
                ' Unlike the virtual office NoDiscount case, there is no separate first-month
                ' record here; one open-ended package starts on the start date.
                _Client.GetPrimaryContact.AddHottdeskClientPackageActive(MyHottdeskPackage, HottdeskStartDate, HottdeskPrice)

            Case DiscountType.DefineManually
                GenerateHottdeskV2MembershipManually()
        End Select
    End Sub

#End Region

End Class
