' Collects a prospective client's details, chosen packages and card data, prices the order as the
' user edits it, charges the card and then records the sale against a new or existing prospect.
' Either ShowMakePayment overload fills the fields and calls LoadForm, which fills each combo with
' a placeholder at index 0, so every Selected* property maps combo index i to list item i-1.
' Package checkbox handlers keep the package choices mutually consistent, then SumUpItemPrice
' writes the subtotal and UpdatePrice derives set-up fee, tax, deposit and total from the text
' boxes. OK runs ValidateEntry, charges through the PCI or non-PCI path, disables OK and hands the
' order number to SignUpProspect. Catalogue items are looked up once and cached in fields for the
' life of the form.
Imports OTIISSystemLib
Imports SASPException
Imports OTIISServices
Imports OTIISSystemLib.Organization
Imports System.Text.RegularExpressions

Public Class frmMakePayment
#Region "Properties and Variables"

    ''' <summary>
    ''' The prospect the form was opened for; only the overload that takes a Prospect sets it. When
    ''' it is Nothing, ValidateEntry checks the username and SignUpProspect adds a new prospect
    ''' instead of updating one.
    ''' </summary>
    Dim _Prospect As OTIISSystemLib.Prospect


    ''' <summary>
    ''' Filled by LoadCreditCardType for the site currency, in the same order as the
    ''' cboCreditCardType entries after the placeholder, so combo index 3 is list index 2.
    ''' </summary>
    Dim _CreditCardList As ArrayList

    ''' <summary>
    ''' Item caches. Each property fills its field on first read and reuses it afterwards. If the
    ''' lookup returns Nothing, the field stays Nothing and the next read looks the item up again.
    ''' </summary>
    Dim _MyPlatinumPlus As OTIISSystemLib.AvailableItem
    Dim _MyPlatinum As OTIISSystemLib.AvailableItem
    Dim _MyAddress As OTIISSystemLib.AvailableItem
    Dim _MyCommunication As OTIISSystemLib.AvailableItem
    Dim _MyMeeting As OTIISSystemLib.AvailableItem

    ''' <summary>
    ''' Set-up fee items are found by fee type through GetSetUpFeeItem, not by item code.
    ''' </summary>
    Dim _MyOfficeSetUpFeeItem As OTIISSystemLib.AvailableItem
    Dim _MyVirtualSetUpFeeItem As OTIISSystemLib.AvailableItem
    Dim _MySuite As OTIISSystemLib.AvailableItem

    ''' <summary>
    ''' Codes passed to CurrentSite.GetAvailableItem by the lazy item properties; the suite item is
    ''' found by item type instead.
    ''' </summary>
    Const ITEMCODE_PLATINUM As String = "IM000153"
    Const ITEMCODE_COMMS As String = "IM000011"
    Const ITEMCODE_ADDRESS As String = "IM000012"
    Const ITEMCODE_MEETING As String = "IM000013"
    Const ITEMCODE_PLATINUMPLUS As String = "IM000251"
    Const ITEMCODE_SUITE As String = "IM000001"

    
    ''' <summary>
    ''' Compared with CurrentSite.Country.CountryCode to decide whether the katakana company name is
    ''' shown, required and saved.
    ''' </summary>
    Const COUNTRYCODE_JP As String = "JP"

    Private ReadOnly Property MyProspect() As OTIISSystemLib.Prospect
        Get
            Return _Prospect
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is "- Please Select -" and -1 means nothing is selected, so both return Nothing;
    ''' index 3 returns _CreditCardList(2).
    ''' </summary>
    Private ReadOnly Property SelectedCreditCardType() As OTIISSystemLib.CreditCardType
        Get
            If cboCreditCardType.SelectedIndex > 0 Then
                Return CType(_CreditCardList(cboCreditCardType.SelectedIndex - 1), OTIISSystemLib.CreditCardType)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Relies on theSystem.Languages keeping the order it had when LoadLanguage filled the combo.
    ''' </summary>
    Private ReadOnly Property SelectedLanguage() As OTIISSystemLib.Language
        Get
            If cboLanguage.SelectedIndex > 0 Then
                Return CType(theSystem.Languages(cboLanguage.SelectedIndex - 1), OTIISSystemLib.Language)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same index-minus-one mapping against theSystem.BusinessTypeList, whose order
    ''' LoadBusinessType copied into the combo.
    ''' </summary>
    Private ReadOnly Property SelectedBusinesssType() As OTIISSystemLib.BusinesssType
        Get
            If cboBusinessType.SelectedIndex > 0 Then
                Return CType(theSystem.BusinessTypeList(cboBusinessType.SelectedIndex - 1), OTIISSystemLib.BusinesssType)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Index 0 is "- N/A -", so "no card-issuing country" and "no selection" both give Nothing.
    ''' </summary>
    Private ReadOnly Property SelectedISOCountry() As OTIISSystemLib.ISOCountry
        Get
            If cboISOCountry.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(theSystem.ISOCountryList(cboISOCountry.SelectedIndex - 1), OTIISSystemLib.ISOCountry)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Indexes into the state list of the currently selected country, which LoadState copied into
    ''' cboState after its "- N/A -" entry.
    ''' </summary>
    Private ReadOnly Property SelectedState() As OTIISSystemLib.State
        Get
            If cboState.SelectedIndex <= 0 Then
                Return Nothing
            Else
                Return CType(SelectedISOCountry.GetStateList()(cboState.SelectedIndex - 1), OTIISSystemLib.State)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Fetched by its item code on first read and cached in _MyPlatinumPlus.
    ''' </summary>
    Private ReadOnly Property MyPlatinumPlus() As OTIISSystemLib.AvailableItem
        Get
            If _MyPlatinumPlus Is Nothing Then _MyPlatinumPlus = CurrentSite.GetAvailableItem(ITEMCODE_PLATINUMPLUS)
            Return _MyPlatinumPlus
        End Get
    End Property

    ''' <summary>
    ''' CurrentPrice(0) is turned into a string and passed through FormatDecimalValue. A missing
    ''' item prices as 0, so the subtotal is unchanged when the box is ticked.
    ''' </summary>
    Private ReadOnly Property MyPlatinumPlusPrice() As Decimal
        Get
            If Not MyPlatinumPlus Is Nothing Then
                Return CurrentSite.FormatDecimalValue(CStr(MyPlatinumPlus.CurrentPrice(0)))
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Fetched by its item code on first read and cached in _MyPlatinum.
    ''' </summary>
    Private ReadOnly Property MyPlatinum() As OTIISSystemLib.AvailableItem
        Get
            If _MyPlatinum Is Nothing Then _MyPlatinum = CurrentSite.GetAvailableItem(ITEMCODE_PLATINUM)
            Return _MyPlatinum
        End Get
    End Property

    Private ReadOnly Property MyPlatinumPrice() As Decimal
        Get
            If Not MyPlatinum Is Nothing Then
                Return CurrentSite.FormatDecimalValue(CStr(MyPlatinum.CurrentPrice(0)))
            Else
                Return 0D
            End If
        End Get
    End Property

    Private ReadOnly Property MyAddress() As OTIISSystemLib.AvailableItem
        Get
            If _MyAddress Is Nothing Then _MyAddress = CurrentSite.GetAvailableItem(ITEMCODE_ADDRESS)
            Return _MyAddress
        End Get
    End Property

    ''' <summary>
    ''' Returns CurrentPrice(0) as it is, without passing it through FormatDecimalValue as the other
    ''' price properties do; a missing item gives 0.
    ''' </summary>
    Private ReadOnly Property MyAddressPrice() As Decimal
        Get
            If Not MyAddress Is Nothing Then
                Return MyAddress.CurrentPrice(0)
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Fetched by its item code on first read and cached in _MyCommunication.
    ''' </summary>
    Private ReadOnly Property MyCommunication() As OTIISSystemLib.AvailableItem
        Get
            If _MyCommunication Is Nothing Then _MyCommunication = CurrentSite.GetAvailableItem(ITEMCODE_COMMS)
            Return _MyCommunication
        End Get
    End Property

    Private ReadOnly Property MyCommunicationPrice() As Decimal
        Get
            If Not MyCommunication Is Nothing Then
                Return CurrentSite.FormatDecimalValue(CStr(MyCommunication.CurrentPrice(0)))
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Fetched by its item code on first read and cached in _MyMeeting.
    ''' </summary>
    Private ReadOnly Property MyMeeting() As OTIISSystemLib.AvailableItem
        Get
            If _MyMeeting Is Nothing Then _MyMeeting = CurrentSite.GetAvailableItem(ITEMCODE_MEETING)
            Return _MyMeeting
        End Get
    End Property

    Private ReadOnly Property MyMeetingPrice() As Decimal
        Get
            If Not MyMeeting Is Nothing Then
                Return CurrentSite.FormatDecimalValue(CStr(MyMeeting.CurrentPrice(0)))
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Fee item for the SecretaryService type. CalculateSetUpFee charges it only while
    ''' chkOfficeSetUpFee is ticked.
    ''' </summary>
    Private ReadOnly Property MyOfficeSetUpFeeItem() As OTIISSystemLib.AvailableItem
        Get
            If _MyOfficeSetUpFeeItem Is Nothing Then _MyOfficeSetUpFeeItem = CurrentSite.GetSetUpFeeItem(OTIISSetUpFeeType.SecretaryService)
            Return _MyOfficeSetUpFeeItem
        End Get
    End Property

    Private ReadOnly Property MyOfficeSetUpFeePrice() As Decimal
        Get
            If Not MyOfficeSetUpFeeItem Is Nothing Then
                Return CurrentSite.FormatDecimalValue(CStr(MyOfficeSetUpFeeItem.CurrentPrice(0)))
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Fee item for the MeetingRoom type. It is charged while chkVirtualSetUpFee is ticked, and
    ''' CheckVirtualSetUpFee ticks that box for any virtual package.
    ''' </summary>
    Private ReadOnly Property MyVirtualSetUpFeeItem() As OTIISSystemLib.AvailableItem
        Get
            If _MyVirtualSetUpFeeItem Is Nothing Then _MyVirtualSetUpFeeItem = CurrentSite.GetSetUpFeeItem(OTIISSetUpFeeType.MeetingRoom)
            Return _MyVirtualSetUpFeeItem
        End Get
    End Property

    Private ReadOnly Property MyVirtualSetUpFeePrice() As Decimal
        Get
            If Not MyVirtualSetUpFeeItem Is Nothing Then
                Return CurrentSite.FormatDecimalValue(CStr(MyVirtualSetUpFeeItem.CurrentPrice(0)))
            Else
                Return 0D
            End If
        End Get
    End Property

    ''' <summary>
    ''' Reads the deposit text box. An empty or non-numeric entry gives 0; for example "abc" gives 0
    ''' and " 150 " gives FormatDecimalValue("150").
    ''' </summary>
    Private ReadOnly Property MyDepositAmount() As Decimal
        Get
            If txtDeposit.Text.Trim.Length = 0 OrElse Not IsNumeric(txtDeposit.Text.Trim) Then
                Return 0D
            Else
                Return CurrentSite.FormatDecimalValue(txtDeposit.Text.Trim)
            End If
        End Get
    End Property

    ''' <summary>
    ''' The suite is found by item type, not by code. It is added to the prospect only when suite
    ''' rental (chkOffice) is ticked, priced at MyOfficePrice.
    ''' </summary>
    Private ReadOnly Property MySuite() As OTIISSystemLib.AvailableItem
        Get
            If _MySuite Is Nothing Then _MySuite = CurrentSite.GetAvailableItemByType(OTIISSystemLib.OTIISItemType.Suite)
            Return _MySuite
        End Get
    End Property

    ''' <summary>
    ''' The rental is typed by the user rather than taken from a catalogue price, and it is parsed
    ''' like the deposit: blank or non-numeric gives 0.
    ''' </summary>
    Private ReadOnly Property MyOfficePrice() As Decimal
        Get
            If txtOffice.Text.Trim.Length = 0 OrElse Not IsNumeric(txtOffice.Text.Trim) Then
                Return 0D
            Else
                Return CurrentSite.FormatDecimalValue(txtOffice.Text.Trim)
            End If
        End Get
    End Property
