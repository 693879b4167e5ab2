Imports OTIISDBLib.OTIISDB

''' <summary>The client of a preview invoice, its lines, its totals by activity and the comments on it.</summary>
Partial Public Class InvoicePreview

    ''' <summary>
    ''' The client is looked up through Client.Find from the row's ClientID on every read. Nothing
    ''' is cached, so repeated use repeats the lookup.
    ''' </summary>
    Public ReadOnly Property Client() As Client
        Get
            Return Client.Find([Get]("ClientID"))
        End Get
    End Property

    ''' <summary>
    ''' This returns the AgingBalance column converted to Decimal. The 30 in the property name is
    ''' not applied as any filter or arithmetic here.
    ''' </summary>
    Public ReadOnly Property AgingBalance30() As Decimal
        Get
            Return [Get]("AgingBalance")
        End Get
    End Property

    ''' <summary>
    ''' This builds the filter shared by the line views and subtotals below. It always restricts to
    ''' this invoice's InvoiceNo, and each argument that is not Nothing adds one more condition
    ''' through AndFilter. ActivityID goes through CStr first, so Q always receives a string. With
    ''' both arguments Nothing, the filter selects every line of the invoice.
    ''' </summary>
    Private Function LineFilter(ByVal Activity As ActivityGroup, ByVal Item As AvailableItem) As String
        Dim f As String = "InvoiceNo=" & Q(InvoiceNo)
        If Activity IsNot Nothing Then f = AndFilter(f, "ActivityID=" & Q(CStr(Activity.ActivityID)))
        If Item IsNot Nothing Then f = AndFilter(f, "ItemID=" & Q(Item.ItemID))
        Return f
    End Function

    ''' <summary>
    ''' The three overloads return views over tblInvoiceLinePreview ordered by InvoiceLineNo. Only
    ''' the filter from LineFilter differs between them.
    ''' </summary>
    Public Function GetAllInvoiceLinePreviews() As DataView
        Return View("tblInvoiceLinePreview", LineFilter(Nothing, Nothing), "InvoiceLineNo")
    End Function

    Public Function GetAllInvoiceLinePreviews(ByVal Activity As ActivityGroup) As DataView
        Return View("tblInvoiceLinePreview", LineFilter(Activity, Nothing), "InvoiceLineNo")
    End Function

    Public Function GetAllInvoiceLinePreviews(ByVal Item As AvailableItem) As DataView
        Return View("tblInvoiceLinePreview", LineFilter(Nothing, Item), "InvoiceLineNo")
    End Function

    ''' <summary>
    ''' This sums BillingAmount over the lines of one activity group. A group with no lines gives 0.
    ''' </summary>
    Public Function GetSubTotal(ByVal Activity As ActivityGroup) As Decimal
        Return SumLines("tblInvoiceLinePreview", LineFilter(Activity, Nothing))
    End Function

    Public Function GetSubTotal(ByVal Item As AvailableItem) As Decimal
        Return SumLines("tblInvoiceLinePreview", LineFilter(Nothing, Item))
    End Function

    ''' <summary>
    ''' SumLines is Shared and Friend so Invoice can reuse it for tblInvoiceLine. DataTable.Compute
    ''' returns DBNull when no row matches, which is mapped to 0 here. For example, lines of 100.00
    ''' and 25.50 matching the filter give 125.50.
    ''' </summary>
    Friend Shared Function SumLines(ByVal Table As String, ByVal Filter As String) As Decimal
        Dim s As Object = Tbl(Table).Compute("SUM(BillingAmount)", Filter)
        If IsDBNull(s) Then Return 0D
        Return CDec(s)
    End Function

    ''' <summary>The subtotal of the client's invoice of the period before (of the activity group when given).</summary>
    Public ReadOnly Property LastMonthSubTotal(Optional ByVal Activity As ActivityGroup = Nothing) As Decimal
        Get
            ' The period is resolved from this preview's SiteID and PeriodCode. When the site has
            ' no such period, the result is 0.
            Dim period As AccountPeriod = OTIISSystem.GetSite(GetStr("SiteID")).GetAccountPeriod(GetStr("PeriodCode"))
            If period Is Nothing Then Return 0D
            ' GetPreviousPeriod(1) asks for the period one step back. GetInvoice searches only
            ' rows present in tblInvoice, so a missing prior invoice also yields 0.
            Dim inv As Invoice = Client.GetInvoice(period.GetPreviousPeriod(1))
            If inv Is Nothing Then Return 0D
            ' Without an activity, the stored SubTotal of the invoice row is used, with a null
            ' column read as 0. IIf evaluates both branches, which is harmless here because
            ' reading a null column returns DBNull rather than throwing. With an activity, the
            ' subtotal is recomputed from that invoice's lines, which may first fetch them for the
            ' site and period.
            If Activity Is Nothing Then Return CDec(IIf(inv._Row.IsNull("SubTotal"), 0D, inv._Row("SubTotal")))
            Return inv.GetSubTotal(Activity)
        End Get
    End Property

