' Collects the parameter values that a document-generation report template needs before it runs.
' The constructor takes a DocTemplate and calls LoadParameters, which picks a handler by the
' template's category ID. Most handlers open a category-specific form, hand it the shared
' _DocParamArr list and the template, and turn the form's result into OK or Cancel. A few handlers
' fill values themselves through SetUpParam, or fill them with no form at all. CreateDocParams
' then copies the list into the typed Params array, so callers read DialogResult and Params once
' construction returns.
Imports OTIISSystemLib.DatabaseObjects
Imports DocGenLib
Imports DocGenLib.DocGenWebReference

Public Class ReportRequestManager

    ''' <summary>
    ''' The template being requested. Its category chooses the handler, and its DocParamInfo entries
    ''' limit which names SetUpParam will accept.
    ''' </summary>
    Private _DocTemplate As DocTemplate
    ''' <summary>
    ''' Shared output list of DGParameter objects. Every form handler passes this same reference to
    ''' its form, and SetUpParam appends to it as well. Items are stored as Object and converted
    ''' only in CreateDocParams.
    ''' </summary>
    Private _DocParamArr As ArrayList
    ''' <summary>
    ''' Typed copy of _DocParamArr, built once at the end of the constructor. Entries added to the
    ''' list afterwards do not appear here.
    ''' </summary>
    Private _Params As DGParameter()
    Private _PeriodList As ArrayList


    ''' <summary>
    ''' Private alias for _DocTemplate. Each handler passes it to its form as the template whose
    ''' parameters are being collected.
    ''' </summary>
    Private ReadOnly Property Report() As DocTemplate
        Get
            Return _DocTemplate
        End Get
    End Property

    ''' <summary>
    ''' Gives callers the live list, not a copy, so its contents match what the forms and SetUpParam
    ''' added.
    ''' </summary>
    Friend ReadOnly Property DocParamArr() As ArrayList
        Get
            Return _DocParamArr
        End Get
    End Property

    ''' <summary>
    ''' The array that CreateDocParams filled during construction. For a category with no matching
    ''' handler, or one that added nothing, it is a zero-length array rather than Nothing.
    ''' </summary>
    Friend ReadOnly Property Params() As DGParameter()
        Get
            Return _Params
        End Get
    End Property

    ''' <summary>
    ''' Outcome of the request. Inside this class the name also resolves to the same-named enum
    ''' type, so DialogResult.OK and DialogResult.Cancel read as enum values. If LoadParameters
    ''' matches no category, nothing assigns it and it keeps the enum's default of None.
    ''' </summary>
    Friend Property DialogResult() As DialogResult

    ''' <summary>
    ''' The order of steps matters. The list must exist before LoadParameters, because the forms and
    ''' SetUpParam add to it. CreateDocParams must run last so that Params holds every entry the
    ''' chosen handler produced.
    ''' </summary>
    Friend Sub New(ByVal DocTemp As DocTemplate)
        _DocTemplate = DocTemp
        ' Created before any handler runs. Otherwise the first Add by a form or by SetUpParam
        ' would hit a null list.
        _DocParamArr = New ArrayList

        ' Runs the handler for the template's category. That handler both fills _DocParamArr and
        ' sets DialogResult.
        LoadParameters()
        ' Snapshots whatever the handler added, including nothing when the user cancelled before
        ' any value was set.
        CreateDocParams()

    End Sub

    ''' <summary>
    ''' Dispatches on Report.Category.CategoryID, with one handler per category value. A category
    ''' missing from every Case runs no handler, which leaves the list empty and DialogResult unset.
    ''' </summary>
    Private Sub LoadParameters()

        Select Case Report.Category.CategoryID

            Case DocGenCategoryType.ReportByActivity
                OpenReportFormByActivity()

            Case DocGenCategoryType.ReportByCurrency
                OpenFormByCurrency()

            Case DocGenCategoryType.ReportByLanguage
                OpenReportByLanguage()

            Case DocGenCategoryType.ReportByLocation
                OpenReportFormByLocation()

            Case DocGenCategoryType.ReportByPeriod
                OpenReportFormByPeriodCodeOnly()

            Case DocGenCategoryType.ReportBySiteAndClientType
                OpenReportBySiteAndClientType()

            Case DocGenCategoryType.ReportBySite
                OpenReportFormBySite()

            Case DocGenCategoryType.ReportBySiteAndCreditCard
                OpenReportFormBySiteAndCreditCard()

            Case DocGenCategoryType.ReportBySiteAndPeriodCode
                OpenReportFormBySiteAndPeriodCode()

            ' Uses the same form as the site-and-period case at ReportBySiteAndPeriodCode, but
            ' enters it through ShowReportByFuturePeriodAndSite.
            Case DocGenCategoryType.ReportBySiteAndFuturePeriodCode
                OpenReportFormBySiteAndFuturePeriodCode()

            Case DocGenCategoryType.ReportBySiteAndPeriodRange
                OpenFormBySiteAndPeriodRange()

            Case DocGenCategoryType.ReportBySiteAndDateRange
                OpenReportBySiteAndDateRange()

            Case DocGenCategoryType.ReportBySiteAndDateRangeAndUsername
                OpenReportFormBySiteAndDateRangeAndUsername()

            ' The plain and the invoice variants of site-and-open-period share one handler, so
            ' both collect the same parameters.
            Case DocGenCategoryType.ReportBySiteAndOpenPeriod, DocGenCategoryType.InvoiceReportBySiteAndOpenPeriod
                OpenReportFormBySiteAndOpenPeriod()

            Case DocGenCategoryType.ReportBySiteAndPeriodAndUsername
                OpenReportFormBySiteAndPeriodAndUsername()

            Case DocGenCategoryType.ReportBySiteAndDateRangeAndClientTypeAndEnquriryStatus
                OpenReportFormBySiteAndDateRangeAndClientTypeAndEnquriryStatus()

            Case DocGenCategoryType.ReportBySiteAndDate
                OpenReportBySiteAndDate()

            Case DocGenCategoryType.ReportBySiteAndDateAndClientTypeAndEnquriryStatusAndAssignTo
                OpenReportFormBySiteAndDateAndClientTypeAndEnquriryStatusAndAssignTo()

            Case DocGenCategoryType.ReportByCountryAndPeriodCode
                OpenReportFormByCountryAndPeriodCode()

            ' Handled by the site-and-date-range form, entered through its country-specific
            ' method.
            Case DocGenCategoryType.ReportByCountryAndDateRange
                OpenReportByCountryAndDateRange()

            Case DocGenCategoryType.ReportByCountryAndPeriodRangeAndItemCharge
                OpenFormByCountryAndPeriodRangeAndItem()

            Case DocGenCategoryType.ReportByCountryAndCurrency
                OpenFormByCountryAndCurrency()

            Case DocGenCategoryType.ReportByCountry
                OpenReportFormByCountry()

            Case DocGenCategoryType.ReportByCountryAndPeriodRange
                OpenReportFormByCountryAndPeriodRange()

            Case DocGenCategoryType.ReportByCountryAndRanking
                OpenReportFormByCountryAndRanking()

            Case DocGenCategoryType.ReportByCountryAndPeriodAndClientType
                OpenReportFormByCountryAndPeriodAndClientType()

            Case DocGenCategoryType.ReportByAllCountryAndPeriod
                OpenReportFormByAllCountryAndPeriod()

            Case DocGenCategoryType.ReportByCountryAndCreditCardAndDateRange
                OpenreportFromByCountryAndCreditCardAndDateRange()

            Case DocGenCategoryType.ReportByCountryAndActivityItemAndPeriod
                OpenreportFromByCountryAndActivityItemAndPeriod()

            Case DocGenCategoryType.ReportByCountryAndDateRangeAndClientTypeAndEnquriryStatus
                OpenReportFormByCountryAndDateRangeAndClientTypeAndEnquriryStatus()

            Case DocGenCategoryType.ReportByCountryAndDateAndAssignTo
                OpenReportByCountryAndDateAndAssignTo()

            Case DocGenCategoryType.ReportByCityAndPeriod
                OpenFormByCityAndPeriod()

            ' This case and InvoiceReportByClientAndOpenPeriod below do not use a parameter form.
            ' They run a client search and write values through SetUpParam.
            Case DocGenCategoryType.ReportByClientOnly
                OpenFormByClientOnly()

            Case DocGenCategoryType.ReportByClientAndDateRange
                OpenFormByDateAndClient()

            Case DocGenCategoryType.ReportByClientAndPeriodRange
                OpenFormByPeriodRangeAndClient()

            Case DocGenCategoryType.InvoiceReportByClientAndOpenPeriod
                OpenFormByClientAndOpenPeriod()

            Case DocGenCategoryType.ReportByClientAndPeriod
                OpenFormByClientAndPeriod()

            Case DocGenCategoryType.ReportByGlobalIDAndPeriodRange
                OpenFormByGlobalIDAndPeriodRange()

            Case DocGenCategoryType.ReportByGlobalIDPeriodAndCurrency
                OpenFormByGlobalIDPeriodAndCurrency()

            Case DocGenCategoryType.ReportByCurrentUserAndDateRange
                OpenReportFormByCurrentUserAndDateRange()

            ' This category shows nothing to the user. Its handler reads the period and user from
            ' CurrentSite and CurrentUser and always reports OK.
            Case DocGenCategoryType.ReportByCurrentUserAndOpenPeriod
                OpenReportFormByCurrentUserAndOpenPeriod()

            Case DocGenCategoryType.ReportByItem
                OpenItemChargeByItem()

            Case DocGenCategoryType.ReportByActivityItem
                OpenItemChargeByActivity()

            Case DocGenCategoryType.ReportByItemAndDateRange
                OpenItemChargeByDateRange()

            Case DocGenCategoryType.ReportByItemAndPeriod
                OpenItemChargeByPeriod()

            Case DocGenCategoryType.ReportByItemAndPeriodRange
                OpenItemChargeByPeriodRange()

            Case DocGenCategoryType.ReportByInternetSummaryBillingPeriod
                OpenInternetUsageSummaryViewForm()

            Case DocGenCategoryType.ReportByLocationAndBillingPeriod
                OpenFormByLocationAndBillingPeriod()

            Case DocGenCategoryType.ReportByInternetUsageDetail
                OpenInternetUsageDetailForm()

            Case DocGenCategoryType.ReportByInternetDailyUsage
                OpenInternetDailyUsageForm()

            Case DocGenCategoryType.ReportByInternetDailyUsageAllLocation
                OpenInternetDailyUsageAllLocationForm()

            Case DocGenCategoryType.ReportByVlanAndLocationAndDateRange
                OpenReportByVLANAndLocationAndDateRange()

            Case DocGenCategoryType.ReportVOAgreement
                OpenReportVOAgreement()

            Case DocGenCategoryType.ReportByDate
                OpenFormByDate()
        End Select

    End Sub

    ''' <summary>
    ''' Converts the accumulated list into the DGParameter array exposed as Params.
    ''' </summary>
    Private Sub CreateDocParams()
        ' The upper bound is Count - 1. With 3 entries this gives indices 0 to 2. With 0 entries
        ' the bound is -1, which yields an empty array.
        ReDim _Params(_DocParamArr.Count - 1)
        For i As Integer = 0 To _DocParamArr.Count - 1
            ' Each list item is cast to DGParameter, so the list must hold only that type. Forms
            ' and SetUpParam are expected to add only DGParameter objects.
            _Params(i) = CType(_DocParamArr(i), DGParameter)
        Next
    End Sub

    ''' <summary>
    ''' Typical form handler. It creates the form and passes the shared list and template to its
    ''' Show method. It then reads the form's DialogResult straight after that call returns, mapping
    ''' OK to OK and any other value, such as Cancel, Abort or None, to Cancel. Values are expected
    ''' to come back in _DocParamArr.
    ''' </summary>
    Private Sub OpenReportFormByActivity()
        Dim f As New frmReportByActivity
        f.ShowReportByActivity(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the handler above, using the location form.
    ''' </summary>
    Private Sub OpenReportFormByLocation()
        Dim f As New frmReportByLocation
        f.ShowReportByLocation(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Site-only entry point of frmReportBySite. The site-and-open-period handler further down uses
    ''' another entry point of the same form.
    ''' </summary>
    Private Sub OpenReportFormBySite()

        Dim f As New frmReportBySite
        f.ShowReportBySite(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' The form's entry method is ShowReportByCreditCard, even though this handler serves the
    ''' site-and-credit-card category.
    ''' </summary>
    Private Sub OpenReportFormBySiteAndCreditCard()
        Dim f As New frmReportBySiteAndCreditCard
        f.ShowReportByCreditCard(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Site-and-date-range form. The country-and-date-range handler reuses this form class through
    ''' another method.
    ''' </summary>
    Private Sub OpenReportBySiteAndDateRange()
        Dim f As New frmReportBySiteAndDateRange
        f.ShowReportBySiteAndDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub OpenReportBySiteAndDate()
        Dim f As New frmReportBySiteAndDate
        f.ShowReportBySiteAndDate(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub OpenFormBySiteAndPeriodRange()
        Dim f As New frmReportBySiteAndPeriodRange
        f.ShowReportBySiteAndPeriodRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' frmReportBySiteAndPeriod entered through its future-period method. The site-and-period-code
    ''' handler uses the same class with ShowReportByPeriodAndSite.
    ''' </summary>
    Private Sub OpenReportFormBySiteAndFuturePeriodCode()

        Dim f As New frmReportBySiteAndPeriod
        f.ShowReportByFuturePeriodAndSite(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Collects site, date range, client type and enquiry status through a single form.
    ''' </summary>
    Private Sub OpenReportFormBySiteAndDateRangeAndClientTypeAndEnquriryStatus()
        Dim f As New frmReportBySiteEnquiryStatusAndClientType
        f.ShowReportBySiteAndClientTypeAndEnquiryStatus(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Like the handler above, plus an assign-to selection, on its own form class.
    ''' </summary>
    Private Sub OpenReportFormBySiteAndDateAndClientTypeAndEnquriryStatusAndAssignTo()
        Dim f As New frmReportBySiteEnquiryStatusAndClientTypeAndAssignTo
        f.ShowReportBySiteAndClientTypeAndEnquiryStatusAndAssignTo(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub OpenFormByClientOnly()
        Dim f As New frmSearchClient
        ' Shows the client search with an empty string as its argument.
        f.ShowClientDialog(String.Empty)

        If f.DialogResult = DialogResult.OK Then
            ' f.Client is read only on OK, so a cancelled search never touches it.
            SetUpParam("@clientID", f.Client.ClientID)
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

        ' Dispose runs after f.Client has been read, and it runs on both the OK and the Cancel
        ' path.
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Despite the name, this shows the client-and-date-range form through its
    ''' ShowReportByDateRange method.
    ''' </summary>
    Private Sub OpenFormByDateAndClient()

        Dim f As New frmReportByClientAndDateRange
        f.ShowReportByDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Client-and-single-period form. Compare the period-range variant below.
    ''' </summary>
    Private Sub OpenFormByClientAndPeriod()
        Dim f As New frmReportByClientAndPeriod
        f.ShowClientAndPeriod(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub OpenFormByClientAndOpenPeriod()
        Dim f As New frmSearchClient
        f.ShowClientDialog(String.Empty)

        If f.DialogResult = DialogResult.OK Then
            SetUpParam("@clientID", f.Client.ClientID)
            ' Chain: client, then its DefaultSite, then GetOpenPeriod(), then PeriodCode. Each
            ' link is read only after OK, and SetUpParam adds a value only if the template
            ' declares @PeriodCode.
            SetUpParam("@PeriodCode", f.Client.DefaultSite.GetOpenPeriod().PeriodCode)
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

        ' Released after both parameters have been read from f.Client.
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Client plus a range of periods.
    ''' </summary>
    Private Sub OpenFormByPeriodRangeAndClient()
        Dim f As New frmReportByClientAndPeriodRange
        f.ShowClientAndPeriodRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Both global-ID handlers call ShowReportByGlobalClient, but on different form classes.
    ''' </summary>
    Private Sub OpenFormByGlobalIDAndPeriodRange()
        Dim f As New frmReportByGlobalIDAndPeriod
        f.ShowReportByGlobalClient(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Same entry-method name as above, on the form that also collects a currency.
    ''' </summary>
    Private Sub OpenFormByGlobalIDPeriodAndCurrency()
        Dim f As New frmReportByGlobalIDPeriodAndCurrency
        f.ShowReportByGlobalClient(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' City and period form, entered through ShowReportByPeriodAndCity.
    ''' </summary>
    Private Sub OpenFormByCityAndPeriod()
        Dim f As New frmReportByCityAndPeriod
        f.ShowReportByPeriodAndCity(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Currency only. The country-and-currency handler uses another form class that has a method of
    ''' the same name.
    ''' </summary>
    Private Sub OpenFormByCurrency()

        Dim f As New frmReportByCurrency
        f.ShowReportByCurrency(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If


    End Sub

    ''' <summary>
    ''' Reuses frmReportBySiteAndDateRange, with the country variant of its entry method.
    ''' </summary>
    Private Sub OpenReportByCountryAndDateRange()
        Dim f As New frmReportBySiteAndDateRange
        f.ShowReportByCountryAndDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' The form class includes assign-to, but it is entered through ShowReportByCountryAndDate.
    ''' </summary>
    Private Sub OpenReportByCountryAndDateAndAssignTo()
        Dim f As New frmReportByCountryAndDateAndAssignTo
        f.ShowReportByCountryAndDate(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Country and currency, through frmReportByCountryAndCurrency.ShowReportByCurrency.
    ''' </summary>
    Private Sub OpenFormByCountryAndCurrency()
        Dim f As New frmReportByCountryAndCurrency
        f.ShowReportByCurrency(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' frmReportByPeriodAndCountry serves three categories: country only (here), country with
    ''' period code, and all countries with period. Each uses its own Show method.
    ''' </summary>
    Private Sub OpenReportFormByCountry()
        Dim f As New frmReportByPeriodAndCountry
        f.ShowReportByCountry(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Country and ranking form.
    ''' </summary>
    Private Sub OpenReportFormByCountryAndRanking()
        Dim f As New frmReportByCountryAndRanking
        f.ShowReportByCountryRanking(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Called ShowReportByCountry, as in the country-only handler, but on the client-type form
    ''' class.
    ''' </summary>
    Private Sub OpenReportFormByCountryAndPeriodAndClientType()
        Dim f As New frmReportByCountryAndClientType
        f.ShowReportByCountry(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Third entry point of frmReportByPeriodAndCountry, this one for all countries.
    ''' </summary>
    Private Sub OpenReportFormByAllCountryAndPeriod()
        Dim f As New frmReportByPeriodAndCountry
        f.ShowReportByPeriodAndAllCountry(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Country, card type and date range on one form.
    ''' </summary>
    Private Sub OpenreportFromByCountryAndCreditCardAndDateRange()
        Dim f As New frmReportByCountryCardTypeAndDateRange
        f.ShowReportByCountryCreditCardDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Country, activity item and period on one form.
    ''' </summary>
    Private Sub OpenreportFromByCountryAndActivityItemAndPeriod()
        Dim f As New frmReportByCountryActivityItemAndPeriod
        f.ShowReportByCountryActivityItemAndPeriod(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Country and range of periods.
    ''' </summary>
    Private Sub OpenReportFormByCountryAndPeriodRange()
        Dim f As New frmReportByCountryAndPeriodRange
        f.ShowReportByCountryAndPeriodRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Country counterpart of the site, enquiry-status and client-type handler above.
    ''' </summary>
    Private Sub OpenReportFormByCountryAndDateRangeAndClientTypeAndEnquriryStatus()
        Dim f As New frmReportByCountryEnquiryStatusAndClientType
        f.ShowReportByCountryAndClientTypeAndEnquiryStatus(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' The form gathers the user and date range itself, unlike the current-user-and-open-period
    ''' handler below.
    ''' </summary>
    Private Sub OpenReportFormByCurrentUserAndDateRange()
        Dim f As New frmReportByUserAndDateRange
        f.ShowReportByUserAndDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Needs no user input. The period code comes from the open period of CurrentSite and the name
    ''' from CurrentUser. DialogResult is set to OK unconditionally, so this category never returns
    ''' Cancel. A value is added only where the template declares the name.
    ''' </summary>
    Private Sub OpenReportFormByCurrentUserAndOpenPeriod()
        SetUpParam("@PeriodCode", CurrentSite.GetOpenPeriod.PeriodCode)
        SetUpParam("@userName", CurrentUser.Username)
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Site, user and single period.
    ''' </summary>
    Private Sub OpenReportFormBySiteAndPeriodAndUsername()
        Dim f As New frmReportBySiteAndUserAndPeriod
        f.ShowReportBySiteAndUserAndPeriod(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Site, user and date range. Same shape as the handler above but with dates.
    ''' </summary>
    Private Sub OpenReportFormBySiteAndDateRangeAndUsername()
        Dim f As New frmReportBySiteAndUserAndDateRange
        f.ShowReportBySiteAndUserAndDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Item-charge form used for the country, period-range and item-charge category.
    ''' </summary>
    Private Sub OpenFormByCountryAndPeriodRangeAndItem()
        Dim f As New frmItemChargeReportByCountry
        f.ShowReportByPeriodAndCountry(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Period only.
    ''' </summary>
    Private Sub OpenReportFormByPeriodCodeOnly()
        Dim f As New frmReportByPeriodCode
        f.ShowReportByPeriod(_DocParamArr, Report)

        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Standard period entry point of the form that the future-period handler also uses.
    ''' </summary>
    Private Sub OpenReportFormBySiteAndPeriodCode()
        Dim f As New frmReportBySiteAndPeriod
        f.ShowReportByPeriodAndSite(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub OpenReprotFormBySiteAndFuturePeriodCode()

        Dim f As New frmReportBySiteAndPeriod
        f.ShowReportByFuturePeriodAndSite(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Site and client type.
    ''' </summary>
    Private Sub OpenReportBySiteAndClientType()

        Dim f As New frmReportBySiteAndClientType
        f.ShowReportBySiteAndClientType(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Period-and-country entry point of frmReportByPeriodAndCountry.
    ''' </summary>
    Private Sub OpenReportFormByCountryAndPeriodCode()
        Dim f As New frmReportByPeriodAndCountry
        f.ShowReportByPeriodAndCountry(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Reuses frmReportBySite through its open-period method. Both site-and-open-period categories
    ''' land here.
    ''' </summary>
    Private Sub OpenReportFormBySiteAndOpenPeriod()
        Dim f As New frmReportBySite
        f.ShowReportBySiteAndOpenPeriod(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' frmItemChargeReport serves four categories: by period (here), date range, activity and item.
    ''' Each uses its own Show method.
    ''' </summary>
    Private Sub OpenItemChargeByPeriod()
        Dim f As New frmItemChargeReport
        f.ShowReportByPeriod(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' The item-and-period-range category does not use frmItemChargeReport. It uses the client,
    ''' activity and period-range form.
    ''' </summary>
    Private Sub OpenItemChargeByPeriodRange()
        Dim f As New frmReportByClientAndActivityAndPeriodRange
        f.ShowReportByClientAndActivityAndPeriodRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' frmItemChargeReport, date-range entry point.
    ''' </summary>
    Private Sub OpenItemChargeByDateRange()
        Dim f As New frmItemChargeReport
        f.ShowReportByDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub
    ''' <summary>
    ''' frmItemChargeReport, activity entry point.
    ''' </summary>
    Private Sub OpenItemChargeByActivity()
        Dim f As New frmItemChargeReport
        f.ShowReportByActivity(_DocParamArr, Report)

        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' frmItemChargeReport, item entry point.
    ''' </summary>
    Private Sub OpenItemChargeByItem()
        Dim f As New frmItemChargeReport
        f.ShowReportByItem(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Location and billing period, entered through a method named ShowReportByPeriod.
    ''' </summary>
    Private Sub OpenFormByLocationAndBillingPeriod()
        Dim f As New frmReportByLocationAndBillingPeriod
        f.ShowReportByPeriod(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Handler for the internet usage summary category. It uses the site and billing-period form.
    ''' </summary>
    Private Sub OpenInternetUsageSummaryViewForm()
        Dim f As New frmReportBySiteAndBillingPeriod
        f.ShowReportBySiteAndBillingPeriod(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' frmReportByLocationAndVLAN backs three internet categories: usage detail (ShowReportByVLAN),
    ''' daily usage (ShowReportByDateRange) and daily usage for all locations
    ''' (ShowReportForAllLocation).
    ''' </summary>
    Private Sub OpenInternetUsageDetailForm()
        Dim f As New frmReportByLocationAndVLAN
        f.ShowReportByVLAN(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Date-range entry point of the location and VLAN form.
    ''' </summary>
    Private Sub OpenInternetDailyUsageForm()
        Dim f As New frmReportByLocationAndVLAN
        f.ShowReportByDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' All-location entry point of the same form.
    ''' </summary>
    Private Sub OpenInternetDailyUsageAllLocationForm()
        Dim f As New frmReportByLocationAndVLAN
        f.ShowReportForAllLocation(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' A separate form class that also covers the date, used by the VLAN, location and date-range
    ''' category.
    ''' </summary>
    Private Sub OpenReportByVLANAndLocationAndDateRange()
        Dim f As New frmReportByLocationAndVLANAndDate
        f.ShowReportByDateRange(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Date only.
    ''' </summary>
    Private Sub OpenFormByDate()
        Dim f As New frmReportByDate
        f.ShowReportByDate(_DocParamArr, Report)

        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Language only.
    ''' </summary>
    Private Sub OpenReportByLanguage()
        Dim f As New frmReportByLanguage
        f.ShowReportByLanguage(_DocParamArr, Report)


        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

    End Sub


    ''' <summary>
    ''' The agreement category is handled by frmReportByProspect.
    ''' </summary>
    Private Sub OpenReportVOAgreement()
        Dim f As New frmReportByProspect
        f.ShowReportByProspect(_DocParamArr, Report)
        If f.DialogResult = DialogResult.OK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Adds one DGParameter for each template parameter whose name matches ParamName, ignoring
    ''' case. If the template does not declare the name, nothing is added and no error is raised. A
    ''' name declared twice produces two entries.
    ''' </summary>
    Private Sub SetUpParam(ByVal ParamName As String, ByVal ParamValue As String)

        For i As Integer = 0 To Report.DocParamInfoCount - 1
            Dim info As DocParamInfo = Report.GetDocParamInfo(i)

            ' Both names are upper-cased before comparing. For example, the code's "@clientID" and
            ' a template name "@ClientID" both become "@CLIENTID" and match.
            If info.ParamName.ToUpper = ParamName.ToUpper Then
                Dim p As New DGParameter()
                ' The stored name keeps the template's spelling, not the caller's. In the example
                ' above the parameter is stored as "@ClientID".
                p.Param = info.ParamName
                p.ParamValue = ParamValue
                ' Appended to the shared list that CreateDocParams later copies into Params.
                _DocParamArr.Add(p)
            End If
        Next

    End Sub
End Class
