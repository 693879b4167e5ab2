' Fills and recalculates the enquiry book form. ShowAdd prepares a blank enquiry and opens it
' modally with only the enquiry detail tabs. ShowEdit copies a stored enquiry into the controls
' and opens it non-modally with the package, deal and guarantor pages loaded. Every loader and
' handler reads CurrentMode and the shared _EnquiryBook, so both must be set before any Load call.
' The deal page splits a month duration into up to three periods, each with a month count and a
' whole-number percentage rate. Changes to periods, rates, option, duration or furniture counts
' all funnel into LoadTotalPackageCost, which rewrites the sizes, both package totals and the
' rounded total for the chosen option.
Imports VelveTia.Globals
Imports System.Windows.forms
Imports OTIISSystemLib
Imports OTIISSystemLib.Utilities

Partial Public Class frmEnquiryBook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first deal period's month count. Val reads only the leading number, so an empty box
    ''' gives 0 and "12 months" gives 12. CInt then rounds fractions, so "7.6" becomes 8. The other
    ''' count properties below parse their boxes the same way.
    ''' </summary>
    Private ReadOnly Property DealMonth1() As Integer
        Get
            Return CInt(Val(txtFirst.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property DealMonth2() As Integer
        Get
            Return CInt(Val(txtSecond.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property DealMonth3() As Integer
        Get
            Return CInt(Val(txtThird.Text.Trim))
        End Get
    End Property
    ''' <summary>
    ''' The first period's rate as a whole percentage, such as 80 for 80% of the rent. LoadBreadDown
    ''' writes it from the stored fraction multiplied by 100.
    ''' </summary>
    Private ReadOnly Property DealRate1() As Integer
        Get
            Return CInt(Val(txtDeal1.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property DealRate2() As Integer
        Get
            Return CInt(Val(txtDeal2.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property DealRate3() As Integer
        Get
            Return CInt(Val(txtDeal3.Text.Trim))
        End Get
    End Property
    ''' <summary>
    ''' The list rent typed for option 1 or 2. Any other option number, including 0 when cboOption
    ''' has no selection, yields 0.
    ''' </summary>
    Private ReadOnly Property TotalListRent(ByVal OptionNo As Integer) As Decimal
        Get
            If OptionNo = 1 Then Return CDec(Val(txtRent1.Text.Trim))
            If OptionNo = 2 Then Return CDec(Val(txtRent2.Text.Trim))

            Return 0
        End Get
    End Property
    Private ReadOnly Property NoOfHottdesk() As Integer
        Get
            Return CInt(Val(txtNoOfHottdesk.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property NoOfSmartOffice() As Integer
        Get
            Return CInt(Val(txtSmartOffice.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property NoOfPhoneConnection() As Integer
        Get
            Return CInt(Val(txtExtension.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property NoOfVisitorChair() As Integer
        Get
            Return CInt(Val(txtVisitorChair.Text.Trim))
        End Get
    End Property

    Private ReadOnly Property NoOfExecutiveChair() As Integer
        Get
            Return CInt(Val(txtChairs.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property NoOfExecutiveDesk() As Integer
        Get
            Return CInt(Val(txtSuiteDesk.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property NoOfFilingCabinet() As Integer
        Get
            Return CInt(Val(txtCabinet.Text.Trim))
        End Get
    End Property
    Private ReadOnly Property NoOfPeople() As Integer
        Get
            Return CInt(Val(txtNoOfPeople.Text))
        End Get
    End Property


#Region "ShowAdd"
    ''' <summary>
    ''' Mode and a fresh enquiry object are set first because each Load* call below branches on
    ''' CurrentMode and reads _EnquiryBook.
    ''' </summary>
    Friend Sub ShowAdd()

        CurrentMode = Mode.Add

        _EnquiryBook = CurrentSite.GetNewEnquiryBookObject

        txtTitle.Text = String.Empty
        txtFirstname.Text = String.Empty
        txtLastname.Text = String.Empty
        txtAltFirstname.Text = String.Empty
        txtAltLastname.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtAltCompanyName.Text = String.Empty
        DTStartDate.Value = OTIISServerTime
        DTEnquiryDate.Value = OTIISServerTime
        txtAddressLine1.Text = String.Empty
        txtAddressLine2.Text = String.Empty
        txtAddressLine3.Text = String.Empty
        txtAltAddressLine1.Text = String.Empty
        txtAltAddressLine2.Text = String.Empty
        txtAltAddressLine3.Text = String.Empty
        txtPostCode.Text = String.Empty
        txtReferedBy.Text = String.Empty
        txtAd.Text = String.Empty
        txtAgent.Text = String.Empty
        txtPosition.Text = String.Empty
        txtPhone.Text = String.Empty
        txtFax.Text = String.Empty
        txtMobile.Text = String.Empty
        txtWebAddress.Text = String.Empty
        txtEmail.Text = String.Empty
        txtNoOfPeople.Text = "1"
        txtNote.Text = String.Empty
        txtFilePath.Text = String.Empty
        ' In Add mode these loaders select the first entry, the placeholder for business type, and
        ' the site's own type for enquiry type.
        LoadEnquirySource()
        LoadSiteType()
        LoadEnquiryStatus()
        LoadBusinessType()

        theView = _EnquiryBook.GetAllFollowUpItem
        dgFollowUpItem.DataSource = theView

        StatusBarPanel1.Text = "Enter Enquiry Details"

        ' A new enquiry shows only the enquiry details and follow-up pages. The service pack,
        ' guarantor, image, deal and suite pages are taken out of the tab control.
        TabControl1.TabPages.Remove(tbpServicePack)
        TabControl1.TabPages.Remove(tbpGuarantor)
        TabControl1.TabPages.Remove(tbpImage)
        TabControl1.TabPages.Remove(tbpDeal)
        TabControl1.TabPages.Remove(tbpSuite)


        TabControl1.SelectedTab = tbpEnquiry
        txtFirstname.Focus()
        ' ShowDialog is modal, so ShowAdd does not return until the form closes.
        Me.ShowDialog()
    End Sub
#End Region

#Region "ShowEdit "
    ''' <summary>
    ''' Loads a stored enquiry into every page and shows the form non-modally, so control returns to
    ''' the caller immediately.
    ''' </summary>
    Friend Sub ShowEdit(ByVal EnquiryBook As EnquiryBook)
        CurrentMode = Mode.Edit
        _EnquiryBook = EnquiryBook

        txtFirstname.Text = _EnquiryBook.FirstName
        txtLastname.Text = _EnquiryBook.LastName
        txtAltFirstname.Text = _EnquiryBook.AltFirstname
        txtAltLastname.Text = _EnquiryBook.AltLastname
        txtCompanyName.Text = _EnquiryBook.CompanyName
        txtAltCompanyName.Text = _EnquiryBook.AltCompanyName
        DTStartDate.Value = _EnquiryBook.ApproxStartDate
        DTEnquiryDate.Value = _EnquiryBook.EnquiryDate
        txtAddressLine1.Text = _EnquiryBook.AddressLine1
        txtAddressLine2.Text = _EnquiryBook.AddressLine2
        txtAddressLine3.Text = _EnquiryBook.AddressLine3
        txtAltAddressLine1.Text = _EnquiryBook.AltAddressLine1
        txtAltAddressLine2.Text = _EnquiryBook.AltAddressLine2
        txtAltAddressLine3.Text = _EnquiryBook.AltAddressLine3

        txtPostCode.Text = _EnquiryBook.PostCode
        txtReferedBy.Text = _EnquiryBook.ReferredBy
        txtAd.Text = _EnquiryBook.Ad
        txtTitle.Text = _EnquiryBook.Title
        txtAgent.Text = _EnquiryBook.Agent
        txtPosition.Text = _EnquiryBook.Position
        txtPhone.Text = _EnquiryBook.Phone
        txtFax.Text = _EnquiryBook.Fax
        txtMobile.Text = _EnquiryBook.Mobile
        txtWebAddress.Text = _EnquiryBook.WebAddress
        txtEmail.Text = _EnquiryBook.Email
        txtNoOfPeople.Text = _EnquiryBook.NoOfPeople.ToString
        txtNote.Text = _EnquiryBook.Note
        txtTitle.Text = _EnquiryBook.Title
        txtFilePath.Text = String.Empty

        ' Mode must already be Edit so these loaders pick the entries matching the stored enquiry
        ' instead of the defaults.
        LoadEnquirySource()
        LoadSiteType()
        LoadEnquiryStatus()
        LoadBusinessType()
        txtCommencementDate.Text = _EnquiryBook.ApproxStartDate.ToLongDateString()
        theView = _EnquiryBook.GetAllFollowUpItem
        LoadTotalPackage()
        LoadDealPage()
        LoadGuarantor()
        dgFollowUpItem.DataSource = theView
        StatusBarPanel1.Text = "Enter Enquiry Details"
        ' These handlers are attached only after the pages are filled. This way, setting
        ' cboBreakDown during LoadBreadDown does not run LoadDealDefault and overwrite the stored
        ' deal months and rates.
        AddHandler txtNoOfPeople.TextChanged, AddressOf txtNoOfPeople_TextChanged
        AddHandler cboBreakDown.SelectedIndexChanged, AddressOf cboBreakDown_SelectedIndexChanged

        Me.Show()

        ' A negative reference number marks an enquiry that has not been saved. The title says so,
        ' and the add and select buttons stay disabled.
        If _EnquiryBook.EnquiryRefNo < 0 Then
            Me.Text = "O.T.I.I.S -Enquiry Reference No: -Not Saved -"
            btnAdd.Enabled = False
            btnSelect.Enabled = False

        Else
            Me.Text = "O.T.I.I.S -Enquiry Reference No: " & _EnquiryBook.EnquiryRefNo & " -"
        End If

        TabControl1.SelectedTab = tbpEnquiry
        txtFirstname.Focus()

    End Sub

#End Region

#Region "LoadCombo"

    ''' <summary>
    ''' Combo index 0 is the "- Please select -" placeholder, so entry n maps to BusinessTypeList
    ''' item n - 1; index 3 reads list item 2. With the placeholder or no selection the result is
    ''' -1.
    ''' </summary>
    Private ReadOnly Property SelectedIndustryID() As Integer
        Get
            If cboBusinessType.SelectedIndex > 0 Then
                Return CType(theSystem.BusinessTypeList(cboBusinessType.SelectedIndex - 1), OTIISSystemLib.BusinesssType).IndustryID
            Else
                Return -1
            End If
        End Get
    End Property

    Private Sub LoadBusinessType()
        Dim i As Integer
        Dim SelectedIndex As Integer = -1
        SelectedIndex = -1

        cboBusinessType.Items.Clear()
        cboBusinessType.Items.Add("- Please select -")

        ' The counter is incremented after each add, so it equals that description's combo index,
        ' offset by one for the placeholder. If several types share the enquiry's IndustryID, the
        ' last one wins.
        For Each BusinessType As OTIISSystemLib.BusinesssType In theSystem.BusinessTypeList
            cboBusinessType.Items.Add(BusinessType.Description)
            i += 1
            If CurrentMode = Mode.Edit AndAlso _EnquiryBook.TypeOfBusiness = BusinessType.IndustryID Then
                SelectedIndex = i
            End If
        Next

        ' In Edit mode with no matching type, SelectedIndex stays -1 and nothing is selected. Add
        ' mode always shows the placeholder.
        If CurrentMode = Mode.Edit Then
            cboBusinessType.SelectedIndex = SelectedIndex
        Else
            cboBusinessType.SelectedIndex = 0
        End If
    End Sub

    Private Sub LoadEnquirySource()
        Dim i As Integer
        Dim SelectedIndex As Integer
        cboEnquirySource.Items.Clear()

        ' SelectedIndex starts at the Integer default of 0, so an edited enquiry whose source
        ' matches no entry shows the first source.
        For i = 0 To theSystem.EnquirySourceCount - 1
            Dim EnquirySource As EnquirySource = theSystem.GetEnquirySource(i)
            cboEnquirySource.Items.Add(EnquirySource.Description)

            If CurrentMode = Mode.Edit AndAlso _EnquiryBook.EnquirySource.EnquirySource = EnquirySource.EnquirySource Then
                SelectedIndex = i
            End If

        Next

        If CurrentMode = Mode.Edit Then
            cboEnquirySource.SelectedIndex = SelectedIndex
        Else
            If cboEnquirySource.Items.Count > 0 Then cboEnquirySource.SelectedIndex = 0
        End If

    End Sub

    Private Sub LoadSiteType()
        Dim i As Integer
        Dim SelectedIndex As Integer
        cboEnquiryType.Items.Clear()

        ' Edit selects the enquiry's stored site type; Add selects the current site's type. Either
        ' falls back to the first entry when nothing matches.
        For i = 0 To theSystem.SiteTypeCount - 1
            Dim SiteType As SiteType = theSystem.GetSiteType(i)
            cboEnquiryType.Items.Add(SiteType.Description)

            If CurrentMode = Mode.Edit Then
                If _EnquiryBook.EnquiryType.SiteTypeID = SiteType.SiteTypeID Then
                    SelectedIndex = i
                End If
            ElseIf CurrentMode = Mode.Add Then
                If CurrentSite.SiteType.SiteTypeID = SiteType.SiteTypeID Then
                    SelectedIndex = i
                End If

            End If

        Next

        If CurrentMode = Mode.Edit Then
            cboEnquiryType.SelectedIndex = SelectedIndex
        Else
            If cboEnquiryType.Items.Count > 0 Then cboEnquiryType.SelectedIndex = SelectedIndex
        End If
    End Sub

    Private Sub LoadEnquiryStatus()

        Dim i As Integer
        Dim SelectedIndex As Integer
        cboEnquiryStatus.Items.Clear()

        For i = 0 To theSystem.EnquiryStatusCount - 1
            Dim EnquiryStatus As EnquiryStatus = theSystem.GetEnquiryStatus(i)
            cboEnquiryStatus.Items.Add(EnquiryStatus.Description)

            If CurrentMode = Mode.Edit AndAlso _EnquiryBook.EnquiryStatus.EnquiryStatus = EnquiryStatus.EnquiryStatus Then
                SelectedIndex = i
            End If

        Next

        If CurrentMode = Mode.Edit Then
            cboEnquiryStatus.SelectedIndex = SelectedIndex
        Else
            If cboEnquiryStatus.Items.Count > 0 Then cboEnquiryStatus.SelectedIndex = 0
        End If
    End Sub


    ''' <summary>
    ''' These Validated handlers steer focus through a short path: title, first name, then last name
    ''' and phone in Add mode, or alternate first name in Edit mode. Add mode then moves from phone
    ''' to OK.
    ''' </summary>
    Private Sub txtPhone_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If CurrentMode = Mode.Add Then btnOK.Focus()

    End Sub
    Private Sub txtTitle_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTitle.Validated
        txtFirstname.Focus()
    End Sub

    Private Sub txtFirstname_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirstname.Validated
        If CurrentMode = Mode.Edit Then
            txtAltFirstname.Focus()
        Else
            txtLastname.Focus()

        End If
    End Sub
    Private Sub txtLastname_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLastname.Validated
        If CurrentMode = Mode.Add Then txtPhone.Focus()

    End Sub

#End Region

#Region "TotalPackage"
    ''' <summary>
    ''' Add mode seeds each furniture count from the number of selected suites, with two visitor
    ''' chairs per suite; 3 suites give 3 cabinets, desks and chairs and 6 visitor chairs. Edit mode
    ''' copies the stored prices, capacities, counts and amortised totals.
    ''' </summary>
    Private Sub LoadTotalPackage()
        If CurrentMode = Mode.Add Then

            txtRent1.Text = "0"
            txtRent2.Text = "0"
            txtRentWithDeal1.Text = "0"
            txtRentWithDeal2.Text = "0"
            txtSize1.Text = String.Empty
            txtSize2.Text = String.Empty
            txtDesc1.Text = String.Empty
            txtDesc2.Text = String.Empty
            txtPackageTotal1.Text = "0"
            txtPackageTotal2.Text = "0"
            txtCabinet.Text = _EnquiryBook.NoOfSelectedSuite.ToString
            txtVisitorChair.Text = CStr(_EnquiryBook.NoOfSelectedSuite * 2)
            txtSuiteDesk.Text = _EnquiryBook.NoOfSelectedSuite.ToString
            txtChairs.Text = _EnquiryBook.NoOfSelectedSuite.ToString
            txtNoOfHottdesk.Text = _EnquiryBook.NoOfSelectedSuite.ToString
            txtExtension.Text = _EnquiryBook.NoOfSelectedSuite.ToString
            txtSmartOffice.Text = _EnquiryBook.NoOfSelectedSuite.ToString

        ElseIf CurrentMode = Mode.Edit Then
            txtRent1.Text = CStr(_EnquiryBook.RentListPrice1)
            txtRent2.Text = CStr(_EnquiryBook.RentListPrice2)

            txtRentWithDeal1.Text = CStr(_EnquiryBook.RentCostPerMonth1)
            txtRentWithDeal2.Text = CStr(_EnquiryBook.RentCostPerMonth2)
            txtSize1.Text = CStr(_EnquiryBook.TotalCapacity1)
            txtSize2.Text = CStr(_EnquiryBook.TotalCapacity2)
            txtChairs.Text = CStr(_EnquiryBook.NoOfExecutiveChair)
            txtSuiteDesk.Text = CStr(_EnquiryBook.NoOfExecutiveDesk)
            txtCabinet.Text = CStr(_EnquiryBook.NoOfCabinet)
            txtVisitorChair.Text = CStr(_EnquiryBook.NoOfVisitorChair)
            txtSmartOffice.Text = CStr(_EnquiryBook.NoOfSmartOffice)
            txtNoOfHottdesk.Text = CStr(_EnquiryBook.NoOfHottdesk)
            txtExtension.Text = CStr(_EnquiryBook.NoOfExtension)
            txtPackageTotal1.Text = CStr(_EnquiryBook.GetTotalAmortisedCost(1))
            txtPackageTotal2.Text = CStr(_EnquiryBook.GetTotalAmortisedCost(2))
            txtDesc1.Text = _EnquiryBook.Description1
            txtDesc2.Text = _EnquiryBook.Description2
        End If


        ' The suite grid is bound to a fresh view in both modes.
        theSuiteSelectionView = _EnquiryBook.GetAllSuiteSelection
        dgSuiteSelection.DataSource = theSuiteSelectionView

    End Sub
    ''' <summary>
    ''' Leaving any of these six furniture boxes recalculates the package totals. Hot desks are not
    ''' in this list.
    ''' </summary>
    Private Sub txtNoOfField_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
   txtSmartOffice.Validated, txtSuiteDesk.Validated, txtVisitorChair.Validated, txtChairs.Validated, txtCabinet.Validated, txtExtension.Validated

        LoadTotalPackageCost()

    End Sub
    Private Sub dgSuiteSelection_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSuiteSelection.CurrentCellChanged
        ' Selects the whole current row whenever the current cell moves. CurrentRowIndex is -1
        ' when the grid has no current row.
        If dgSuiteSelection.CurrentRowIndex > -1 Then dgSuiteSelection.Select(dgSuiteSelection.CurrentRowIndex)

    End Sub

    ''' <summary>
    ''' Mirrors the Edit branch of LoadTotalPackage without the descriptions or grid binding.
    ''' </summary>
    Private Sub LoadPackage()
        txtRent1.Text = CStr(_EnquiryBook.RentListPrice1)
        txtRent2.Text = CStr(_EnquiryBook.RentListPrice2)
        txtRentWithDeal1.Text = CStr(_EnquiryBook.RentCostPerMonth1)
        txtRentWithDeal2.Text = CStr(_EnquiryBook.RentCostPerMonth2)
        txtSize1.Text = CStr(_EnquiryBook.TotalCapacity1)
        txtSize2.Text = CStr(_EnquiryBook.TotalCapacity2)
        txtChairs.Text = CStr(_EnquiryBook.NoOfExecutiveChair)
        txtSuiteDesk.Text = CStr(_EnquiryBook.NoOfExecutiveDesk)
        txtCabinet.Text = CStr(_EnquiryBook.NoOfCabinet)
        txtVisitorChair.Text = CStr(_EnquiryBook.NoOfVisitorChair)
        txtSmartOffice.Text = CStr(_EnquiryBook.NoOfSmartOffice)

        txtNoOfHottdesk.Text = CStr(_EnquiryBook.NoOfHottdesk)
        txtExtension.Text = CStr(_EnquiryBook.NoOfExtension)
        txtPackageTotal1.Text = CStr(_EnquiryBook.GetTotalAmortisedCost(1))
        txtPackageTotal2.Text = CStr(_EnquiryBook.GetTotalAmortisedCost(2))
    End Sub
    Private Sub btnAddSuiteSelection_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddSuiteSelection.Click
        Dim frmEnquirySuite As New frmEnquirySuite
        frmEnquirySuite.ShowSuiteSelection(_EnquiryBook)
        ' The view is fetched again after the suite form call, so the grid and rent boxes are
        ' rebuilt from the enquiry's current state before totals are recomputed.
        theSuiteSelectionView = _EnquiryBook.GetAllSuiteSelection
        dgSuiteSelection.DataSource = theSuiteSelectionView
        Call LoadRentPerMonth()
        Call LoadTotalPackageCost()
    End Sub
    Private Sub LoadRentPerMonth()


        txtRentWithDeal1.Text = CStr(_EnquiryBook.RentCostPerMonth1)
        txtRentWithDeal2.Text = CStr(_EnquiryBook.RentCostPerMonth2)
        txtRent1.Text = CStr(_EnquiryBook.RentListPrice1)
        txtRent2.Text = CStr(_EnquiryBook.RentListPrice2)

    End Sub
#End Region

#Region "Deal "
    ''' <summary>
    ''' Writes defaults of 100% rates and a single 12-month period before the loaders run. The order
    ''' of the loaders matters. LoadOption gives cboOption a selection, which LoadTotalPackageCost
    ''' needs. Selecting a month in LoadMonthDuration fires cboMonth_SelectedIndexChanged, which
    ''' resets the periods. LoadBreadDown runs last so the stored deal periods overwrite those
    ''' resets.
    ''' </summary>
    Private Sub LoadDealPage()
        txtDeal1.Text = CStr(100)
        txtDeal2.Text = CStr(100)
        txtDeal3.Text = CStr(100)

        txtFirst.Text = CStr(12)
        txtSecond.Text = CStr(0)
        txtThird.Text = CStr(0)
        LoadOption()
        LoadMonthDuration()
        LoadBreadDown()
        LoadTotalPackageCost()

    End Sub

    ''' <summary>
    ''' Maps combo index 0 to option 1 (external) and 1 to option 2 (internal). No selection gives
    ''' 0.
    ''' </summary>
    Private ReadOnly Property OptionNo() As Integer
        Get
            Return cboOption.SelectedIndex + 1
        End Get
    End Property


    Private Sub LoadOption()
        cboOption.Items.Clear()
        cboOption.Items.Add("1 - External View -")
        cboOption.Items.Add("2 - Internal View -")
        cboOption.SelectedIndex = 0
        ' Any DefaultOptionNo other than 2 leaves option 1 selected.
        If _EnquiryBook.DefaultOptionNo = 2 Then cboOption.SelectedIndex = 1
    End Sub

    Private Sub cboOption_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOption.SelectedIndexChanged
        LoadTotalPackageCost()
    End Sub

    Private ReadOnly Property MonthDuration() As Integer
        Get
            Return CInt(Val(cboMonth.SelectedItem))
        End Get
    End Property
    ''' <summary>
    ''' Offers durations of 1 to 12 months and selects the stored TotalMonth. TotalMonth 6 selects
    ''' index 5. A TotalMonth outside 1 to 12, such as 0 or 18, falls back to index 11, which is 12
    ''' months.
    ''' </summary>
    Private Sub LoadMonthDuration()

        Dim i As Integer
        Dim SelectedIndex As Integer
        SelectedIndex = -1
        cboMonth.Items.Clear()
        For i = 1 To 12
            cboMonth.Items.Add(i)
            If i = _EnquiryBook.TotalMonth Then
                SelectedIndex = i - 1
            End If
        Next
        If cboMonth.Items.Count > 0 Then
            If SelectedIndex > -1 Then
                cboMonth.SelectedIndex = SelectedIndex
            Else
                cboMonth.SelectedIndex = 11
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new duration puts every month into the first period with the others at 0. LoadDealDefault
    ''' then re-splits it according to the current breakdown.
    ''' </summary>
    Private Sub cboMonth_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth.SelectedIndexChanged
        txtFirst.Text = CStr(MonthDuration)
        txtSecond.Text = CStr(0)
        txtThird.Text = CStr(0)
        LoadDealDefault()
        LoadTotalPackageCost()

    End Sub


    ''' <summary>
    ''' Fills the breakdown choices from 1 to MAXBREAKDOWN. The second and third periods start
    ''' disabled and are enabled only when a stored deal exists for them. Stored rates are fractions
    ''' shown as percentages, so 0.8 becomes 80.
    ''' </summary>
    Private Sub LoadBreadDown()
        cboBreakDown.Items.Clear()
        For i As Integer = 1 To MAXBREAKDOWN
            cboBreakDown.Items.Add(i)
        Next

        txtSecond.Enabled = False
        txtDeal2.Enabled = False
        txtThird.Enabled = False
        txtDeal3.Enabled = False

        Dim EnquiryBookSuiteDeal As EnquiryBookSuiteDeal
        EnquiryBookSuiteDeal = _EnquiryBook.GetEnquiryBookSuiteDeal(1)
        If Not EnquiryBookSuiteDeal Is Nothing Then
            txtFirst.Text = CStr(EnquiryBookSuiteDeal.DealMonth)
            txtDeal1.Text = CStr(CInt(EnquiryBookSuiteDeal.DealRate * 100))

        End If
        EnquiryBookSuiteDeal = _EnquiryBook.GetEnquiryBookSuiteDeal(2)
        If Not EnquiryBookSuiteDeal Is Nothing Then
            txtSecond.Text = CStr(EnquiryBookSuiteDeal.DealMonth)
            txtDeal2.Text = CStr(CInt(EnquiryBookSuiteDeal.DealRate * 100))
            txtSecond.Enabled = True
            txtDeal2.Enabled = True
        End If

        EnquiryBookSuiteDeal = _EnquiryBook.GetEnquiryBookSuiteDeal(3)

        If Not EnquiryBookSuiteDeal Is Nothing Then
            txtThird.Text = CStr(EnquiryBookSuiteDeal.DealMonth)
            txtDeal3.Text = CStr(CInt(EnquiryBookSuiteDeal.DealRate * 100))

            txtThird.Enabled = True
            txtDeal3.Enabled = True
        End If
        ' DefaultBreakDown is one-based; a stored value of 2 selects index 1. During ShowEdit's
        ' load this does not trigger LoadDealDefault, because the handler is attached afterwards.
        cboBreakDown.SelectedIndex = _EnquiryBook.DefaultBreakDown - 1
    End Sub

    ''' <summary>
    ''' Applies the default split only when a breakdown is actually selected; clearing the items
    ''' gives -1.
    ''' </summary>
    Private Sub cboBreakDown_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboBreakDown.SelectedIndex > -1 Then
            LoadDealDefault()
        End If
    End Sub


    ''' <summary>
    ''' Keeps the period's label, rate label and rate box enabled in step with its month box.
    ''' Enabling or disabling txtSecond or txtThird in LoadDealDefault therefore also toggles the
    ''' matching rate box.
    ''' </summary>
    Private Sub txtSecond_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecond.EnabledChanged

        lblSecond.Enabled = txtSecond.Enabled
        lblDeal2.Enabled = txtSecond.Enabled
        txtDeal2.Enabled = txtSecond.Enabled
    End Sub

    Private Sub txtThird_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtThird.EnabledChanged
        lblThird.Enabled = txtThird.Enabled
        lblDeal3.Enabled = txtThird.Enabled
        txtDeal3.Enabled = txtThird.Enabled
    End Sub

    ''' <summary>
    ''' Any edit to a period's months or rate recalculates the totals. Each programmatic Text
    ''' assignment in the loaders also lands here.
    ''' </summary>
    Private Sub txtFirst_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFirst.TextChanged, txtSecond.TextChanged, txtThird.TextChanged, txtDeal1.TextChanged, txtDeal2.TextChanged, txtDeal3.TextChanged
        LoadTotalPackageCost()
    End Sub

    ''' <summary>
    ''' Splits MonthDuration by breakdown index. Index 0 gives one period at 100%. Index 1 gives two
    ''' periods at 80% then 100%, with the later period taking the larger half: 12 becomes 6+6, and
    ''' 7 becomes 3+4. Index 2 gives three periods at 50%, 80% and 100%: the last takes the ceiling
    ''' of half, the second the ceiling of half the rest, and the first the remainder. 12 becomes
    ''' 3+3+6 and 7 becomes 1+2+4. Any other index changes nothing.
    ''' </summary>
    Private Sub LoadDealDefault()

        Select Case cboBreakDown.SelectedIndex
            Case 0
                txtFirst.Text = CStr(MonthDuration)
                txtSecond.Text = CStr(0)
                txtThird.Text = CStr(0)
                txtSecond.Enabled = False
                txtThird.Enabled = False

                txtDeal1.Text = CStr(100)
                txtDeal2.Text = CStr(100)
                txtDeal3.Text = CStr(100)
            Case 1
                txtSecond.Enabled = True
                txtThird.Enabled = False
                txtThird.Text = CStr(0)
                ' The later periods are written first because the first period is derived by
                ' reading them back through Val. This keeps the three counts summing to
                ' MonthDuration.
                txtSecond.Text = CStr(Math.Ceiling(MonthDuration - MonthDuration / 2))
                txtFirst.Text = CStr(CInt(MonthDuration - Val(txtSecond.Text)))

                txtDeal1.Text = CStr(80)
                txtDeal2.Text = CStr(100)
                txtDeal3.Text = CStr(100)
            Case 2
                txtSecond.Enabled = True
                txtThird.Enabled = True

                txtThird.Text = CStr(Math.Ceiling(MonthDuration - MonthDuration / 2))

                txtSecond.Text = CStr(Math.Ceiling((MonthDuration - Val(txtThird.Text)) / 2))
                txtFirst.Text = CStr(CInt(MonthDuration - Val(txtSecond.Text) - Val(txtThird.Text)))

                txtDeal1.Text = CStr(50)
                txtDeal2.Text = CStr(80)
                txtDeal3.Text = CStr(100)
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Does nothing until cboOption has a selection, so TextChanged events fired while the deal
    ''' page is still being filled are skipped. Without an enquiry object the total shows 0.
    ''' </summary>
    Private Sub LoadTotalPackageCost()

        If cboOption.SelectedIndex > -1 Then
            If _EnquiryBook Is Nothing Then
                txtTotal.Text = CStr(0)


            Else
                txtSize1.Text = CStr(_EnquiryBook.TotalCapacity1)
                txtSize2.Text = CStr(_EnquiryBook.TotalCapacity2)

                txtPackageTotal1.Text = CStr(GetTotalAmortisedCost(1))
                txtPackageTotal2.Text = CStr(GetTotalAmortisedCost(2))
                ' Only the total for the option chosen in cboOption is shown. Both options'
                ' package totals are refreshed above.
                txtTotal.Text = CStr(TotalRentalCharge(OptionNo))


            End If
        End If
    End Sub
    ''' <summary>
    ''' Sums GetDealAmount for the three periods using the month and percentage boxes. It then
    ''' rounds with Decimal.Round's to-even rule: to 2 places when the site currency uses decimals,
    ''' otherwise to whole units. For example, 1234.565 gives 1234.56 and 1234.5 gives 1234.
    ''' </summary>
    Private Function TotalRentalCharge(ByVal OptionNo As Integer) As Decimal
        Dim Total As Decimal
        Total += GetDealAmount(OptionNo, DealMonth1, DealRate1)
        Total += GetDealAmount(OptionNo, DealMonth2, DealRate2)
        Total += GetDealAmount(OptionNo, DealMonth3, DealRate3)
        If CurrentSite.Country.Currency.UseDecimal Then
            Return Decimal.Round(Total, 2)
        Else
            Return Decimal.Round(Total, 0)
        End If

    End Function
End Class
