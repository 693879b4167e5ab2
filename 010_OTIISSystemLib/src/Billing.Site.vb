Imports System.IO

''' <summary>The site's recurring charges, charge lists, task records, loyalty credit and invoice files.</summary>
Partial Public Class Site

#Region "Recurring charges"

    ''' <summary>The allocation tables whose rows are charged every period (EndDate column name differs).</summary>
    Private Shared ReadOnly RecurringSources As String()() = { _
        New String() {"tblLease", "Enddate"}, New String() {"tblExtensionAllocation", "Enddate"}, _
        New String() {"tblVLANAllocation", "Enddate"}, New String() {"tblRecurringAllocation", "Enddate"}, _
        New String() {"tblVirtualOfficeAllocation", "Enddate"}, New String() {"tblHottdeskAllocation", "Enddate"}, _
        New String() {"tblHottdeskClientPackage", "EndDate"}}

    ''' <summary>Removes the site's recurring charges of the open period, so that they can be processed again.</summary>
    Public Sub RemoveRecurringCharge()
        For Each r As DataRow In Rows("tblRecurringCharge", SiteFilter())
            r.Delete()
        Next
    End Sub

    ''' <summary>
    ''' Charges every allocation of the site that runs in the recurring dates of the open period:
    ''' the price per charge unit (day, week, month) for the days it runs, with the item's taxes.
    ''' </summary>
    Public Sub ProcessRecurringCharge()
        Dim period As AccountPeriod = GetOpenPeriod()
        Dim fromDate As Date = period.RecStartDate, toDate As Date = period.RecEndDate
        Dim monthDays As Integer = (toDate - fromDate).Days + 1
        Dim minRef As Object = Tbl("tblRecurringCharge").Compute("MIN(RefNo)", "")
        Dim refNo As Integer = Math.Min(0, CInt(IIf(minRef Is DBNull.Value, 0, minRef)))
        For Each src As String() In RecurringSources
            If Tbl(src(0)) Is Nothing Then Continue For
            Dim f As String = AndFilter(SiteFilter(), "StartDate<=" & Q(toDate), "(" & src(1) & " IS NULL OR " & src(1) & ">=" & Q(fromDate) & ")")
            If Tbl(src(0)).Columns.Contains("Terminated") Then f = AndFilter(f, "(Terminated IS NULL OR Terminated=False)")
            For Each a As DataRow In Rows(src(0), f)
                Dim item As AvailableItem = AvailableItem.Find(SiteID, a("ItemID"))
                Dim c As Client = Client.Find(a("ClientID"))
                If item Is Nothing OrElse c Is Nothing Then Continue For
                Dim first As Date = IIf(CDate(a("StartDate")) > fromDate, CDate(a("StartDate")).Date, fromDate)
                Dim last As Date = IIf(a.IsNull(src(1)) OrElse CDate(a(src(1))) > toDate, toDate, CDate(NullIf(a(src(1)))).Date)
                Dim days As Integer = (last - first).Days + 1
                Dim price As Decimal = If(a.IsNull("Price"), 0D, CDec(a("Price")))
                Dim qty As Integer = If(a.Table.Columns.Contains("Qty") AndAlso Not a.IsNull("Qty"), CInt(a("Qty")), 1)
                Select Case If(a.Table.Columns.Contains("ChargeUnit") AndAlso Not a.IsNull("ChargeUnit"), CInt(a("ChargeUnit")), CInt(OTIISChargeUnit.Monthly))
                    Case OTIISChargeUnit.Daily : price = price * days
                    Case OTIISChargeUnit.Weekly : price = price * days / 7D
                    Case Else : price = price * days / monthDays
                End Select
                refNo -= 1
                Dim r As DataRow = NewAuditedRow("tblRecurringCharge")
                r("RefNo") = refNo
                r("ItemID") = item.ItemID
                r("ItemCode") = item.ItemCode
                r("ActivityID") = item.ActivityID
                r("ActivityCode") = item.ActivityCode
                Dim g As InvoiceGroup = item.ActivityGroup.InvoiceGroup
                If g IsNot Nothing Then
                    r("InvoiceID") = g.InvoiceID
                    r("InvoiceCode") = g.InvoiceCode
                End If
                SetClient(r, c)
                r("SiteID") = SiteID
                r("PeriodCode") = period.PeriodCode
                r("Unitqty") = qty
                r("UnitCharge") = CalculateDecimalVal(price)
                r("BillingAmount") = CalculateDecimalVal(price * qty)
                r("Tax") = CalculateDecimalVal(CDec(r("BillingAmount")) * item.TaxRate(first) / 100D)
                r("WithHeldTax") = IIf(ApplyWithHoldingTax, CalculateDecimalVal(CDec(r("BillingAmount")) * item.WithHoldingTaxRate(first) / 100D), 0D)
                r("Note") = item.ItemName & " " & first.ToShortDateString & " - " & last.ToShortDateString & If(a.Table.Columns.Contains("Note") AndAlso Not a.IsNull("Note"), " " & CStr(a("Note")), "")
                AddRow(r)
            Next
        Next
    End Sub

    Public Function GetAllRecurringCharge() As DataView
        Return GetAllRecurringCharge(String.Empty)
    End Function

    ''' <summary>The recurring charges of the site that match a RowFilter expression.</summary>
    Public Function GetAllRecurringCharge(ByVal Filter As String) As DataView
        Return View("tblRecurringCharge", AndFilter(SiteFilter(), Filter), "ClientCode, ItemCode")
    End Function

    Public Function GetAllRecurringCharge(ByVal Activity As ActivityGroup) As DataView
        Return GetAllRecurringCharge("ActivityID=" & Q(CStr(Activity.ActivityID)))
    End Function

    Public Function GetAllRecurringCharge(ByVal Item As AvailableItem) As DataView
        Return GetAllRecurringCharge("ItemID=" & Q(Item.ItemID))
    End Function

