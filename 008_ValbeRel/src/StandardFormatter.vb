''' <summary>
''' GetDateString returns the same dd MMMM, yyyy pattern for every language code, listed or not, so
''' month names follow the current culture. GetAmountString picks a pattern with thousands
''' separators and 0 to 4 fixed decimals; any other count falls back to ToString. The patterns put
''' no digit before the point, so 0.5 at one place gives .5, and zero at no places gives an empty
''' string.
''' </summary>
Public Module StandardFormatter

    Public Function GetDateString(ByVal dt As Date, ByVal LanguageCode As String) As String

        Select Case LanguageCode
            Case "ENG"
                Return Format(dt, "dd MMMM, yyyy")
            Case "JPN"
                Return Format(dt, "dd MMMM, yyyy")
            Case "FRE"
                Return Format(dt, "dd MMMM, yyyy")
            Case "CHS"
                Return Format(dt, "dd MMMM, yyyy")
            Case "CHT"
                Return Format(dt, "dd MMMM, yyyy")
            Case "DUT"
                Return Format(dt, "dd MMMM, yyyy")
            Case "THA"
                Return Format(dt, "dd MMMM, yyyy")
        End Select

        Return Format(dt, "dd MMMM, yyyy")
    End Function

    Public Function GetAmountString(ByVal amount As Decimal, ByVal decimalPoint As Byte) As String
        Select Case decimalPoint
            Case 0
                Return Format(amount, "#,###")
            Case 1
                Return Format(amount, "#,###.0")
            Case 2
                Return Format(amount, "#,###.00")
            Case 3
                Return Format(amount, "#,###.000")
            Case 4
                Return Format(amount, "#,###.0000")
            Case Else
                Return amount.ToString
        End Select

    End Function

End Module
