' Carries out the final actions of an online virtual-office setup wizard and validates each wizard
' page. CreateAllVirtualOffice walks the application's purchases to create virtual-office and
' rental allocations, one hottdesk membership and a set-up fee transaction. UpdateExtension,
' UpdatePaymentOption and AddReceipt write extension, card and payment data to the shared _Client
' against CurrentSite. ValidatePage dispatches on a tab page's Tag to one validator per page; a
' failing validator shows a warning and moves focus to the offending field. The extension item and
' price are re-read from their text boxes each time they are used, not cached.
Imports OTIISSystemLib
Imports ValbeRel
Imports ElmeZo
Imports MindFusion
Imports SASPExceptionLib
Imports DocGenLib
Imports Xceed.Grid
Partial Public Class frmOnlineVirtualSetUpWizard
    Inherits System.Windows.Forms.Form

#Region "Private"

    ''' <summary>
    ''' Runs in a fixed order: every virtual-office purchase first, then every rental purchase, then
    ''' one hottdesk membership, then the set-up fee. Each loop makes its own full pass over
    ''' AllPurcharses and filters by item type, so purchases of any other type are ignored.
    ''' </summary>
    Private Sub CreateAllVirtualOffice()
        Dim MyPurchases As OnlinePurchase
        For Each MyPurchases In MyApplication.AllPurcharses
            If MyPurchases.AvailableItem.ItemType = OTIISItemType.VOItem Then
                CreateVirtualOfficeAllocation(MyPurchases)
                ' A new virtual sale of quantity 1, dated at the server's date, is added only when
                ' GetActiveVirtualSales finds none for this item ID.
                If _Client.GetActiveVirtualSales(MyPurchases.AvailableItem.ItemID) Is Nothing Then
                    _Client.AddNewVirtualSales(MyPurchases.AvailableItem, 1, OTIISServerTime.Date)
                End If
            End If

        Next

        For Each MyPurchases In MyApplication.AllPurcharses
            If MyPurchases.AvailableItem.ItemType = OTIISItemType.RentalItem Then
                CreateOfficeRentalAllocation(MyPurchases)
            End If
        Next

        ' Take action for the office membership
        If MyApplication.AllPurcharses.Count > 0 Then
            ' Membership is created once for the whole application, not once per purchase, and
            ' only when at least one purchase exists.
            CreateAllHottdeskMembership()
        End If

        ' Take action for the Set Up fee ...
        If MyApplication.SetUpFee > 0 Then
            Dim SetUpFeeItem As AvailableItem
            ' Looks up the site's suite-office set-up fee item; a fee above zero cannot be billed
            ' without it.
            SetUpFeeItem = CurrentSite.GetSetUpFeeItem(OTIISSetUpFeeType.SFSuiteOff)
            If SetUpFeeItem Is Nothing Then
                OTIISMessageBox.Show("Could not find set up fee item in the current site." & vbNewLine & "Set up fee transaction will not be entered", "Set Up Fee Item Not Found", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                ' Because the fee is the last step, leaving here only skips the fee transaction;
                ' the allocations and the membership above have already been created.
                Exit Sub
            End If
            ' Bills quantity 1 at the application's set-up fee on the server date. The description
            ' comes from the fee item's alternate name in the application's language, and the item
            ' is fetched again to get that name.
            CurrentSite.AddTransaction(SetUpFeeItem, _Client, 1, MyApplication.SetUpFee, OTIISServerTime.Date, CurrentSite.GetSetUpFeeItem(OTIISSetUpFeeType.SFSuiteOff).AltItemName(MyApplication.LanguageID), "")
        End If

    End Sub
    ''' <summary>
    ''' Returns 0 for empty or non-numeric text; otherwise reads the number using the current culture.
    ''' </summary>
    Private ReadOnly Property ExtPrice() As Decimal
        Get
            If Not IsNumeric(Me.txtExtPrice.Text.Trim) Then Return 0
            ' CDec parses the same trimmed text that IsNumeric accepted, so "  45 " yields 45, and
            ' a negative number passes through unchanged.
            Return CDec(Me.txtExtPrice.Text.Trim)
        End Get
    End Property
    Private ReadOnly Property ExtItem() As AvailableItem
        Get
            ' Looked up again on every read, so it reflects the current text box and is Nothing
            ' when the code matches no item in the site.
            Return CurrentSite.GetAvailableItemByCode(txtExtItem.Text.Trim)
        End Get
    End Property
    ''' <summary>
    ''' Releases the extension from its prospect hold for the primary contact, allocates it, and
    ''' then sets the client's department. If the typed extension is not found, nothing is allocated
    ''' but the department is still set.
    ''' </summary>
    Private Sub UpdateExtension()

        Dim MyExtension As Extension
        MyExtension = CurrentSite.Location.GetExtension(txtExtension.Text.Trim)
        Dim PrimaryContact As Contact
        ' The contact at index 0 is treated as the primary contact and receives both the release
        ' and the allocation.
        PrimaryContact = _Client.GetContact(0)

        Try

            If Not MyExtension Is Nothing Then

                MyExtension.ReleaseProspect(PrimaryContact)
                ' ExtItem and ExtPrice are properties that read txtExtItem and txtExtPrice at this
                ' moment, so any edits made after validation are what get allocated.
                AddExtensionAllocation(ExtItem, PrimaryContact, MyExtension, StartDate, ExtPrice, Me.chkExtMarkUp.Checked)
            End If

            ' This sits inside the Try, so the department is not updated if the release or the
            ' allocation throws.
            _Client.Department = SelectedDepartment
        Catch ex As System.Runtime.InteropServices.ExternalException
            ' External exceptions are only logged, with no message to the user; any other
            ' exception is shown in a message box. Either way the department update is skipped.
            LogErr(ex.ToString)
        Catch ex As Exception
            OTIISMessageBox.Show(ex.Message, "Cannot allocate extension", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Splits the allocation into two calls: the first month starting at ExtStartDate, then a
    ''' recurring allocation starting one month later. For example, a start of 15 March gives a
    ''' first-month charge from 15 March and recurring charges from 15 April. Only the second call
    ''' receives the AcceptMarkUp choice.
    ''' </summary>
    Private Sub AddExtensionAllocation(ByVal ExtItem As AvailableItem, ByVal PrimaryContact As Contact, ByVal Extension As Extension, ByVal ExtStartDate As Date, ByVal ExtPrice As Decimal, ByVal AcceptMarkUp As Boolean)

        CurrentSite.AllocateExtensionForFirstMonth(ExtItem, PrimaryContact, Extension, ExtStartDate, ExtPrice, "", False, False)
        CurrentSite.AllocateExtension(ExtItem, PrimaryContact, Extension, ExtStartDate.AddMonths(1), ExtPrice, "", AcceptMarkUp, False, False)

    End Sub

    Private Sub CreateAllHottdeskMembership()

        'Create a hottdesk membership package for the Virtual office
        CreateHottdeskPacakge() ' add default hottdesk package
    End Sub

    Private ReadOnly Property MyHottdeskPackage() As HottdeskPackage
        Get
            ' Fetched from the site's country on every access, so CreateHottdeskPacakge queries it
            ' once for the null check and again for each add call.
            Return CurrentSite.Country.GetDefaultHottdeskPackage
        End Get
    End Property

    Private Sub CreateHottdeskPacakge()

        ' Without a default package, no membership is added and the user is informed, but the
        ' caller carries on with its remaining steps.
        If MyHottdeskPackage Is Nothing Then
            OTIISMessageBox.Show("No Default Hottdesk Membership data found" & vbNewLine & "Recurring allocation will not be set at this time", "Data Not Found", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim EndDate As Date
        ' With no discount period, a single active package at the full hottdesk price starts on
        ' StartDate; the day of the month does not change the call made.
        If MyApplication.GetDiscountPeriod <= 0 Then
            If StartDate.Day = 1 Then
                _Client.GetPrimaryContact.AddHottdeskClientPackageActive(MyHottdeskPackage, StartDate, MyApplication.GetTotalHottdeskPrice, True)
            Else
                _Client.GetPrimaryContact.AddHottdeskClientPackageActive(MyHottdeskPackage, StartDate, MyApplication.GetTotalHottdeskPrice, True)
            End If
        Else

                Dim theStartDate As Date = dtpStartDate.Value
                Dim EndStartDate As Date
                ' The discount window starts at the date picker's value, runs for
                ' GetDiscountPeriod months and ends the day before. For example, a 1 January start
                ' with a 3-month period ends on 31 March.
                EndDate = theStartDate.AddMonths(MyApplication.GetDiscountPeriod).AddDays(-1)
                EndStartDate = EndDate

                'adding discount membership package
                Dim DiscountPercentage As Decimal = MyApplication.GetTotalHottdeskPrice() * MyApplication.GetDiscountRate()

                If MyApplication.GetDiscountPeriod > 0 Then
                    ' The discounted package covers StartDate through EndDate at the discounted
                    ' total price.
                    _Client.GetPrimaryContact.AddHottdeskClientPackage(MyHottdeskPackage, StartDate, EndDate, MyApplication.GetTotalHottdeskDiscountPrice, True)
                End If

                ' The full-price active package starts the day after the discount ends, 1 April in
                ' the example above, so the discounted end and the full-price start leave no gap
                ' or overlap.
                _Client.GetPrimaryContact.AddHottdeskClientPackageActive(MyHottdeskPackage, EndStartDate.AddDays(1), MyApplication.GetTotalHottdeskPrice)

            End If

    End Sub

    ''' <summary>
    ''' Sets the client to pay by the payment type with code "CC" and to pay the invoice amount. The
    ''' debit day equals the start date's day of the month, so a start on the 17th debits on the
    ''' 17th.
    ''' </summary>
    Private Sub UpdatePaymentOption()
        _Client.ActivatePaymentOption = False
        _Client.PaymentType = theSystem.GetPaymentType("CC")
        _Client.PayInvoiceAmount = True
        _Client.DebitDay = StartDate.Day

        ' Card number, verification number, holder, type and expiry are copied to the client only
        ' when the site's country is not a PCI country; otherwise they are not set here.
        If Not CurrentSite.Country.IsPCICountry Then
            _Client.CardNumber = MyApplication.CreditCardNumber
            _Client.CardID = MyApplication.CardVerifyNo
            _Client.CreditCardHolder = MyApplication.CardHolder
            _Client.CreditCardType = MyApplication.CreditCardType
            _Client.CreditCardExpiryDate = MyApplication.ExpiryDate
        End If

    End Sub


    Private Sub AddReceipt()
        ' Starts with the site's rental item as a fallback charge item, then replaces it with the
        ' first purchase's item. The loop exits after one pass, so only the first purchase counts.
        Dim MyChargeItem As AvailableItem = CurrentSite.GetAvailableItemByType(OTIISItemType.RentalItem)
        Dim MyPurchases As OnlinePurchase
        For Each MyPurchases In MyApplication.AllPurcharses
            MyChargeItem = MyPurchases.AvailableItem
            Exit For
        Next


        ' A deposit is billed only when it is positive, dated at the payment date and charged
        ' against the chosen item.
        If MyApplication.Deposit > 0 Then
            _Client.AddDepositBilled(MyChargeItem, MyApplication.Deposit, MyApplication.PaymentDate, "Deposit (Online Sales)")

        End If

        ' The receipt is always added, in the site's open period, for the amount paid, whether or
        ' not a deposit was billed.
        _Client.AddReceipt(CurrentSite.GetOpenPeriod, MyApplication.PaymentDate, MyApplication.AmountPaid, MyApplication.NoeteForReceipt, OTIISPaymentMethod.VisaON)
    End Sub

    'Cancel Wizard
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    'Wizard Navigator tab (Page)
    ' Each page's Tag holds its position in _PageList.
    Private Enum TabItem
        StartPage
        ClientCodePage
        PrimaryContactPage
        ContactDetailsPage
        AddressPage
        VirtualOfficePage
        ExtensionPage
    End Enum

    ''' <summary>
    ''' Matches the page's Tag text against the numeric form of each TabItem value, because CStr of
    ''' an enum yields its number; for example, Tag "4" selects ValidateAddressPage. A page with an
    ''' unrecognized Tag passes.
    ''' </summary>
    Private Function ValidatePage(ByVal Page As System.Windows.Forms.TabPage) As Boolean
        Dim sTag As String
        sTag = Page.Tag
        If sTag = CStr(TabItem.StartPage) Then
            ValidatePage = True
        ElseIf sTag = CStr(TabItem.ClientCodePage) Then
            ValidatePage = ValidateClientCodePage()
        ElseIf sTag = CStr(TabItem.PrimaryContactPage) Then
            ValidatePage = ValidatePrimaryContactPage()
        ElseIf sTag = CStr(TabItem.ContactDetailsPage) Then
            ValidatePage = ValidateContactDetailsPage()
        ElseIf sTag = CStr(TabItem.AddressPage) Then
            ValidatePage = ValidateAddressPage()
        ElseIf sTag = CStr(TabItem.VirtualOfficePage) Then
            ValidatePage = ValidateVirtualOfficePage()
        ElseIf sTag = CStr(TabItem.ExtensionPage) Then
            ValidatePage = ValidateExtensionPage()
        Else
            ValidatePage = True
        End If

    End Function
    Private Sub ShowWarningMessage(ByVal msg As String)
        OTIISMessageBox.Show(msg, "Client Set up Wizard", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
    End Sub
    ''' <summary>
    ''' Checks in this order: not blank, no inner space, every character a letter or digit, exactly
    ''' six characters, not already used in the site, then a non-blank company name. For example,
    ''' "ab12cd" is upper-cased to "AB12CD", passes the character and length checks, and is then
    ''' looked up as "AB12CD".
    ''' </summary>
    Private Function ValidateClientCodePage() As Boolean

        Dim iCounter As Integer
        Dim MyCode() As Char


        If Me.txtCode.Text.Trim.Length <= 0 Then
            ShowWarningMessage("Client Code cannot be blank")
            Me.txtCode.Focus()
            Return False
        ElseIf InStr(Me.txtCode.Text.Trim, " ") > 0 Then
            ShowWarningMessage("Client Code cannot include blank space")
            Me.txtCode.SelectAll()
            Me.txtCode.Focus()
            Return False
        End If

        MyCode = Me.txtCode.Text.Trim.ToUpper.ToCharArray
        For iCounter = 0 To MyCode.Length - 1
            If Not ValidChar(MyCode(iCounter)) Then
                ShowWarningMessage(MyCode(iCounter) & " is an invalid character and cannot be used for the client code")
                Me.txtCode.SelectAll()
                Me.txtCode.Focus()
                Return False
            End If
        Next

        ' Length is counted on the trimmed text, so letters count toward the six characters just
        ' as digits do.
        If Me.txtCode.Text.Trim.Length <> 6 Then
            ShowWarningMessage("Client Code must consist of 6 digits")
            Me.txtCode.SelectAll()
            Me.txtCode.Focus()
            Return False
        Else
            ' A WebException from the existence check is logged, reported as a network issue and
            ' fails the page, so the code is not accepted without the check.
            Try
                If CurrentSite.IsClientExisting(Me.txtCode.Text.Trim.ToUpper) Then
                    ShowWarningMessage("This client code is already existing in the system")
                    Me.txtCode.Focus()
                    Me.txtCode.SelectAll()
                    Return False
                End If
            Catch ex As System.Net.WebException
                LogErr(ex.ToString)
                OTIISMessageBox.Show(ex.Message & vbNewLine & "Network Issue prevented the requird action", "Network Issues", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                Return False
            End Try

            If Me.txtCompanyName.Text.Trim.Length = 0 Then
                ShowWarningMessage("Company name cannot be blank")
                Me.txtCompanyName.Focus()
                Return False
            Else
                Return True
            End If
        End If

    End Function

    ''' <summary>
    ''' Applies only the character rule of ValidateClientCodePage: there is no blank, space, length
    ''' or existence check and no change of focus, so an empty code returns True.
    ''' </summary>
    Private Function CheckClientCode() As Boolean

        Dim MyCode() As Char
        Dim iCounter As Integer


        MyCode = Me.txtCode.Text.Trim.ToUpper.ToCharArray
        For iCounter = 0 To MyCode.Length - 1
            If Not ValidChar(MyCode(iCounter)) Then
                ShowWarningMessage(MyCode(iCounter) & " is an invalid character and cannot be used for the client code")
                Return False
            End If
        Next

        Return True
    End Function
    Private Function ValidChar(ByVal val As Char) As Boolean
        ' Accepts ASCII codes 48–57, 65–90 and 97–122, that is, digits and upper- and lower-case
        ' Latin letters; spaces, punctuation and every other code are rejected.
        Select Case Asc(val)
            Case 48 To 57
                'numbers
                Return True
            Case 65 To 90
                Return True
            Case 97 To 122
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' The first name is checked before the last name, so only the first blank field is reported
    ''' and focused.
    ''' </summary>
    Private Function ValidatePrimaryContactPage() As Boolean
        If Me.txtFirstname.Text.Trim.Length = 0 Then
            ShowWarningMessage("firstname cannot be blank")
            Me.txtFirstname.Focus()
            Return False
        ElseIf Me.txtLastname.Text.Trim.Length = 0 Then
            ShowWarningMessage("lastname cannot be blank")
            Me.txtLastname.Focus()
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' E-mail is checked before phone, and neither is checked for format, only for being non-blank
    ''' after trimming.
    ''' </summary>
    Private Function ValidateContactDetailsPage() As Boolean
        If Me.txtEmail.Text.Trim.Length = 0 Then
            ShowWarningMessage("Email cannot be blank")
            Me.txtEmail.Focus()
            Return False
        ElseIf Me.txtPhone.Text.Trim.Length = 0 Then
            ShowWarningMessage("Phone number cannot be blank")
            Me.txtPhone.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Function ValidateAddressPage() As Boolean

        ' Always passes; this page adds no requirement.
        Return True

    End Function


    Private Function ValidateVirtualOfficePage() As Boolean
        ' Always passes; this page adds no requirement.
        Return True
    End Function

    Private Sub btnViewOnlinePurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgOnlinePurchase.DoubleClick, btnViewOnlinePurchase.Click
        ' CurrentRowIndex is -1 when no row is current. Otherwise it is used directly as the index
        ' into AllPurcharses, which relies on the grid rows being in the collection's order.
        If dgOnlinePurchase.CurrentRowIndex > -1 Then
            Dim Frm As New frmOnlineVirtualSale
            Frm.ShowEdit(MyApplication.AllPurcharses.Item(dgOnlinePurchase.CurrentRowIndex))
        End If
    End Sub

    ''' <summary>
    ''' An empty extension box means no extension is wanted, and the page passes. Otherwise the
    ''' extension must exist and must not be in use by a different prospect, and the page needs an
    ''' extension-type item code, a numeric price and a department.
    ''' </summary>
    Private Function ValidateExtensionPage() As Boolean
        If Me.txtExtension.Text.Trim.Length = 0 Then
            Return True
        Else
            Dim MyExtension As Extension
            MyExtension = CurrentSite.Location.GetExtension(Me.txtExtension.Text.Trim)

            If MyExtension Is Nothing Then
                ShowWarningMessage("Extension number not found")
                Me.txtExtension.SelectAll()
                Me.txtExtension.Focus()
                Return False
            ElseIf MyExtension.VOProspectID <> MyApplication.ProspectID AndAlso MyExtension.IsInUse Then
                ' An extension held by this application's prospect, or one not in use, is
                ' accepted. When another prospect holds it, this message is shown and the function
                ' ends without assigning a result, so it returns False.
                OTIISMessageBox.Show(MyExtension.ExtensionNo & " is already allocated to the other client", "Allocated Extension Number", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.txtExtension.SelectAll()
                Me.txtExtension.Focus()
            Else
                ' Stores the looked-up item in _ExtItem; UpdateExtension later reads the ExtItem
                ' property instead, which looks the code up again.
                _ExtItem = CurrentSite.GetAvailableItemByCode(Me.txtExtItem.Text.Trim)
                If _ExtItem Is Nothing Then
                    ShowWarningMessage("Invalid Entry, please enter valid item code for extension")
                    Me.txtExtItem.Focus()
                    Return False
                ElseIf _ExtItem.ItemType <> OTIISItemType.ExtensionItem Then
                    ShowWarningMessage("Invalid Entry, please enter valid item code for extension")
                    Me.txtExtItem.Focus()
                    Return False
                ElseIf Me.txtExtPrice.Text.Trim.Length = 0 Then
                    ShowWarningMessage("Invalid Entry, please enter positive numeric value")
                    Me.txtExtPrice.Focus()
                    Return False
                ElseIf Not IsNumeric(Me.txtExtPrice.Text.Trim) Then
                    ShowWarningMessage("Invalid Entry, please enter positive numeric value")
                    Me.txtExtPrice.SelectAll()
                    Me.txtExtPrice.Focus()
                    Return False
                ElseIf Not CurrentSite.Country.Currency.UseDecimal And InStr(Me.txtExtPrice.Text, CurrentSite.CurrencyDecimalSeparator) > 0 Then
                    ' A price is rejected when the country's currency uses no decimals and the
                    ' typed text contains the site's decimal separator. For example, "12.50" fails
                    ' where the separator is ".", while "12" passes.
                    ShowWarningMessage("cannot use decimal value for " & CurrentSite.Country.Currency.Description)
                    Me.txtExtPrice.SelectAll()
                    Me.txtExtPrice.Focus()
                    Return False
                ElseIf cboDepartment.SelectedIndex <= -1 Then
                    ShowWarningMessage("Please select Department Code")
                    Me.cboDepartment.SelectAll()
                    Me.cboDepartment.Focus()
                    Return False
                Else
                    ' The department is taken by the combo box's selected index, which relies on
                    ' the list order matching theSystem's department indexing. A Nothing result
                    ' fails the page the same way as having no selection.
                    _Department = theSystem.GetDepartment(cboDepartment.SelectedIndex)

                    If _Department Is Nothing Then
                        ShowWarningMessage("Please select Department Code")
                        Me.cboDepartment.SelectAll()
                        Me.cboDepartment.Focus()
                        Return False
                    End If
                    Return True
                End If
            End If
        End If

    End Function

#End Region
End Class