#End Region

#Region "Form load"
    ''' <summary>
    ''' Opens the form pre-filled from an existing prospect; UpdateProspect later writes the same
    ''' fields back to it.
    ''' </summary>
    Friend Sub ShowMakePayment(ByVal Prospect As OTIISSystemLib.Prospect)

        ' Stored before anything else, because the With block below and later ValidateEntry and
        ' SignUpProspect all read MyProspect.
        _Prospect = Prospect

        CurrentSite.IsSetUpFeeRequired(OTIISSetUpFeeType.MeetingRoom)
        CurrentSite.IsSetUpFeeRequired(OTIISSetUpFeeType.SecretaryService)

        'Set form field
        With MyProspect
            ' The three address boxes hold Country, City and Address in that order; UpdateProspect
            ' writes them back with the same mapping.
            txtAltAddressLine1.Text = .Country
            txtAltAddressLine2.Text = .City
            txtAltAddressLine3.Text = .Address
            txtAltCompanyName.Text = .CompanyName
            txtAltFirstName.Text = .Firstname
            txtAltLastname.Text = .Lastname
            txtCardID.Text = String.Empty
            txtCardNumber.Text = String.Empty
            txtContactPhone.Text = .Phone
            txtDiscount.Text = CStr(0)
            txtEmail.Text = .Email
            txtConfirmEmail.Text = .Email
            txtHottdeskUsername.Text = .Username
            ' An existing prospect keeps its username, so the box is locked and skipped in tab
            ' order; ValidateEntry checks the username only when there is no prospect.
            txtHottdeskUsername.ReadOnly = True
            txtHottdeskUsername.BorderStyle = BorderStyle.FixedSingle
            txtHottdeskUsername.TabStop = False
            txtKatkanaName.Text = String.Empty
            txtMobile.Text = .Mobile
            txtPostCode.Text = .PostCode
        End With

        ' LoadForm clears and refills every combo, so it must run before the combo selections
        ' below or they would be wiped.
        LoadForm()

        ' Selection is matched by display text, so the prospect's values must equal entries that
        ' LoadLanguage and LoadBusinessType added.
        cboLanguage.SelectedItem = MyProspect.MyLanguage.LanguageName
        cboTitle.SelectedItem = MyProspect.Salutation
        cboBusinessType.SelectedItem = MyProspect.BusinessType.Description

        Show()
    End Sub

    'New Client Sign up via Call Center
    Friend Sub ShowMakePayment()
        CurrentSite.IsSetUpFeeRequired(OTIISSetUpFeeType.MeetingRoom)
        CurrentSite.IsSetUpFeeRequired(OTIISSetUpFeeType.SecretaryService)

        With Me
            'set form field
            .txtAltAddressLine1.Text = String.Empty
            .txtAltAddressLine2.Text = String.Empty
            .txtAltAddressLine3.Text = String.Empty
            .txtAltCompanyName.Text = String.Empty
            .txtAltFirstName.Text = String.Empty
            .txtAltLastname.Text = String.Empty
            .txtCardID.Text = String.Empty
            .txtCardNumber.Text = String.Empty
            .txtContactPhone.Text = String.Empty
            .txtDiscount.Text = CStr(0)
            .txtEmail.Text = String.Empty
            .txtConfirmEmail.Text = String.Empty
            .txtHottdeskUsername.Text = String.Empty
            .txtKatkanaName.Text = String.Empty
            .txtMobile.Text = String.Empty
            .txtPostCode.Text = String.Empty
        End With

        LoadForm()
        Show()
    End Sub

    'Load the form with default value
    Private Sub LoadForm()
        Me.txtSubTotal.Text = CStr(0)
        Me.txtSetUpFee.Text = CStr(0)
        Me.txtTax.Text = CStr(0)
        Me.txtTotal.Text = CStr(0)
        Me.txtDepositResult.Text = CStr(0)
        Me.txtOffice.Text = String.Empty
        Me.txtDeposit.Text = String.Empty
        Me.txtOffice.Enabled = False
        Me.txtDeposit.Enabled = False
        lblKatakanaName.Visible = False
        txtKatkanaName.Visible = False
        txtNameOnCard.Text = String.Empty
        StatusBarPanel1.Text = String.Empty
        StatusBarPanel2.Text = String.Empty
        ' The set-up fee checkboxes can be used only where the site requires that fee;
        ' UpdateOfficeStatus re-applies the office rule when packages change.
        chkVirtualSetUpFee.Enabled = CurrentSite.IsSetUpFeeRequired(OTIISSetUpFeeType.MeetingRoom)
        chkOfficeSetUpFee.Enabled = CurrentSite.IsSetUpFeeRequired(OTIISSetUpFeeType.SecretaryService)

        'update cuurency for bank transfer and deposit per current country
        lblCurrency1.Text = CurrentSite.Country.Currency.CurrencyCode
        lblCurrency2.Text = CurrentSite.Country.Currency.CurrencyCode

        ' Index 0 is the placeholder, which ValidateEntry rejects, so a title must be chosen
        ' explicitly.
        cboTitle.SelectedIndex = 0
        LoadMonth()
        LoadYear()
        LoadCreditCardType()
        LoadLanguage()
        LoadBusinessType()

        ' With "- N/A -" selected, the state and card post code stay disabled until a country that
        ' has states is picked through cboISOCountry_SelectedIndexChanged.
        LoadISOCountry()
        cboState.Enabled = False
        txtCCPostCode.Enabled = False
    End Sub

    ' this is to load Business Type
    Private Sub LoadBusinessType()
        ' The placeholder at index 0 is why SelectedBusinesssType subtracts one and returns
        ' Nothing at index 0.
        cboBusinessType.Items.Clear()
        cboBusinessType.Items.Add("- Please select -")

        For Each BT As OTIISSystemLib.BusinesssType In theSystem.BusinessTypeList
            cboBusinessType.Items.Add(BT.Description)
        Next

        'set default
        cboBusinessType.SelectedIndex = 0
    End Sub

    Private Sub LoadCreditCardType()
        cboCreditCardType.Items.Clear()
        cboCreditCardType.Items.Add("- Please Select -")

        ' Card types depend on the site currency; the list is kept so SelectedCreditCardType can
        ' map the combo index back to the object.
        _CreditCardList = theSystem.GetAvailableCreditCards(CurrentSite.Country.Currency.CurrencyCode)
        For Each cPayType As OTIISSystemLib.CreditCardType In _CreditCardList
            cboCreditCardType.Items.Add(cPayType.Description)
        Next

        'set the default value
        If cboCreditCardType.Items.Count > 0 Then cboCreditCardType.SelectedIndex = 0
    End Sub


    Private Sub LoadLanguage()
        cboLanguage.Items.Clear()
        cboLanguage.Items.Add("- Please Select -")

        For Each lang As OTIISSystemLib.Language In theSystem.Languages
            cboLanguage.Items.Add(lang.LanguageName)
        Next

        If cboLanguage.Items.Count > 0 Then cboLanguage.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Adds "01" to "12" and preselects the current server month; for example month 7 selects index
    ''' 6, "07".
    ''' </summary>
    Private Sub LoadMonth()
        Dim i As Integer
        Dim iCurPos As Integer = 0
        cboMonth.Items.Clear()
        For i = 0 To 11
            cboMonth.Items.Add(Format(i + 1, "00"))
            If OTIISSystemLib.OTIISServerTime.Month = (i + 1) Then iCurPos = i
        Next
        cboMonth.SelectedIndex = iCurPos
    End Sub

    ''' <summary>
    ''' Builds fifteen consecutive four-digit years from the last two digits of the server year plus
    ''' 2000, and preselects the second entry, the year after the current one.
    ''' </summary>
    Private Sub LoadYear()
        Dim iCurStartYear As Integer
        Dim iStartYear As Integer
        Dim i As Integer

        iCurStartYear = CInt(Microsoft.VisualBasic.Right(CStr(OTIISServerTime.Year), 2))
        iStartYear = iCurStartYear

        cboYear.Items.Clear()
        For i = 0 To 14
            cboYear.Items.Add(Format(2000 + iCurStartYear + i, "####"))
        Next
        cboYear.SelectedIndex = 1
    End Sub
