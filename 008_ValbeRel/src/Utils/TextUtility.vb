Namespace Utils
    Public Module TextUtility
        ''' <summary>
        ''' This function removes all characters other than: 0-9, a-z, A-Z
        ''' This function used to enforce the sender TextBox not to accept any other
        ''' Characters which will disrupt a generated SQL statement. 
        ''' </summary>
        ''' <param name="StringVal">The value to be trimmed</param>
        ''' <remarks></remarks>
        Public Function TrimToAlphaNumeric(ByVal StringVal As String) As String
            Dim StringWorker As Char()
            StringWorker = StringVal
            Dim FilteredString As String = String.Empty
            ' An empty input returns an empty string. For example, "ab-12 c!" becomes "ab12c".
            For i As Integer = 0 To StringWorker.Length - 1
                If ValidChar(StringWorker(i)) Then
                    FilteredString &= StringWorker(i)
                End If
            Next
            Return FilteredString
        End Function

        ''' <summary>
        ''' This function removes all characters other than: 0-9, a-z, A-Z, space and period
        ''' This function used to enforce the sender TextBox not to accept any other
        ''' Characters which will disrupt a generated SQL statement. 
        ''' </summary>
        ''' <param name="StringVal">The value to be trimmed</param>
        ''' <remarks></remarks>
        Public Function TrimToAlphaNumericWithSpace(ByVal StringVal As String) As String
            Dim StringWorker As Char()
            StringWorker = StringVal
            Dim FilteredString As String = String.Empty
            ' For example, "ab-12 c.!" becomes "ab12 c.".
            For i As Integer = 0 To StringWorker.Length - 1
                If ValidCharForText(StringWorker(i)) Then
                    FilteredString &= StringWorker(i)
                End If
            Next
            Return FilteredString
        End Function

        Private Function ValidChar(ByVal val As Char) As Boolean
            ' Asc gives the character code in the current ANSI code page, and only the listed
            ' ranges are accepted.
            Dim valX As Integer = Asc(val)
            If valX >= 48 AndAlso valX <= 57 Then Return True ' numeral (0-9)
            If valX >= 65 AndAlso valX <= 90 Then Return True ' upper alpha (A-Z)
            If valX >= 97 AndAlso valX <= 122 Then Return True ' lower alpha (a-z)
            Return False ' Else return false
        End Function

        Private Function ValidCharForText(ByVal val As Char) As Boolean
            Dim valX As Integer = Asc(val)
            If valX >= 48 AndAlso valX <= 57 Then Return True ' numeral (0-9)
            If valX >= 65 AndAlso valX <= 90 Then Return True ' upper alpha (A-Z)
            If valX >= 97 AndAlso valX <= 122 Then Return True ' lower alpha (a-z)
            ' Only the plain space (32) is accepted, so tabs and other whitespace are removed.
            If valX = 32 Then Return True ' space ( )
            If valX = 46 Then Return True ' period (.)
            Return False ' Else return false
        End Function
    End Module
End Namespace
