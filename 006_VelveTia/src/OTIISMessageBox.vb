''' <summary>
''' Wraps MessageBox.Show so every dialog title gets the same prefix and trailing dash; the other
''' arguments pass through with the same defaults.
''' </summary>
Public Module OTIISMessageBox
    Public Function Show(ByVal msg As String, ByVal title As String, Optional ByVal button As MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal Icon As MessageBoxIcon = MessageBoxIcon.None, Optional ByVal DefaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
        Return MessageBox.Show(msg, "O.T.I.I.S - " & title & " -", button, Icon, DefaultButton)
    End Function
End Module
