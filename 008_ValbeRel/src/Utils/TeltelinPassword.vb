' Builds a random password one character at a time from a cryptographic generator. For each
' character, GetRandParam picks a character-code range with fixed weights, then NextRandom picks a
' code inside that range.
Imports System.Random
Imports System.Security.Cryptography

Namespace Utils
''' <summary>
''' New Password Generator. Used to retrieve forgotten password
''' </summary>
Public Class TeltelinPassword

    Private Shared Function NextRandom(ByVal Rand As RandomNumberGenerator, ByVal MinValue As Integer, ByVal MaxValue As Integer) As Integer
        If MaxValue <= MinValue Then
            Return MinValue
        End If
        Dim Buffer As Byte() = New Byte(3) {}
        Rand.GetBytes(Buffer)
        Dim Value As UInteger = BitConverter.ToUInt32(Buffer, 0)
        ' MaxValue is exclusive. For example, 65 and 90 give Value Mod 25, so results run from 65
        ' to 89. Equal bounds return MinValue before any bytes are read.
        Return MinValue + CInt(Value Mod CUInt(MaxValue - MinValue))
    End Function

    Private Shared Function GetRandParam(ByVal Rand As RandomNumberGenerator) As Integer()
        Dim GenType As Integer() = New Integer(1) {}
        ' Yields 1 to 99, so the branches take 5, 40, 40, 5, 5 and 4 of the 99 values. The pairs
        ' with equal bounds always produce that single code.
        Dim RandInt As Integer = NextRandom(Rand, 1, 100)

        If RandInt >= 1 AndAlso RandInt <= 5 Then
            GenType(0) = 33
            GenType(1) = 33
        ElseIf RandInt >= 6 AndAlso RandInt <= 45 Then
            GenType(0) = 65
            GenType(1) = 90
        ElseIf RandInt >= 46 AndAlso RandInt <= 85 Then
            GenType(0) = 97
            GenType(1) = 122
        ElseIf RandInt >= 86 AndAlso RandInt <= 90 Then
            GenType(0) = 65
            GenType(1) = 70
        ElseIf RandInt >= 91 AndAlso RandInt <= 95 Then
            GenType(0) = 97
            GenType(1) = 105
        ElseIf RandInt >= 96 AndAlso RandInt <= 100 Then
            GenType(0) = 33
            GenType(1) = 33
        End If

        Return GenType
    End Function

    Public Shared Function GenerateNewPassword(ByVal length As Integer) As String
        Dim Rand As RandomNumberGenerator = RandomNumberGenerator.Create()
        ' An upper bound of length makes length + 1 slots. The last slot stays Nothing and adds
        ' nothing when joined, so the result has exactly length characters.
        Dim arr As String() = New String(length) {}
        Dim i As Integer

        For i = 0 To length - 1
            Dim genTp As Integer() = GetRandParam(Rand)
            arr(i) = ChrW(NextRandom(Rand, genTp(0), genTp(1)))
        Next

        Dim res As String = String.Empty
        For Each item As String In arr
            res += item
        Next

        Return res
    End Function
End Class
End Namespace
