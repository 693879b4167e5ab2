Public Module DateFormatter
 
    ''' <summary>
    ''' Argument order does not matter. The span is added to 0001-01-01 and whole months are read
    ''' off that date, so month lengths of year 1 apply. For example, Jan 1 to Mar 1 of a non-leap
    ''' year is 59 days, which lands on 0001-03-01 and gives 2.
    ''' </summary>
    Public Function GetMonthDifference(ByVal StartDate As Date, ByVal EndDate As Date) As Integer
        GetMonthDifference = 0

        Dim DateDiff As DateTime
        Dim Diff As TimeSpan
        Dim temp As New DateTime

        If EndDate > StartDate Then
            Diff = EndDate.Subtract(StartDate)
        Else
            Diff = StartDate.Subtract(EndDate)
        End If

        DateDiff = temp.Add(Diff)

        Dim Month As Integer = DateDiff.Year - 1
        GetMonthDifference = DateDiff.Month - 1
        GetMonthDifference += Month * 12

    End Function

    ''' <summary>
    ''' Format DateTime for Oracle or MsSql as a quoted yyyy-MM-dd HH:mm:ss.fff literal (Used as String in SQL statement)
    ''' </summary>
    ''' <param name="val">DateTime to format</param>
    ''' <returns>Quoted string containing yyyy-MM-dd HH:mm:ss.fff</returns>
    Public Function ParseDate(ByVal val As Date) As String
        Return "'" + CStr(val.Year) + "-" + Format(val.Month, "00") + "-" + Format(val.Day, "00") + " " + _
            AddZero(Hour(val)) + ":" + _
            AddZero(Minute(val)) + ":" + _
            AddZero(Second(val)) + "." + _
            AddZero(val.Millisecond, 3) + "'"
    End Function

    ''' <summary>
    ''' Integer arguments arrive converted to text. Longer input is returned unchanged, not cut to
    ''' DestLength.
    ''' </summary>
    Private Function AddZero(ByVal str As String, Optional ByVal DestLength As Integer = 2) As String
        Return str.PadLeft(DestLength, "0"c)
    End Function

    ''' <summary>
    ''' Convert string in form YYYYMMDD to date
    ''' </summary>
    ''' <param name="YYYYMMDD">String in form YYYYMMDD</param>
    ''' <returns>date</returns>
    Public Function ConvertDateStringToDate(ByVal YYYYMMDD As String) As Date
        ' Characters 1-4 are the year, 5-6 the month and the last two the day. Non-numeric text or
        ' an impossible date throws.
        Return New Date(CInt(Left(YYYYMMDD, 4)), CInt(Mid(YYYYMMDD, 5, 2)), CInt(Right(YYYYMMDD, 2)))
    End Function

    Public Function ConvertDateTimeStringDD_MM_YY_H24_mm_SSToDate(ByVal DD_MM_YY_h24_mm_SS As String) As Date
        ' Fixed positions DD-MM-YY HH:mm:SS: day 1-2, month 4-5, year 7-8, hour 10-11, minute
        ' 13-14, second 16-17. Separators are never checked, and the year is always 2000-2099.
        Return New Date(CInt(Mid(DD_MM_YY_h24_mm_SS, 7, 2)) + 2000, CInt(Mid(DD_MM_YY_h24_mm_SS, 4, 2)), CInt(Left(DD_MM_YY_h24_mm_SS, 2)), CInt(Mid(DD_MM_YY_h24_mm_SS, 10, 2)), CInt(Mid(DD_MM_YY_h24_mm_SS, 13, 2)), CInt(Mid(DD_MM_YY_h24_mm_SS, 16, 2)))
    End Function


    Public Function ConvertTimeStringH24_mm_SSToSec(ByVal H24_mm_SS As String) As Integer
        ' For example, 01:30:15 gives 3600 + 1800 + 15 = 5415.
        Return CInt(Left(H24_mm_SS, 2)) * 60 * 60 + CInt(CDbl(Mid(H24_mm_SS, 4, 2)) * 60) + CInt(Right(H24_mm_SS, 2))
    End Function

    ''' <summary>
    ''' Convert date to string in form YYYYMMDD
    ''' </summary>
    ''' <param name="dateVal">date to convert</param>
    ''' <returns>string</returns>
    Public Function ConvertDateToString(ByVal dateVal As Date) As String
        ' Month and day are zero-padded but the year is not, so years below 1000 give fewer than
        ' eight characters.
        Return CStr(dateVal.Year) + Format(dateVal.Month, "00") + Format(dateVal.Day, "00")
    End Function


End Module