#End Region

#Region "Booking and courier charges"

    Private Function BookingFilter(ByVal ClientCode As String, ByVal FromDate As Date, ByVal ToDate As Date) As String
        Return AndFilter(SiteFilter(), "BookingNo IS NOT NULL", IIf(ClientCode.Length = 0, "", "ClientCode=" & Q(ClientCode)), _
                         "TransDate>=" & Q(FromDate.Date), "TransDate<" & Q(ToDate.Date.AddDays(1)))
    End Function

    ''' <summary>The charges of the site's resource bookings.</summary>
    Public Function GetBookingTransaction() As DataView
        Return View("tblCurrentTransaction", AndFilter(SiteFilter(), "BookingNo IS NOT NULL"), "TransDate DESC")
    End Function

    Public Function GetAllBookingTransactions(ByVal ClientCode As String, ByVal FromDate As Date, ByVal ToDate As Date) As DataView
        Return View("tblCurrentTransaction", BookingFilter(ClientCode, FromDate, ToDate), "TransDate DESC")
    End Function

    Public Function GetAllBookingTransactions(ByVal ClientCode As String, ByVal ActivityID As Object, ByVal FromDate As Date, ByVal ToDate As Date) As DataView
        Return View("tblCurrentTransaction", AndFilter(BookingFilter(ClientCode, FromDate, ToDate), "ActivityID=" & Q(CStr(ActivityID))), "TransDate DESC")
    End Function

    Public Function GetAllBookingTransactions(ByVal ClientCode As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ItemID As String) As DataView
        Return View("tblCurrentTransaction", AndFilter(BookingFilter(ClientCode, FromDate, ToDate), "ItemID=" & Q(ItemID)), "TransDate DESC")
    End Function

    ''' <summary>The site's courier charges, of one client when ClientID is given.</summary>
    Public Function GetAllCourierTransactions(ByVal ClientID As String) As DataView
        Return View("tblCurrentTransaction", AndFilter(SiteFilter(), "CourierCode IS NOT NULL", IIf(ClientID.Length = 0, "", "ClientID=" & Q(ClientID))), "TransDate DESC")
    End Function

    Public Function GetAllCourierTransactions(ByVal Day As Date, ByVal ClientID As String) As DataView
        Dim v As DataView = GetAllCourierTransactions(ClientID)
        v.RowFilter = AndFilter(v.RowFilter, "TransDate>=" & Q(Day.Date), "TransDate<" & Q(Day.Date.AddDays(1)))
        Return v
    End Function