#Region "Comments (saved at once through the database's procedures)"

    ''' <summary>
    ''' Each lookup first calls the site's LoadComments. It then takes the first row of the given
    ''' comment table for this invoice, narrowed by ActivityID when one is given.
    ''' </summary>
    Private Function CommentRow(ByVal Table As String, Optional ByVal ActivityID As Object = Nothing) As DataRow
        OTIISSystem.GetSite(GetStr("SiteID")).LoadComments()
        Dim f As String = "InvoiceNo=" & Q(InvoiceNo)
        If ActivityID IsNot Nothing Then f &= " AND ActivityID=" & Q(CStr(ActivityID))
        Return FirstRow(Table, f)
    End Function

    ''' <summary>
    ''' This returns an empty string, never Nothing, when no comment row exists or the column is
    ''' null.
    ''' </summary>
    Private Function ReadComment(ByVal Table As String, ByVal Column As String, Optional ByVal ActivityID As Object = Nothing) As String
        Dim r As DataRow = CommentRow(Table, ActivityID)
        If r Is Nothing OrElse r.IsNull(Column) Then Return String.Empty
        Return CStr(r(Column))
    End Function

    ''' <summary>Keeps the saved comment in the loaded data as well.</summary>
    Private Sub KeepComment(ByVal Table As String, ByVal Column As String, ByVal Value As String, Optional ByVal ActivityID As Object = Nothing)
        ' When no comment row exists yet, one is built with the invoice's keys, the creator, the
        ' server time and Closed set to False. The row is stamped and added, so the next read
        ' finds it locally.
        Dim r As DataRow = CommentRow(Table, ActivityID)
        If r Is Nothing Then
            r = NewRow(Table)
            r("InvoiceNo") = InvoiceNo
            r("ClientID") = [Get]("ClientID")
            r("PeriodCode") = [Get]("PeriodCode")
            r("SiteID") = [Get]("SiteID")
            If ActivityID IsNot Nothing Then r("ActivityID") = CStr(ActivityID)
            r("Createby") = Sys.Username : r("DateCreated") = OTIISSystem.ServerTime : r("Closed") = False
            OTIISObject.Stamp(r)
            r(Column) = Value
            AddRow(r)
        End If
        ' The value is also set on an existing row. AcceptChanges then marks the row unchanged,
        ' because the database procedure has already stored the comment and a later update of the
        ' table should not write it again.
        r(Column) = Value
        r.AcceptChanges()
    End Sub

    ''' <summary>
    ''' The database procedure runs first. If it throws, KeepComment is never reached and the loaded
    ''' data keeps the old comment.
    ''' </summary>
    Private Sub SaveComment(ByVal Type As CommentType, ByVal Table As String, ByVal Column As String, ByVal Value As String)
        Sys.DB.UpdateComments(GetStr("ClientID"), GetStr("PeriodCode"), Value, Sys.Username, Type)
        KeepComment(Table, Column, Value)
    End Sub

    ''' <summary>
    ''' This follows the same order as SaveComment. The activity ID is passed to the procedure as a
    ''' string and used to find or create the local row for that activity.
    ''' </summary>
    Private Sub SaveVariationComment(ByVal Type As VariationCommentType, ByVal Table As String, ByVal Column As String, ByVal ActivityID As Object, ByVal Value As String)
        Sys.DB.UpdateVariationComments(GetStr("ClientID"), GetStr("PeriodCode"), CStr(ActivityID), Value, Sys.Username, Type)
        KeepComment(Table, Column, Value, ActivityID)
    End Sub

    ''' <summary>
    ''' The four plain comment properties differ only in comment type, table and column. tblComments
    ''' keeps its text in Comments, tblCommentsSnr in SnrComments, and both outstanding tables in
    ''' Comments.
    ''' </summary>
    Public Property Comments() As String
        Get
            Return ReadComment("tblComments", "Comments")
        End Get
        Set(ByVal Value As String)
            SaveComment(CommentType.Comments, "tblComments", "Comments", Value)
        End Set
    End Property

    Public Property SnrComments() As String
        Get
            Return ReadComment("tblCommentsSnr", "SnrComments")
        End Get
        Set(ByVal Value As String)
            SaveComment(CommentType.CommentsSnr, "tblCommentsSnr", "SnrComments", Value)
        End Set
    End Property

    Public Property CommentsOutstanding() As String
        Get
            Return ReadComment("tblCommentsOutstanding", "Comments")
        End Get
        Set(ByVal Value As String)
            SaveComment(CommentType.CommentsOutstanding, "tblCommentsOutstanding", "Comments", Value)
        End Set
    End Property

    Public Property SnrCommentsOustanding() As String
        Get
            Return ReadComment("tblCommentsOutstandingSnr", "Comments")
        End Get
        Set(ByVal Value As String)
            SaveComment(CommentType.CommentsOutStandingSnr, "tblCommentsOutstandingSnr", "Comments", Value)
        End Set
    End Property

    ''' <summary>
    ''' The property is indexed by activity: each activity of the invoice has its own comment row,
    ''' created locally on the first save.
    ''' </summary>
    Public Property CommentsVariation(ByVal ActivityID As Object) As String
        Get
            Return ReadComment("tblCommentsVariation", "Comments", ActivityID)
        End Get
        Set(ByVal Value As String)
            SaveVariationComment(VariationCommentType.CommentsVariation, "tblCommentsVariation", "Comments", ActivityID, Value)
        End Set
    End Property

    Public Property SnrCommentVariation(ByVal ActivityID As Object) As String
        Get
            Return ReadComment("tblCommentsVariationSnr", "SnrComments", ActivityID)
        End Get
        Set(ByVal Value As String)
            SaveVariationComment(VariationCommentType.CommentsVariationSnr, "tblCommentsVariationSnr", "SnrComments", ActivityID, Value)
        End Set
    End Property

    ''' <summary>
    ''' This is the method form of CommentsVariation, and it triggers the same LoadComments call on
    ''' every read.
    ''' </summary>
    Public Function GetCommentsForVariation(ByVal ActivityID As Object) As String
        Return CommentsVariation(ActivityID)
    End Function

    Public Function GetSnrCommentsForVariation(ByVal ActivityID As Object) As String
        Return SnrCommentVariation(ActivityID)
    End Function