#End Region

#Region "Validate search item"
    Private Sub btnSearchItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Alt+Z or F5 routes to btnSearchItem_Click; neither of these two has a Handles clause in this
    ''' class.
    ''' </summary>
    Private Sub txtItem_KeyDown( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs _
        )

        If e.Alt And e.KeyCode = Keys.Z Then btnSearchItem_Click(sender, e)
        If e.KeyCode = Keys.F5 Then btnSearchItem_Click(sender, e)
    End Sub

#End Region

#Region "ISOCountry list"
    ''' <summary>
    ''' The "- N/A -" entry lets the user leave the card-issuing country blank; ValidateEntry
    ''' demands a country only when IsISOCountryRequired is true for the site currency.
    ''' </summary>
    Private Sub LoadISOCountry()
        cboISOCountry.Items.Clear()
        cboISOCountry.Items.Add("- N/A -")

        For Each c As OTIISSystemLib.ISOCountry In theSystem.ISOCountryList
            cboISOCountry.Items.Add(c.ISOCountryName)
        Next

        'set default value
        If cboISOCountry.Items.Count > 0 Then
            cboISOCountry.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds cboState for the selected country. The state combo and card post code are enabled
    ''' only when the country has states, and nothing past the reset happens when no country is
    ''' selected.
    ''' </summary>
    Private Sub LoadState()
        cboState.Items.Clear()
        cboState.Items.Add("- N/A -")

        If Not SelectedISOCountry Is Nothing Then

            If SelectedISOCountry.HasState Then
                cboState.Enabled = True
                txtCCPostCode.Enabled = True
                For Each s As OTIISSystemLib.State In SelectedISOCountry.GetStateList()
                    cboState.Items.Add(s.StateName)
                Next
            Else
                cboState.Enabled = False
                txtCCPostCode.Enabled = False
            End If

            ' set default value
            If cboState.Items.Count > 0 Then
                cboState.SelectedIndex = 0
            End If
        End If
    End Sub
#End Region

#Region "Package Selection"
    ''' <summary>
    ''' Ticks the virtual set-up fee whenever any virtual package is ticked and clears it otherwise;
    ''' changing Checked raises chkVirtualSetUpFee_CheckedChanged, which reprices.
    ''' </summary>
    Private Sub CheckVirtualSetUpFee()
        If chkPlatinum.Checked OrElse chkPlatinumPlus.Checked OrElse chkComm.Checked OrElse chkMeeting.Checked OrElse chkAddress.Checked Then
            chkVirtualSetUpFee.Checked = True
        Else
            chkVirtualSetUpFee.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Suite rental and virtual packages exclude each other. Any ticked package disables suite
    ''' rental and drops its set-up fee; with none ticked, suite rental is offered again and its fee
    ''' box is enabled only if the site requires that fee.
    ''' </summary>
    Private Sub UpdateOfficeStatus()
        If chkAddress.Checked OrElse chkComm.Checked OrElse chkMeeting.Checked OrElse chkPlatinumPlus.Checked OrElse chkPlatinum.Checked Then
            chkOffice.Enabled = False
            txtOffice.Enabled = False
            chkOfficeSetUpFee.Enabled = False
            chkOfficeSetUpFee.Checked = False
        Else
            chkOffice.Enabled = True
            If CurrentSite.IsSetUpFeeRequired(OTIISSetUpFeeType.SecretaryService) Then
                chkOfficeSetUpFee.Enabled = True
            End If
            chkVirtualSetUpFee.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The Platinum Plus bundle covers address, communication and meeting, so ticking it disables
    ''' those and Platinum and unticks the three single items.
    ''' </summary>
    Private Sub chkPlatinumPlus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPlatinumPlus.CheckedChanged
        chkAddress.Enabled = Not chkPlatinumPlus.Checked
        chkComm.Enabled = Not chkPlatinumPlus.Checked
        chkMeeting.Enabled = Not chkPlatinumPlus.Checked
        chkPlatinum.Enabled = Not chkPlatinumPlus.Checked

        Me.UpdateOfficeStatus()

        ' Each untick raises that box's own CheckedChanged handler, which reprices; the calls
        ' below then run once more with the final state of all boxes.
        If chkPlatinumPlus.Checked Then
            chkAddress.Checked = Not chkPlatinumPlus.Checked
            chkComm.Checked = Not chkPlatinumPlus.Checked
            chkMeeting.Checked = Not chkPlatinumPlus.Checked
        End If

        Me.CheckVirtualSetUpFee()
        Me.ApplyCurrentPromotion()
        Me.UpdateKatakaField()
        Me.SumUpItemPrice()
        Me.UpdatePrice()
    End Sub

    ''' <summary>
    ''' Same rule as Platinum Plus: Platinum replaces the three single items and locks out Platinum
    ''' Plus.
    ''' </summary>
    Private Sub chkPlatinum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPlatinum.CheckedChanged
        chkAddress.Enabled = Not chkPlatinum.Checked
        chkComm.Enabled = Not chkPlatinum.Checked
        chkMeeting.Enabled = Not chkPlatinum.Checked
        chkPlatinumPlus.Enabled = Not chkPlatinum.Checked

        Me.UpdateOfficeStatus()

        If chkPlatinum.Checked Then
            chkAddress.Checked = Not chkPlatinum.Checked
            chkComm.Checked = Not chkPlatinum.Checked
            chkMeeting.Checked = Not chkPlatinum.Checked
        End If

        Me.CheckVirtualSetUpFee()
        Me.ApplyCurrentPromotion()
        Me.UpdateKatakaField()
        Me.SumUpItemPrice()
        Me.UpdatePrice()
    End Sub

    ''' <summary>
    ''' Handles both meeting and address. When all three single items are ticked they are swapped
    ''' for Platinum, whose handler unticks them; for example ticking address, then comm, then
    ''' meeting leaves only Platinum ticked.
    ''' </summary>
    Private Sub chkMeeting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMeeting.CheckedChanged, chkAddress.CheckedChanged
        If chkMeeting.Checked AndAlso chkComm.Checked AndAlso chkAddress.Checked Then
            chkPlatinum.Checked = True
        End If

        Me.CheckVirtualSetUpFee()
        Me.ApplyCurrentPromotion()
        Me.UpdateOfficeStatus()
        Me.UpdateKatakaField()

        Me.SumUpItemPrice()
        Me.UpdatePrice()
    End Sub

    ''' <summary>
    ''' Suite rental locks every virtual package while ticked and opens the rental amount box for
    ''' typing.
    ''' </summary>
    Private Sub chkOffice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOffice.CheckedChanged
        txtOffice.Enabled = chkOffice.Checked
        chkAddress.Enabled = Not chkOffice.Checked
        chkComm.Enabled = Not chkOffice.Checked
        chkMeeting.Enabled = Not chkOffice.Checked
        chkPlatinum.Enabled = Not chkOffice.Checked
        chkPlatinumPlus.Enabled = Not chkOffice.Checked

        Me.CheckVirtualSetUpFee()

        If chkOffice.Checked Then
            chkVirtualSetUpFee.Checked = False
        End If

        ' Clearing the rental text raises txtOffice_TextChanged, which re-sums the subtotal
        ' without the rental.
        If Not chkOffice.Checked Then txtOffice.Text = String.Empty

        Me.SumUpItemPrice()
        Me.UpdatePrice()
    End Sub

    ''' <summary>
    ''' Same bundle rule as chkMeeting_CheckedChanged: the three single items together become
    ''' Platinum.
    ''' </summary>
    Private Sub chkComm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkComm.CheckedChanged
        If chkMeeting.Checked AndAlso chkComm.Checked AndAlso chkAddress.Checked Then
            chkPlatinum.Checked = True
        End If

        Me.CheckVirtualSetUpFee()
        Me.ApplyCurrentPromotion()
        Me.UpdateOfficeStatus()
        Me.UpdateKatakaField()

        Me.SumUpItemPrice()
        Me.UpdatePrice()
    End Sub

    ''' <summary>
    ''' The deposit is reprised before its text is cleared; clearing then raises
    ''' txtDeposit_TextChanged, which reprices again with a deposit of 0.
    ''' </summary>
    Private Sub chkDeposit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeposit.CheckedChanged
        txtDeposit.Enabled = chkDeposit.Checked
        UpdatePrice()
        If Not chkDeposit.Checked Then txtDeposit.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Set-up fees feed CalculateSetUpFee and the taxed base, so toggling either fee box recomputes
    ''' every figure.
    ''' </summary>
    Private Sub chkOfficeSetUpFee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOfficeSetUpFee.CheckedChanged

        Me.UpdatePrice()
    End Sub

    Private Sub chkVirtualSetUpFee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVirtualSetUpFee.CheckedChanged
        Me.UpdatePrice()
    End Sub

    ''' <summary>
    ''' Among the promotions for the ticked items, keeps the one with the highest DiscountRate,
    ''' checking address, comm, meeting, Platinum, then Platinum Plus; on a tie the earlier one
    ''' stays.
    ''' </summary>
    Private Sub ApplyCurrentPromotion()
        Dim VirtualOfficeDiscount As OTIISSystemLib.VirtualOfficePromotion = Nothing
        Dim CurrentDiscount As OTIISSystemLib.VirtualOfficePromotion = Nothing

        ' Address is checked first, so its promotion, if any, is the starting candidate that the
        ' later items must beat.
        If chkAddress.Checked Then VirtualOfficeDiscount = theSystem.GetVirtualOfficePromotion(MyAddress.ItemID, CurrentSite.SiteID)
        If chkComm.Checked Then
            CurrentDiscount = theSystem.GetVirtualOfficePromotion(MyCommunication.ItemID, CurrentSite.SiteID)
            If Not VirtualOfficeDiscount Is Nothing Then
                If Not CurrentDiscount Is Nothing AndAlso CurrentDiscount.DiscountRate > VirtualOfficeDiscount.DiscountRate Then VirtualOfficeDiscount = CurrentDiscount
            ElseIf Not CurrentDiscount Is Nothing Then
                VirtualOfficeDiscount = CurrentDiscount
            End If
        End If

        If chkMeeting.Checked Then
            CurrentDiscount = theSystem.GetVirtualOfficePromotion(MyMeeting.ItemID, CurrentSite.SiteID)
            If Not VirtualOfficeDiscount Is Nothing Then
                If Not CurrentDiscount Is Nothing AndAlso CurrentDiscount.DiscountRate > VirtualOfficeDiscount.DiscountRate Then VirtualOfficeDiscount = CurrentDiscount
            ElseIf Not CurrentDiscount Is Nothing Then
                VirtualOfficeDiscount = CurrentDiscount
            End If
        End If

        If chkPlatinum.Checked Then
            CurrentDiscount = theSystem.GetVirtualOfficePromotion(MyPlatinum.ItemID, CurrentSite.SiteID)
            If Not VirtualOfficeDiscount Is Nothing Then
                If Not CurrentDiscount Is Nothing AndAlso CurrentDiscount.DiscountRate > VirtualOfficeDiscount.DiscountRate Then VirtualOfficeDiscount = CurrentDiscount
            ElseIf Not CurrentDiscount Is Nothing Then
                VirtualOfficeDiscount = CurrentDiscount
            End If
        End If

        If chkPlatinumPlus.Checked Then
            CurrentDiscount = theSystem.GetVirtualOfficePromotion(MyPlatinumPlus.ItemID, CurrentSite.SiteID)
            If Not VirtualOfficeDiscount Is Nothing Then
                If Not CurrentDiscount Is Nothing AndAlso CurrentDiscount.DiscountRate > VirtualOfficeDiscount.DiscountRate Then VirtualOfficeDiscount = CurrentDiscount
            ElseIf Not CurrentDiscount Is Nothing Then
                VirtualOfficeDiscount = CurrentDiscount
            End If
        End If

        ' The rate is a fraction shown as a percent; for example 0.15 gives "15" and 0.125 gives
        ' "12.5". The box is written only when a promotion was found, and the write raises
        ' txtDiscount_TextChanged.
        If Not VirtualOfficeDiscount Is Nothing Then txtDiscount.Text = Format(VirtualOfficeDiscount.DiscountRate * 100, "#0.##")
    End Sub

    ''' <summary>
    ''' The katakana name applies only to Japanese sites and only when comm, Platinum or Platinum
    ''' Plus is ticked; its visibility decides whether ValidateEntry requires it and whether it is
    ''' saved.
    ''' </summary>
    Private Sub UpdateKatakaField()
        If chkComm.Checked OrElse chkPlatinum.Checked OrElse chkPlatinumPlus.Checked Then
            txtKatkanaName.Visible = (CurrentSite.Country.CountryCode = COUNTRYCODE_JP)
            lblKatakanaName.Visible = (CurrentSite.Country.CountryCode = COUNTRYCODE_JP)
        Else
            txtKatkanaName.Visible = False
            lblKatakanaName.Visible = False
        End If
    End Sub
#End Region

#Region "Price Calculation"

    ''' <summary>
    ''' Percent of the subtotal, computed through Double; for example subtotal 200 with "15" in the
    ''' discount box gives 30. It reads txtSubTotal, so SumUpItemPrice must have run first.
    ''' </summary>
    Private ReadOnly Property DiscountAmt() As Decimal
        Get
            If txtDiscount.Text.Trim.Length = 0 OrElse Not IsNumeric(txtDiscount.Text) Then
                Return 0D
            Else
                Return CurrentSite.FormatDecimalValue(CStr(CDbl(SubTotalAmt) * Val(txtDiscount.Text.Trim()) / 100))
            End If
        End Get
    End Property
    ''' <summary>
    ''' Converts the percent to a fraction and returns it only when strictly between 0 and 1; for
    ''' example "15" gives 0.15 and "100" or "0" give 0. It decides whether a discount is stored on
    ''' the prospect.
    ''' </summary>
    Private ReadOnly Property DiscountRate() As Decimal
        Get
            If txtDiscount.Text.Trim.Length = 0 OrElse Not IsNumeric(txtDiscount.Text) Then
                Return 0D
            Else
                Dim CurrentRate As Decimal = Val(CDbl(txtDiscount.Text.Trim) / 100)
                If CurrentRate <= 0 Or CurrentRate >= 1 Then
                    Return 0D
                Else
                    Return CurrentRate
                End If
            End If
        End Get
    End Property

    ''' <summary>
    ''' Reads back the tax that UpdatePrice wrote from CalculateTotalTax.
    ''' </summary>
    Private ReadOnly Property TaxAmt() As Decimal
        Get
            If txtTax.Text.Trim.Length = 0 OrElse Not IsNumeric(txtTax.Text) Then
                Return 0D
            Else
                Return CurrentSite.FormatDecimalValue(txtTax.Text.Trim)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Parsed the same way as MyDepositAmount: blank or non-numeric gives 0.
    ''' </summary>
    Private ReadOnly Property DepositAmt() As Decimal
        Get
            If txtDeposit.Text.Trim.Length = 0 OrElse Not IsNumeric(txtDeposit.Text) Then
                Return 0D
            Else
                Return CurrentSite.FormatDecimalValue(txtDeposit.Text.Trim)
            End If
        End Get
    End Property


   

    ''' <summary>
    ''' Reads back the fee that UpdatePrice wrote from CalculateSetUpFee; CalculateTotalTax relies
    ''' on it.
    ''' </summary>
    Private ReadOnly Property SetUpFeeAmt() As Decimal
        Get
            If txtSetUpFee.Text.Trim.Length = 0 OrElse Not IsNumeric(txtSetUpFee.Text) Then
                Return 0D
            Else
                Return CurrentSite.FormatDecimalValue(txtSetUpFee.Text.Trim)
            End If
        End Get
    End Property

    Private ReadOnly Property SubTotalAmt() As Decimal
        Get
            If txtSubTotal.Text.Trim.Length = 0 OrElse Not IsNumeric(txtSubTotal.Text) Then
                Return 0D
            Else
                Return CurrentSite.FormatDecimalValue(txtSubTotal.Text.Trim)
            End If
        End Get
    End Property


    ''' <summary>
    ''' Subtotal plus tax minus discount plus set-up fee plus deposit. For example 200 + 22 - 30 +
    ''' 50 + 100 = 342, where the tax of 22 is 10% of 200 - 30 + 50.
    ''' </summary>
    Private ReadOnly Property GrandTotal() As Decimal
        Get
            Return CurrentSite.FormatDecimalValue(CStr(SubTotalAmt + TaxAmt - DiscountAmt + SetUpFeeAmt + DepositAmt))
        End Get
    End Property


    ''' <summary>
    ''' Adds the price of each ticked package and the typed suite rental, then writes the sum as
    ''' text, because every other amount is derived from the text boxes.
    ''' </summary>
    Private Sub SumUpItemPrice()
        Dim ItemPrice As Decimal = 0D
        If chkPlatinumPlus.Checked Then ItemPrice += MyPlatinumPlusPrice
        If chkPlatinum.Checked Then ItemPrice += MyPlatinumPrice
        If chkAddress.Checked Then ItemPrice += MyAddressPrice
        If chkComm.Checked Then ItemPrice += MyCommunicationPrice
        If chkMeeting.Checked Then ItemPrice += MyMeetingPrice
        If chkOffice.Checked Then ItemPrice += MyOfficePrice


        txtSubTotal.Text = CStr(ItemPrice)
    End Sub


    ''' <summary>
    ''' Order matters: the fee is written first because CalculateTotalTax reads SetUpFeeAmt from
    ''' txtSetUpFee, and tax is written before the total because GrandTotal reads TaxAmt from
    ''' txtTax.
    ''' </summary>
    Private Sub UpdatePrice()
        txtSetUpFee.Text = CStr(CalculateSetUpFee())
        txtTax.Text = CStr(CalculateTotalTax())
        txtDepositResult.Text = CStr(MyDepositAmount)
        txtTotal.Text = CStr(GrandTotal)
    End Sub


    ''' <summary>
    ''' Sums the two fee items for the ticked fee boxes; it returns 0 when neither is ticked or an
    ''' item is missing.
    ''' </summary>
    Private Function CalculateSetUpFee()
        Dim SetUpFee As Decimal = 0
        If chkOfficeSetUpFee.Checked Then SetUpFee += MyOfficeSetUpFeePrice
        If chkVirtualSetUpFee.Checked Then SetUpFee += MyVirtualSetUpFeePrice

        Return SetUpFee
    End Function

    ''' <summary>
    ''' The rate is a percentage applied to subtotal minus discount plus set-up fee; the deposit is
    ''' never taxed. For example (200 - 30 + 50) × 10 / 100 = 22.
    ''' </summary>
    Public Function CalculateTotalTax() As Decimal
        Dim Taxrate As Decimal

        'use address as a reference point to get tax rate
        Taxrate = MyAddress.TaxRate(Today)
        Return CurrentSite.FormatDecimalValue(CStr((SubTotalAmt - DiscountAmt + SetUpFeeAmt) * Taxrate / CDec(100)))
    End Function

    ''' <summary>
    ''' Discount changes alter both the discount amount and the taxed base, so everything is
    ''' recomputed.
    ''' </summary>
    Private Sub txtDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiscount.TextChanged
        UpdatePrice()
    End Sub

    Private Sub txtDeposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDeposit.TextChanged
        UpdatePrice()
    End Sub

    ''' <summary>
    ''' The suite rental is a line item, so the subtotal is re-summed before the other figures.
    ''' </summary>
    Private Sub txtOffice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOffice.TextChanged
        Me.SumUpItemPrice()
        UpdatePrice()
    End Sub


    ''' <summary>
    ''' Recomputes when focus leaves the subtotal box and never cancels, so focus is always free to
    ''' move on.
    ''' </summary>
    Private Sub txtSubTotal_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSubTotal.Validating
        UpdatePrice()
        e.Cancel = False
    End Sub