#End Region

#Region "Loyalty credit"

    ''' <summary>The loyalty credit points of a client by period (stored procedure of the database).</summary>
    Public Function GetLoyaltyCreditList(ByVal ClientID As String) As DataView
        Return New DataView(Sys.DB.GetClientLoyaltyCredit(ClientID).Tables(0))
    End Function

    ''' <summary>The loyalty credit of the site's clients (view_LoyaltyCredit) matching a RowFilter expression.</summary>
    Public Function GetAllLoyaltyCreditPoint(ByVal Filter As String) As DataView
        Dim t As DataTable = Sys.DB.GetLoyaltyCreditList(SiteID).Tables(0)
        Return New DataView(t, Filter, "ClientCode", DataViewRowState.CurrentRows)
    End Function

    ''' <summary>Adds loyalty credit points to the client, recorded for the period.</summary>
    Public Sub AddLoyaltyCreditPoint(ByVal Amount As Decimal, ByVal PeriodCode As String, ByVal Client As Client, ByVal Note As String)
        Dim r As DataRow = NewAuditedRow("tblLoyaltyCreditTransaction")
        r("RefNo") = Math.Min(0, CInt(IIf(Tbl("tblLoyaltyCreditTransaction").Rows.Count = 0, 0, Tbl("tblLoyaltyCreditTransaction").Compute("MIN(RefNo)", "")))) - 1
        r("ClientID") = Client.ClientID
        r("SiteID") = SiteID
        r("Amount") = Amount
        r("PeriodCode") = PeriodCode
        r("Note") = Note
        AddRow(r)
        Client.LoyaltyCredit += Amount
    End Sub

#End Region

#Region "Invoice delivery"

    ''' <summary>Reads the site's invoice delivery options (OTIISDB.GetAllDeliveryOptions) into the data.</summary>
    Public Sub LoadDeliveryOptions()
        If Tbl("tblDeliveryOption").GetChanges() Is Nothing Then Sys.LoadTables(Sys.DB.GetAllDeliveryOptions(SiteID))
    End Sub

    ''' <summary>One row per client with a check column per delivery method and Itemised.</summary>
    Public Function GetAllDeliveryOptinos() As DeliveryOptionView
        LoadDeliveryOptions()
        Return New DeliveryOptionView(Me)
    End Function

    Private ReadOnly Property InvoiceRoot() As String
        Get
            Return Environment.GetEnvironmentVariable("USERPROFILE") & "\My Documents\O.T.I.I.S\Invoices\" & SiteID
        End Get
    End Property

    ''' <summary>The folder DocGen invoices of the period and language are downloaded to (Details when itemised, else Summary).</summary>
    Public Function InvoiceSourceFilePath(ByVal LanguageCode As String, ByVal PeriodCode As String, ByVal Itemised As Boolean) As String
        Return InvoiceRoot & "\" & PeriodCode & "\" & LanguageCode & "\" & IIf(Itemised, "Details", "Summary")
    End Function

    ''' <summary>The folder invoice files are sorted into, e.g. per delivery method and period; made when missing.</summary>
    Public Function DestinationDir(ByVal Folder As Object, ByVal SubFolder As String) As String
        Dim d As New DirectoryInfo(InvoiceRoot & "\Delivery\" & CStr(Folder) & "\" & SubFolder)
        If Not d.Exists Then d.Create()
        Return d.FullName
    End Function

#End Region

End Class

''' <summary>A task record opened from a preview invoice line (tblTaskRecord).</summary>
Public Class TaskRecord
    Inherits Task

    Public Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub
End Class