#End Region

End Class

Partial Public Class InvoiceLinePreview

    Public ReadOnly Property IsCallChargeTransaction() As Boolean
        Get
            ' Each flag compares TransactionType with a different OTIISTransactionType value, so a
            ' line is at most one of the two.
            Return TransactionType = OTIISTransactionType.CallDetailRecord
        End Get
    End Property

    Public ReadOnly Property IsInternetBillingTransaction() As Boolean
        Get
            Return TransactionType = OTIISTransactionType.InternetUsage
        End Get
    End Property
End Class

''' <summary>The lines of a closed invoice (tblInvoiceLine), read from the database for its period when not loaded.</summary>
Partial Public Class Invoice

    ''' <summary>
    ''' Keys are SiteID followed by PeriodCode, and the list is shared by every Invoice in the
    ''' process. A key is added after its lines are merged and is not removed here, so each site and
    ''' period is fetched from the database at most once.
    ''' </summary>
    Private Shared _LinesRead As New List(Of String)

    Private Function LineFilter(ByVal Activity As ActivityGroup, ByVal Item As AvailableItem) As String
        Dim key As String = GetStr("SiteID") & GetStr("PeriodCode")
        If Not _LinesRead.Contains(key) Then
            ' This fetches all invoice lines of the site for the period, not only this invoice's,
            ' so other invoices of that period then filter locally. Merge with preserveChanges
            ' True keeps local edits over incoming values, and MissingSchemaAction.Ignore drops
            ' columns the local table lacks. For example, SiteID S1 and period P7 give the key
            ' S1P7.
            Tbl("tblInvoiceLine").Merge(Sys.DB.GetAllInvoiceLinesBySite(GetStr("SiteID"), GetStr("PeriodCode")).Tables(0), True, MissingSchemaAction.Ignore)
            _LinesRead.Add(key)
        End If
        ' After the load, the filter is built as in InvoicePreview.LineFilter, but from the
        ' InvoiceNo column read as text.
        Dim f As String = "InvoiceNo=" & Q(GetStr("InvoiceNo"))
        If Activity IsNot Nothing Then f = AndFilter(f, "ActivityID=" & Q(CStr(Activity.ActivityID)))
        If Item IsNot Nothing Then f = AndFilter(f, "ItemID=" & Q(Item.ItemID))
        Return f
    End Function

    Public Function GetAllInvoiceLines() As DataView
        Return View("tblInvoiceLine", LineFilter(Nothing, Nothing), "InvoiceLineNo")
    End Function

    Public Function GetAllInvoiceLines(ByVal Activity As ActivityGroup) As DataView
        Return View("tblInvoiceLine", LineFilter(Activity, Nothing), "InvoiceLineNo")
    End Function

    Public Function GetAllInvoiceLines(ByVal Item As AvailableItem) As DataView
        Return View("tblInvoiceLine", LineFilter(Nothing, Item), "InvoiceLineNo")
    End Function

    ''' <summary>
    ''' GetSubTotal is Friend so LastMonthSubTotal can sum a past invoice's lines for one activity
    ''' group.
    ''' </summary>
    Friend Function GetSubTotal(ByVal Activity As ActivityGroup) As Decimal
        Return InvoicePreview.SumLines("tblInvoiceLine", LineFilter(Activity, Nothing))
    End Function