#End Region

#Region "Button Pressed"

    ''' <summary>
    ''' Dispose follows Close so the form instance is not reused after cancelling.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
        Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' PCI-country sites charge through MakeManualSalePayment, which also takes the company
        ' name. Other sites use MakeCreditCardPaymentWithClientDetails as a new client's payment.
        If CurrentSite.Country.IsPCICountry Then
            ProcessPCI()
        Else
            ProcessNonPCI()
        End If
    End Sub
#End Region

#Region "ProcessPaymennt"
    ''' <summary>
    ''' Nothing is charged unless ValidateEntry passes. The inner Try guards only the charge: any
    ''' result other than Success shows a message and returns, and the Finally block resets the
    ''' cursors and status bar.
    ''' </summary>
    Private Sub ProcessPCI()
        If ValidateEntry() = False Then Return
        Try
            Cursor = Cursors.WaitCursor
            MdiParent.Cursor = Cursors.WaitCursor

            'Process payment
            Dim cp As CreditCardPaymentView
            Try
                StatusBarPanel1.Text = "Processing Credit Card Payment, please wait..."

                ' The amount is GrandTotal recomputed from the text boxes at this moment. Address
                ' box 3 and box 2 are sent as street and city, and the company name is sent only
                ' on this path.
                cp = CurrentSite.MakeManualSalePayment( _
            SelectedCreditCardType, _
            txtCardNumber.Text, _
            txtNameOnCard.Text.Trim, _
            txtCardID.Text.Trim, _
            CStr(cboYear.SelectedItem), _
            CStr(cboMonth.SelectedItem), _
            GrandTotal, _
            txtAltFirstName.Text.Trim, _
            txtAltLastname.Text.Trim, _
            txtAltAddressLine3.Text.Trim, _
            txtAltAddressLine2.Text.Trim, _
            txtEmail.Text.Trim, _
            SelectedISOCountry, _
            SelectedState, _
            txtCCPostCode.Text, _
            txtAltCompanyName.Text _
            )

                ' Declined, Failed and Rejected show the merchant's error code and message.
                ' Success falls through to the sign-up step below.
                Select Case cp.ResultCode
                    Case CreditCardPaymentResultType.Declined
                        OTIISMessageBox.Show("The payment request has been declined. " & ControlChars.Cr & ControlChars.Cr & "Error No," & cp.MerchantErrorCode & ControlChars.Cr & cp.MerchantErrorMsg & ControlChars.Cr & "(For further queries, please contact your local accounting team)", "Declined", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                        Return
                    Case CreditCardPaymentResultType.Failed
                        OTIISMessageBox.Show("Transaction failed. " & ControlChars.Cr & ControlChars.Cr & "Error No," & cp.MerchantErrorCode & ControlChars.Cr & cp.MerchantErrorMsg & ControlChars.Cr & "(For further queries, please contact your local accounting team)", "Error in transaction", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                        Return
                    Case CreditCardPaymentResultType.Rejected
                        OTIISMessageBox.Show("The payment request has been rejected. " & ControlChars.Cr & ControlChars.Cr & "Error No," & cp.MerchantErrorCode & ControlChars.Cr & cp.MerchantErrorMsg & ControlChars.Cr & "(For further queries, please contact your local accounting team)", "Rejected", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                        Return
                    Case CreditCardPaymentResultType.Success
                        'do nth

                    Case Else
                        ' Any other result code is treated as a failure without merchant details.
                        OTIISMessageBox.Show("Transaction failed. Please refer to View CC Payment Result for more details." & ControlChars.Cr & "(For further queries, please contact your local accounting team)", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                        Return
                End Select

            Catch exp As Exception
                ' Cursors are reset here as well because Return leaves straight away; the outer
                ' Finally resets them again.
                LogErr(exp.ToString)
                Cursor = Cursors.Default
                MdiParent.Cursor = Cursors.Default
                OTIISMessageBox.Show("Error occured in transaction processing.  Please contact support team with log files.", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            End Try

            StatusBarPanel1.Text = "Creating new sales, please wait...."

            ' Once the card is charged Make Payment is disabled, so the same entry cannot be
            ' charged a second time from this form.
            btnOK.Enabled = False

            ' The card has been charged by this point; if saving the prospect throws, the outer
            ' Catch reports it while OK stays disabled.
            SignUpProspect(cp.OrderNumber)

            ' Cancel becomes Close, since the only action left after a successful payment is to
            ' leave the form.
            btnCancel.Text = "Close"

            Cursor = Cursors.Default
            MdiParent.Cursor = Cursors.Default

            OTIISMessageBox.Show( _
                "Payment has been processed successfully." & ControlChars.NewLine & "Your order number is " & cp.OrderNumber, "Sucess", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1 _
                )

        Catch exp As Exception
            LogErr(exp.ToString)
            Cursor = Cursors.Default
            MdiParent.Cursor = Cursors.Default
            OTIISMessageBox.Show("Error occured in transaction processing.  Please contact support with log files.", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return
        Finally
            Cursor = Cursors.Default
            MdiParent.Cursor = Cursors.Default
            StatusBarPanel1.Text = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as ProcessPCI, but it charges as a NewClient transaction without the company name,
    ''' and failed results are reported through DisplayErrorMessage without merchant codes.
    ''' </summary>
    Private Sub ProcessNonPCI()
        If ValidateEntry() = False Then Return
        Try
            Cursor = Cursors.WaitCursor
            MdiParent.Cursor = Cursors.WaitCursor

            'Process payment
            Dim cp As CreditCardPaymentResult
            Try
                StatusBarPanel1.Text = "Processing Credit Card Payment, please wait..."

                cp = CurrentSite.MakeCreditCardPaymentWithClientDetails( _
            SelectedCreditCardType, _
            txtCardNumber.Text, _
            txtNameOnCard.Text.Trim, _
            txtCardID.Text.Trim, _
            CStr(cboYear.SelectedItem), _
            CStr(cboMonth.SelectedItem), _
            GrandTotal, _
            txtAltFirstName.Text.Trim, _
            txtAltLastname.Text.Trim, _
            txtAltAddressLine3.Text.Trim, _
            txtAltAddressLine2.Text.Trim, _
            txtEmail.Text.Trim, _
            SelectedISOCountry, _
            SelectedState, _
            txtCCPostCode.Text, _
            OTIISSystemLib.CreditCardPaymentTransactionType.NewClient _
            )

                If cp.ResultCode <> CreditCardPaymentResultType.Success Then
                    DisplayErrorMessage(cp.ResultCode)
                    Return
                End If

            Catch exp As Exception
                LogErr(exp.ToString)
                Cursor = Cursors.Default
                MdiParent.Cursor = Cursors.Default
                OTIISMessageBox.Show("Error occured in transaction processing.  Please contact support team with log files.", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            End Try

            StatusBarPanel1.Text = "Creating new sales, please wait...."

            btnOK.Enabled = False

            ' The result's order number is converted with CInt because SignUpProspect takes an
            ' Integer.
            SignUpProspect(CInt(cp.OrderNumber))

            btnCancel.Text = "Close"

            Cursor = Cursors.Default
            MdiParent.Cursor = Cursors.Default

            OTIISMessageBox.Show( _
                "Payment has been processed successfully." & ControlChars.NewLine & "Your order number is " & cp.OrderNumber, "Sucess", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1 _
                )

        Catch exp As Exception
            LogErr(exp.ToString)
            Cursor = Cursors.Default
            MdiParent.Cursor = Cursors.Default
            OTIISMessageBox.Show("Error occured in transaction processing.  Please contact support with log files.", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return
        Finally
            Cursor = Cursors.Default
            MdiParent.Cursor = Cursors.Default
            StatusBarPanel1.Text = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure: the message goes to the status
    ''' bar, the field is selected and focused, and False is returned. The order is amounts, contact
    ''' details, username for new sign-ups only, card data, expiry, verification code, then card
    ''' country and state.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        Const TOTAL_AMOUNT_NOT_VALID As String = "Total price must be greater than 0, please select at least one product with price"
        Const DEPOSIT_AMOUNT_NOT_VALID As String = "Deposit must be greater than 0, please select at least one product with price"
        Const OFFICE_AMOUNT_NOT_VALID As String = "Suite Rental must be greater than 0, please select at least one product with price"
        Const NAME_NOT_VALID As String = "Please enter a valid first name and surname"
        Const COMPANY_NAME_NOT_VALID As String = "Please enter a valid company name"
        Const COMPANY_NAME_KATAKANA_NOT_VALID As String = "This value is Japanese (Katakana) only"
        Const EMAIL_NOT_VALID As String = "Please enter a valid email address"
        Const CONFIRM_EMAIL_NOT_VALID As String = "Please enter the same email address"
        Const PHONE_NOT_VALID As String = "Please only enter a numeric value. e.g. '-', is not required."
        Const MOBILE_NOT_VALID As String = "Please only enter a numeric value. e.g. '-' is not required."
        Const USERNAME_NOT_VALID As String = "Please enter a valid account name"
        Const USERNAME_EXISTING As String = "Sorry, the account name you entered already exists. Please enter another account name"
        Const INDUSTRY_TYPE_NOT_VALID As String = "Please select a business category"
        Const POSTCODE_NOT_VALID As String = "please enter a valid post code"
        Const LANGUAGE_NOT_VALID As String = "please select language"
        Const TITLE_NOT_VALID As String = "Please select Title"
        Const CARD_TYPE_NOT_VALID As String = "Please select type of credit card"
        Const CARD_NUMBER_NOT_VALID As String = "Please enter valid card number"
        Const CARD_NAME_NOT_VALID As String = "Please enter a valid card name"
        Const CARD_EXPIRATION_DATE_NOT_VALID As String = "Please select credit card expiry date"
        Const CARD_EXPIRATION_DATE_HAS_EXPIRED As String = "Credit card expiry date has expired"
        Const CARD_VERIFY_CODE_NOT_VALID As String = "Please enter valid card verification number"
        Const ADDRESS_NOT_VALID As String = "Please enter a valid address"
        Const CITY_NOT_VALID As String = "Please enter a valid city"

        ' Phone and mobile must be 5 to 20 digits and nothing else; for example "0312345678"
        ' passes and "03-1234" fails.
        Dim contactNumberPattern As Regex = New Regex("^[0-9]{5,20}$")
        Dim emailPattern As Regex = New Regex("^[_a-zA-Z0-9-]+(\.[_a-zA-Z0-9-]+)*@[a-zA-Z0-9-]+(\.[a-zA-Z0-9-]+)*(\.[a-zA-Z]{2,})$")
        Dim usernamePattern As Regex = New Regex("^[a-zA-Z0-9.]*${6,20}")
        Dim mobileNumberPattern As Regex = New Regex("^[0-9]{5,20}$")
        ' The name patterns are unanchored, so one ASCII letter anywhere is enough; "José" passes
        ' on its "J".
        Dim firstNamePattern As Regex = New Regex("[a-zA-Z]")
        Dim lastNamePattern As Regex = New Regex("[a-zA-Z]")
        ' Applied to the contact post code. It must end in digits, optionally followed by a hyphen
        ' and more digits; for example "100-0001" passes, and "SW1A 1AA" fails because it ends in
        ' letters.
        Dim addressPattern As Regex = New Regex("[a-zA-Z]*(\d{1,10})(-\d{1,10})?$")
        ' Allows katakana, the long vowel mark, and half- and full-width spaces; an empty string
        ' also matches, so emptiness is checked separately.
        Dim japaneseKatakana As Regex = New Regex("^[ァ-ヴー 　]*$")
        Dim cardNamePattern As Regex = New Regex("^[a-zA-Z ]+$")

        Dim contactNumberMatched As Match = contactNumberPattern.Match(Me.txtContactPhone.Text)
        Dim emailMatched As Match = emailPattern.Match(Me.txtEmail.Text)
        Dim usernameMatched As Match = usernamePattern.Match(txtHottdeskUsername.Text)
        Dim mobileNumberMatched As Match = mobileNumberPattern.Match(txtMobile.Text)
        Dim firstNameMatched As Match = firstNamePattern.Match(txtAltFirstName.Text)
        Dim lastNameMatched As Match = lastNamePattern.Match(txtAltLastname.Text)
        Dim postCodeMatched As Match = addressPattern.Match(txtPostCode.Text)
        Dim japaneseKatakanaMatched As Match = japaneseKatakana.Match(txtKatkanaName.Text)
        Dim cardNameMatched As Match = cardNamePattern.Match(txtNameOnCard.Text)

        ' Card post code: five digits, five plus four joined by a hyphen, or the uppercase
        ' letter-digit pattern "A1B 2C3".
        Dim cCPostCodePattern As Regex = New Regex("^((\d{5}-\d{4})|(\d{5})|([A-Z]\d[A-Z]\s\d[A-Z]\d))$")
        Dim cCPostCodeMatched As Match = cCPostCodePattern.Match(txtCCPostCode.Text)

        StatusBarPanel1.Text = String.Empty

        ' A ticked deposit or suite rental must carry a positive amount; unticked ones are
        ' ignored.
        If chkDeposit.Checked AndAlso DepositAmt <= 0 Then
            StatusBarPanel1.Text = DEPOSIT_AMOUNT_NOT_VALID
            txtDeposit.SelectAll()
            txtDeposit.Focus()
            Return False
        ElseIf chkOffice.Checked AndAlso MyOfficePrice <= 0 Then
            StatusBarPanel1.Text = OFFICE_AMOUNT_NOT_VALID
            txtOffice.SelectAll()
            txtOffice.Focus()
            Return False
        ElseIf GrandTotal <= 0 Then
            StatusBarPanel1.Text = TOTAL_AMOUNT_NOT_VALID
            txtDiscount.SelectAll()
            txtDiscount.Focus()
            Return False
        ElseIf cboTitle.SelectedIndex <= 0 Then
            StatusBarPanel1.Text = TITLE_NOT_VALID
            cboTitle.SelectAll()
            cboTitle.Focus()
            Return False
        ElseIf txtAltFirstName.Text.Trim = String.Empty Or Not firstNameMatched.Success Then
            StatusBarPanel1.Text = NAME_NOT_VALID
            txtAltFirstName.SelectAll()
            txtAltFirstName.Focus()
            Return False
        ElseIf txtAltLastname.Text.Trim = String.Empty Or Not lastNameMatched.Success Then
            StatusBarPanel1.Text = NAME_NOT_VALID
            txtAltLastname.SelectAll()
            txtAltLastname.Focus()
            Return False
        ElseIf txtAltCompanyName.Text.Trim = String.Empty Then
            StatusBarPanel1.Text = COMPANY_NAME_NOT_VALID
            txtAltCompanyName.SelectAll()
            txtAltCompanyName.Focus()
            Return False
        ElseIf txtKatkanaName.Visible AndAlso CurrentSite.Country.CountryCode = COUNTRYCODE_JP AndAlso (txtKatkanaName.Text.Trim = String.Empty Or Not japaneseKatakanaMatched.Success) Then
            txtKatkanaName.SelectAll()
            txtKatkanaName.Focus()
            StatusBarPanel1.Text = COMPANY_NAME_KATAKANA_NOT_VALID
            Return False
        ElseIf txtAltAddressLine3.Text.Trim = String.Empty Then
            StatusBarPanel1.Text = ADDRESS_NOT_VALID
            txtAltAddressLine3.SelectAll()
            txtAltAddressLine3.Focus()
            Return False
        ElseIf txtAltAddressLine2.Text.Trim = String.Empty Then
            StatusBarPanel1.Text = CITY_NOT_VALID
            txtAltAddressLine2.SelectAll()
            txtAltAddressLine2.Focus()
            Return False
        ElseIf (CurrentSite.Country.CountryCode <> "HK") AndAlso (txtPostCode.Text.Trim = String.Empty OrElse Not postCodeMatched.Success) Then
            txtPostCode.SelectAll()
            txtPostCode.Focus()
            StatusBarPanel1.Text = POSTCODE_NOT_VALID
            Return False
        ElseIf SelectedLanguage Is Nothing Then
            StatusBarPanel1.Text = LANGUAGE_NOT_VALID
            cboLanguage.SelectAll()
            cboLanguage.Focus()
            Return False
        ElseIf SelectedBusinesssType Is Nothing Then
            StatusBarPanel1.Text = INDUSTRY_TYPE_NOT_VALID
            cboBusinessType.SelectAll()
            cboBusinessType.Focus()
            Return False
        ElseIf (txtMobile.Text = String.Empty Or Not mobileNumberMatched.Success) Then
            StatusBarPanel1.Text = MOBILE_NOT_VALID
            txtMobile.SelectAll()
            txtMobile.Focus()
            Return False
        ElseIf txtContactPhone.Text.Trim.Length < 5 Or Not contactNumberMatched.Success Then
            StatusBarPanel1.Text = PHONE_NOT_VALID
            txtContactPhone.SelectAll()
            txtContactPhone.Focus()
            Return False
        ElseIf txtEmail.Text.Trim = String.Empty Or Not emailMatched.Success Then
            StatusBarPanel1.Text = EMAIL_NOT_VALID
            txtEmail.SelectAll()
            txtEmail.Focus()
            Return False
        ElseIf txtConfirmEmail.Text.Trim <> txtEmail.Text.Trim Then
            StatusBarPanel1.Text = CONFIRM_EMAIL_NOT_VALID
            txtConfirmEmail.SelectAll()
            txtConfirmEmail.Focus()
            Return False
        ElseIf cboBusinessType.SelectedIndex = 0 Then
            StatusBarPanel1.Text = INDUSTRY_TYPE_NOT_VALID
            cboBusinessType.Focus()
            Return False
        End If


        ' The username rules apply only to a new sign-up: 6 to 20 characters matching the pattern,
        ' then a uniqueness check through OTIISSystem.ValidateUsername. Once it passes, the box is
        ' lower-cased, and AddProspect saves that lower-cased value.
        If MyProspect Is Nothing Then
            'check username only when sign up new user
            ' check 1. valid username
            '      2. existing username
            If txtHottdeskUsername.Text.Length < 6 Or txtHottdeskUsername.Text.Length > 20 Or Not usernameMatched.Success Then
                StatusBarPanel1.Text = USERNAME_NOT_VALID
                txtHottdeskUsername.SelectAll()
                txtHottdeskUsername.Focus()
                Return False
            ElseIf Not OTIISSystemLib.OTIISSystem.ValidateUsername(txtHottdeskUsername.Text.Trim) Then
                StatusBarPanel1.Text = USERNAME_EXISTING
                txtHottdeskUsername.SelectAll()
                txtHottdeskUsername.Focus()
                Return False
            End If
            'convert username to lowecase
            txtHottdeskUsername.Text = txtHottdeskUsername.Text.ToLower
        End If

        ' The card number must be numeric and of the right length for the card type: 15 digits for
        ' American Express, 14 for Diners Club and 16 for all other types.
        If SelectedCreditCardType Is Nothing Then
            StatusBarPanel1.Text = CARD_TYPE_NOT_VALID
            cboCreditCardType.Focus()
            Return False
        ElseIf Not IsNumeric(txtCardNumber.Text.Trim) Then
            StatusBarPanel1.Text = CARD_NUMBER_NOT_VALID
            txtCardNumber.SelectAll()
            txtCardNumber.Focus()
            Return False
        ElseIf Not SelectedCreditCardType Is Nothing _
        AndAlso SelectedCreditCardType.CardTypeID = OTIISCreditCardType.AmericanExpress _
        AndAlso (txtCardNumber.Text.Trim.Length <> 15) Then
            StatusBarPanel1.Text = CARD_NUMBER_NOT_VALID
            txtCardNumber.SelectAll()
            txtCardNumber.Focus()
            Return False
        ElseIf Not SelectedCreditCardType Is Nothing _
        AndAlso SelectedCreditCardType.CardTypeID = OTIISCreditCardType.DinersClub _
        AndAlso (txtCardNumber.Text.Trim.Length <> 14) Then
            StatusBarPanel1.Text = CARD_NUMBER_NOT_VALID
            txtCardNumber.SelectAll()
            txtCardNumber.Focus()
            Return False
        ElseIf SelectedCreditCardType.CardTypeID <> OTIISCreditCardType.AmericanExpress _
        AndAlso SelectedCreditCardType.CardTypeID <> OTIISCreditCardType.DinersClub _
        AndAlso txtCardNumber.Text.Trim.Length <> 16 Then
            StatusBarPanel1.Text = CARD_NUMBER_NOT_VALID
            txtCardNumber.SelectAll()
            txtCardNumber.Focus()
            Return False
        ElseIf txtNameOnCard.Text.Trim = String.Empty Or Not cardNameMatched.Success Then
            StatusBarPanel1.Text = CARD_NAME_NOT_VALID
            txtNameOnCard.SelectAll()
            txtNameOnCard.Focus()
            Return False
        ElseIf cboMonth.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = CARD_EXPIRATION_DATE_NOT_VALID
            cboMonth.SelectAll()
            cboMonth.Focus()
            Return False
        ElseIf cboYear.SelectedIndex <= -1 Then
            StatusBarPanel1.Text = CARD_EXPIRATION_DATE_NOT_VALID
            cboYear.SelectAll()
            cboYear.Focus()
            Return False
        Else
            ' Builds the first day of the chosen month, adds a month and subtracts a day to get
            ' the month's last day; the card is refused only when that day is already past, so a
            ' card expiring this month still passes.
            Dim dd As Date = New Date(CInt(Val(cboYear.SelectedItem)), CInt(Val(cboMonth.SelectedItem)), 1)
            dd = dd.AddMonths(1)
            dd = dd.AddDays(-1)
            If dd < Date.Today Then
                StatusBarPanel1.Text = CARD_EXPIRATION_DATE_HAS_EXPIRED
                cboYear.SelectAll()
                cboYear.Focus()
                Return False
            End If
        End If

        ' The verification code must be 4 digits for American Express and 3 digits for every other
        ' card type.
        If SelectedCreditCardType.CardTypeID = OTIISCreditCardType.AmericanExpress Then
            If Not IsNumeric(txtCardID.Text.Trim) Or txtCardID.Text.Trim.Length <> 4 Then
                StatusBarPanel1.Text = CARD_VERIFY_CODE_NOT_VALID
                txtCardID.SelectAll()
                txtCardID.Focus()
                Return False
            End If
        ElseIf Not IsNumeric(txtCardID.Text.Trim) Or txtCardID.Text.Trim.Length <> 3 Then
            StatusBarPanel1.Text = CARD_VERIFY_CODE_NOT_VALID
            txtCardID.SelectAll()
            txtCardID.Focus()
            Return False
        End If

        ' Some site currencies require a card-issuing country. Whenever the chosen country has
        ' states, a state and a matching card post code are also required.
        If theSystem.IsISOCountryRequired(CurrentSite.Country.Currency.CurrencyCode) AndAlso SelectedISOCountry Is Nothing Then
            StatusBarPanel1.Text = "Please select a card issued country"
            cboISOCountry.Focus()
            Return False
        ElseIf Not SelectedISOCountry Is Nothing AndAlso SelectedISOCountry.HasState Then
            If cboState.SelectedIndex <= 0 Then
                StatusBarPanel1.Text = "Please select a state"
                cboState.Focus()
                Return False
            ElseIf txtCCPostCode.Text.Trim = (String.Empty) OrElse Not cCPostCodeMatched.Success Then
                StatusBarPanel1.Text = "Please enter a correct post code for the state"
                txtCCPostCode.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns True at the first character that IsNumeric accepts; an empty string returns False.
    ''' </summary>
    Private Function StrContainNumeric(ByVal str As String) As Boolean
        Dim i As Integer
        Dim CharStr() As Char = str.ToCharArray()

        For i = 0 To CharStr.Length - 1
            If IsNumeric(CharStr(i)) Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Maps a failed result code to matching status bar text and a message box; Declined, Failed
    ''' and Rejected have their own wording, and anything else gets a generic one.
    ''' </summary>
    Private Sub DisplayErrorMessage(ByVal ResultCode As OTIISSystemLib.CreditCardPaymentResultType)
        Select Case ResultCode
            Case OTIISSystemLib.CreditCardPaymentResultType.Declined
                StatusBarPanel1.Text = "Payment request has been decliened."
                OTIISMessageBox.Show("The payment request has been decliened. Please refer to View CC Payment Result for more details." & ControlChars.Cr & "(For further queries, please contact your local accounting team)", "Declined", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Case OTIISSystemLib.CreditCardPaymentResultType.Failed
                StatusBarPanel1.Text = "Transaction failed."
                OTIISMessageBox.Show("Transaction failed. Please refer to View CC Payment Result for more details." & ControlChars.Cr & "(For further queries, please contact your local accounting team)", "Error in transaction", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Case OTIISSystemLib.CreditCardPaymentResultType.Rejected
                StatusBarPanel1.Text = "Payment request has been rejected."
                OTIISMessageBox.Show("The payment request has been rejected. Please refer to View CC Payment Result for more details." & ControlChars.Cr & "(For further queries, please contact your local accounting team)", "Rejected", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)

            Case Else
                StatusBarPanel1.Text = "Error occured in transaction processing."
                OTIISMessageBox.Show("Transaction failed. Please refer to View CC Payment Result for more details." & ControlChars.Cr & "(For further queries, please contact your local accounting team)", "Request Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Select
    End Sub
#End Region

#Region "Update Pospect"
    ''' <summary>
    ''' A form opened without a prospect creates a new one; otherwise the prospect it was opened for
    ''' is updated.
    ''' </summary>
    Private Sub SignUpProspect(ByVal OrderNo As Integer)
        If MyProspect Is Nothing Then
            AddProspect(OrderNo)
        Else
            UpdateProspect(OrderNo)
        End If
    End Sub

    Private Sub AddProspect(ByVal OrderNo As Integer)
        Dim newProspect As VOProspect = CurrentSite.GetNewOTIISProspectObject()

        With newProspect
            .Language = SelectedLanguage
            ' The plain address lines copy the boxes in order, while the Alt lines take them in
            ' reverse: AltAddressLine1 gets box 3 and AltAddressLine3 gets box 1.
            .AddressLine1 = txtAltAddressLine1.Text
            .AddressLine2 = txtAltAddressLine2.Text
            .AddressLine3 = txtAltAddressLine3.Text
            .AltAddressLine1 = txtAltAddressLine3.Text
            .AltAddressLine2 = txtAltAddressLine2.Text
            .AltAddressLine3 = txtAltAddressLine1.Text
            .AltCompanyName = txtAltCompanyName.Text
            .AltFirstName = txtAltFirstName.Text
            .AltLastName = txtAltLastname.Text
            .BusinessTypeID = SelectedBusinesssType.IndustryID
            .Email = txtEmail.Text
            .Mobile = txtMobile.Text
            .PostCode = txtPostCode.Text
            .ProvisionUsername = txtHottdeskUsername.Text.Trim
            .Salutation = cboTitle.SelectedItem
            .Telephone = txtContactPhone.Text
            .NameOnCard = txtNameOnCard.Text
            .CardNumber = txtCardNumber.Text.Trim
            .CardVerifyNo = txtCardID.Text.Trim
            .CreditCardType = SelectedCreditCardType
            ' MMYY: the month item followed by the last two digits of the four-digit year item.
            .ExpiryDate = CStr(cboMonth.SelectedItem) & Microsoft.VisualBasic.Right(CStr(cboYear.SelectedItem), 2)

            If txtKatkanaName.Visible = True Then .KanaCompanyName = txtKatkanaName.Text
        End With

        ' The stored amount, deposit and set-up fee are re-read from the text boxes, so they match
        ' what was charged as long as nothing changed after the payment.
        newProspect.Amount = GrandTotal
        newProspect.OrderNo = OrderNo
        newProspect.PaymentDate = Today

        'Add Deposit amt (if any)
        newProspect.Deposit = DepositAmt

        'Add Set Up Fee
        newProspect.SetUpFee = SetUpFeeAmt


        'Add Discount (if any)
        If DiscountRate > 0 Then newProspect.AddDiscount(1, DiscountRate)

        ' Items are added before Update so they are saved with the prospect, and the activation
        ' email goes out only after the prospect has been saved.
        Me.AddSelectedItems(newProspect)
        newProspect.Update()

        CurrentSite.SendActivationEmail(newProspect.ProspectID, newProspect.Language.LanguageID)
    End Sub

    ''' <summary>
    ''' Adds each ticked package at its current price; suite rental uses the suite item with the
    ''' price the user typed.
    ''' </summary>
    Private Sub AddSelectedItems(ByVal voProspect As VOProspect)
        If chkAddress.Checked Then
            voProspect.AddPurchaseItem(MyAddress.ItemID, MyAddressPrice)
        End If

        If chkComm.Checked Then
            voProspect.AddPurchaseItem(MyCommunication.ItemID, MyCommunicationPrice)
        End If

        If chkMeeting.Checked Then
            voProspect.AddPurchaseItem(MyMeeting.ItemID, MyMeetingPrice)
        End If

        If chkPlatinum.Checked Then
            voProspect.AddPurchaseItem(MyPlatinum.ItemID, MyPlatinumPrice)
        End If

        If chkPlatinumPlus.Checked Then
            voProspect.AddPurchaseItem(MyPlatinumPlus.ItemID, MyPlatinumPlusPrice)
        End If

        If chkOffice.Checked Then
            voProspect.AddPurchaseItem(MySuite.ItemID, MyOfficePrice)
        End If
    End Sub

    ''' <summary>
    ''' Writes the form back to the existing prospect, using the reverse of the mapping
    ''' ShowMakePayment used to pre-fill the address boxes, then saves through UpdateDetails and
    ''' sends the activation email.
    ''' </summary>
    Private Sub UpdateProspect(ByVal OrderNo As Integer)
        With MyProspect
            .MyLanguage = SelectedLanguage
            .Country = txtAltAddressLine1.Text
            .City = txtAltAddressLine2.Text
            .Address = txtAltAddressLine3.Text
            .CompanyName = txtAltCompanyName.Text
            .Firstname = txtAltFirstName.Text
            .Lastname = txtAltLastname.Text
            .BusinessType = SelectedBusinesssType
            .Email = txtEmail.Text
            .Mobile = txtMobile.Text
            .PostCode = txtPostCode.Text
            .Salutation = cboTitle.SelectedItem
            .Phone = txtContactPhone.Text
            .NameOnCard = txtNameOnCard.Text
            .CardNumber = txtCardNumber.Text.Trim
            .CardVerifyNo = txtCardID.Text.Trim
            .CreditCardType = SelectedCreditCardType
            .ExpiryDate = CStr(cboMonth.SelectedItem) & Microsoft.VisualBasic.Right(CStr(cboYear.SelectedItem), 2)

            If txtKatkanaName.Visible = True Then .KanaCompanyName = txtKatkanaName.Text
        End With

        MyProspect.Amount = GrandTotal
        MyProspect.OrderNo = OrderNo
        MyProspect.PaymentDate = Today

        'Add Deposit amt (if any)
        MyProspect.Deposit = DepositAmt

        'Add Set Up Fee
        MyProspect.SetUpFee = SetUpFeeAmt


        'Add Discount (if any)
        If DiscountRate > 0 Then MyProspect.AddDiscount(1, DiscountRate)

        Me.AddSelectedItems()
        MyProspect.UpdateDetails()

        CurrentSite.SendActivationEmail(MyProspect.ProspectID, MyProspect.MyLanguage.LanguageID)
    End Sub

    ''' <summary>
    ''' Same item rules as the VOProspect overload, applied to the existing prospect.
    ''' </summary>
    Private Sub AddSelectedItems()
        If chkAddress.Checked Then
            MyProspect.AddPurchaseItem(MyAddress.ItemID, MyAddressPrice)
        End If

        If chkComm.Checked Then
            MyProspect.AddPurchaseItem(MyCommunication.ItemID, MyCommunicationPrice)
        End If

        If chkMeeting.Checked Then
            MyProspect.AddPurchaseItem(MyMeeting.ItemID, MyMeetingPrice)
        End If

        If chkPlatinum.Checked Then
            MyProspect.AddPurchaseItem(MyPlatinum.ItemID, MyPlatinumPrice)
        End If

        If chkPlatinumPlus.Checked Then
            MyProspect.AddPurchaseItem(MyPlatinumPlus.ItemID, MyPlatinumPlusPrice)
        End If

        If chkOffice.Checked Then
            MyProspect.AddPurchaseItem(MySuite.ItemID, MyOfficePrice)
        End If

    End Sub

#End Region

#Region "Property field"
    ''' <summary>
    ''' The subtotal, rental, discount and deposit boxes accept only decimal input; a rejected key
    ''' is reported in the status bar.
    ''' </summary>
    Private Sub txtTotal_KeyPress( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs _
        ) Handles txtSubTotal.KeyPress, txtOffice.KeyPress, txtDiscount.KeyPress, txtDeposit.KeyPress
        ValidateDecimalKeyPress(sender, e, False)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub

    ''' <summary>
    ''' The username box accepts only the keys that ValidateLowerCaseKeyPress allows.
    ''' </summary>
    Private Sub txtUsername_KeyPress( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs _
        ) Handles txtHottdeskUsername.KeyPress
        ValidateLowerCaseKeyPress(sender, e)
        If e.Handled Then StatusBarPanel1.Text = "Please enter valie character"
    End Sub

    ''' <summary>
    ''' The card number and verification code boxes accept digits only.
    ''' </summary>
    Private Sub txtCardNumber_KeyPress( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs _
        ) Handles txtCardNumber.KeyPress, txtCardID.KeyPress
        ValidateIntegerKeyPress(sender, e)
        If e.Handled Then StatusBarPanel1.Text = "Please enter numeric value"
    End Sub


    ''' <summary>
    ''' Choosing the placeholder clears and locks the state and card post code; any real country
    ''' rebuilds the state list through LoadState.
    ''' </summary>
    Private Sub cboISOCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboISOCountry.SelectedIndexChanged
        If cboISOCountry.SelectedIndex <= 0 Then
            cboState.SelectedIndex = -1
            cboState.Enabled = False
            txtCCPostCode.Enabled = False
        Else
            LoadState()
        End If
    End Sub
#End Region

End Class
