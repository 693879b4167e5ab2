''' <summary>An accounting period of a site (tblAccountPeriod), coded yyyyMM.</summary>
Partial Public Class AccountPeriod
    Inherits OTIISObject
    Implements IComparable

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    ''' <summary>Periods sort newest first (the period lists show the latest ones at the top).</summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        Return String.Compare(CType(obj, AccountPeriod).PeriodCode, PeriodCode)
    End Function

    Public ReadOnly Property PeriodCode() As String
        Get
            Return GetStr("PeriodCode")
        End Get
    End Property

    Public ReadOnly Property SiteID() As String
        Get
            Return GetStr("SiteID")
        End Get
    End Property

    Public ReadOnly Property PeriodStatus() As OTIISPeriodStatus
        Get
            Return [Get]("PeriodStatus")
        End Get
    End Property

    Public ReadOnly Property StartDate() As Date
        Get
            Return [Get]("StartDate")
        End Get
    End Property

    Public ReadOnly Property EndDate() As Date
        Get
            Return [Get]("EndDate")
        End Get
    End Property

    Public ReadOnly Property TransStartDate() As Date
        Get
            Return [Get]("TransStartDate")
        End Get
    End Property

    Public Property TransCloseDate() As Date
        Get
            Return [Get]("TransCloseDate")
        End Get
        Set(ByVal Value As Date)
            [Set]("TransCloseDate", Value)
        End Set
    End Property

    ''' <summary>For example "March 2024 (202403)".</summary>
    Public Function ToDescription() As String
        Return StartDate.ToString("MMMM yyyy") & " (" & PeriodCode & ")"
    End Function

    ''' <summary>
    ''' The period Months before this one; when the DataSet does not hold it, a period with its
    ''' code and calendar dates that is not part of the DataSet.
    ''' </summary>
    Public Function GetPreviousPeriod(ByVal Months As Integer) As AccountPeriod
        Dim start As New Date(CInt(PeriodCode.Substring(0, 4)), CInt(PeriodCode.Substring(4, 2)), 1)
        start = start.AddMonths(-Months)
        Dim code As String = start.ToString("yyyyMM")
        Dim r As DataRow = FirstRow("tblAccountPeriod", "SiteID=" & Q(SiteID) & " AND PeriodCode=" & Q(code))
        If r Is Nothing Then
            r = _Row.Table.NewRow()
            r("SiteID") = SiteID
            r("PeriodCode") = code
            r("PeriodStatus") = OTIISPeriodStatus.osClosed
            r("StartDate") = start
            r("EndDate") = start.AddMonths(1).AddDays(-1)
            r("TransStartDate") = start
            r("TransCloseDate") = start.AddMonths(1).AddDays(-1)
        End If
        Return New AccountPeriod(r)
    End Function
End Class