End Class

Partial Public Class Client

    ''' <summary>The client's invoice of the period, Nothing when not invoiced (or not loaded).</summary>
    Public Function GetInvoice(ByVal Period As AccountPeriod) As Invoice
        ' The result is Nothing when no period is given or no row in tblInvoice matches the client
        ' and period. Each call wraps the row in a new Invoice.
        If Period Is Nothing Then Return Nothing
        Dim r As DataRow = FirstRow("tblInvoice", Filter() & " AND PeriodCode=" & Q(Period.PeriodCode))
        If r Is Nothing Then Return Nothing
        Return New Invoice(r)
    End Function

    Public Function GetAllRecurringCharge() As DataView
        Return View("tblRecurringCharge", Filter(), "ItemCode")
    End Function

    Public Function GetAllRecurringCharge(ByVal Activity As ActivityGroup) As DataView
        ' Activity and Item must not be Nothing in these overloads: their ID is read directly,
        ' which throws NullReferenceException.
        Return View("tblRecurringCharge", Filter() & " AND ActivityID=" & Q(CStr(Activity.ActivityID)), "ItemCode")
    End Function

    Public Function GetAllRecurringCharge(ByVal Item As AvailableItem) As DataView
        Return View("tblRecurringCharge", Filter() & " AND ItemID=" & Q(Item.ItemID), "ItemCode")
    End Function

    Public ReadOnly Property DeliveryCount() As Integer
        Get
            ' The count uses the same filter as GetDeliveryOption, so valid indexes run from 0 to
            ' DeliveryCount - 1.
            Return Rows("tblDeliveryOption", Filter()).Length
        End Get
    End Property

    Public Function GetDeliveryOption(ByVal Index As Integer) As DeliveryOption
        ' Rows are sorted by DeliveryCode before indexing, so an index selects the option in code
        ' order. An index outside the range throws IndexOutOfRangeException.
        Return New DeliveryOption(Rows("tblDeliveryOption", Filter(), "DeliveryCode")(Index))
    End Function

    ''' <summary>Builds the preview invoices of the client's site again after a charge changed.</summary>
    Public Sub UpdatePreviewData()
        DefaultSite.GeneratePreviewInvoices(False)
    End Sub
End Class
