Module EncryptionString

    Function Gen_Cipher() As String

        'Key will be the volume serial no of the C: Drive
        'Does not take into account spaces and trailing returns on disk serial number!

        Gen_Cipher = GetObject("WinMgmts:Win32_LogicalDisk='" & _
                            Left(Application.StartupPath, 2) & "'").VolumeSerialNumber

    End Function

    Function EncryptString(ByVal DataIn As String) As String

        Dim I, J As Integer
        Dim Z As Long
        Dim HexString, TempString, Cipher, Output As String

        Output = String.Empty

        'Generate Key from unique machine characteristics
        Cipher = Gen_Cipher()

        For I = 1 To Len(DataIn)

            'Encrypt
            J = Asc(Mid(DataIn, I, 1)) Xor Asc(Mid(Cipher, I Mod Len(Cipher) + 1, 1))

            'Build string
            HexString = Hex(J)
            If Len(HexString) = 1 Then HexString = "0" & HexString
            Output = Output & HexString

        Next I

        EncryptString = Output

    End Function

    Function DecryptString(ByVal DataIn As String) As String

        Dim I, J As Integer
        Dim Z As Long
        Dim HexData, TempString, Cipher, Output As String

        Output = String.Empty

        'Generate Key from unique machine characteristics
        Cipher = Gen_Cipher()

        For I = 1 To Len(DataIn) / 2

            'Turn hex code pairs to ascii
            J = Val("&H" & Mid(DataIn, 2 * I - 1, 2))
            'Decrypt and Build string
            Output = Output & Chr(J Xor Asc(Mid(Cipher, I Mod Len(Cipher) + 1, 1)))

        Next I

        DecryptString = Output

    End Function

    Function EncryptStringMultiPass(ByVal DataIn As String, ByVal Num As Integer) As String

        'Encrypts datain string num times
        Do Until Num <= 0
            DataIn = EncryptString(DataIn)
            Num = Num - 1
        Loop

        EncryptStringMultiPass = DataIn

    End Function

    Function DecryptStringMultiPass(ByVal DataIn As String, ByVal Num As Integer) As String

        'Decrypts datain string num times
        Do Until Num <= 0
            DataIn = DecryptString(DataIn)
            Num = Num - 1
        Loop

        DecryptStringMultiPass = DataIn

    End Function

End Module
