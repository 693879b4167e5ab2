' Stand-in for the WScript.Network object that VB's CreateObject makes on Windows: Mono creates no COM
' objects, so a call written CreateObject("WScript.Network") binds here (this module sits in the global
' namespace, which VB searches before its imports). SetDefaultPrinter makes the CUPS queue the default
' (lpoptions -d), which System.Drawing.Printing then reports as the default printer. Any other ProgID
' goes on to Microsoft.VisualBasic's CreateObject.
Namespace Global
    Public Module WScriptNetworkMoniker
        Public Function CreateObject(ByVal ProgId As String, Optional ByVal ServerName As String = "") As Object
            If String.Equals(ProgId, "WScript.Network", StringComparison.OrdinalIgnoreCase) Then Return New WScriptNetwork
            Return Interaction.CreateObject(ProgId, ServerName)
        End Function
    End Module

    Public Class WScriptNetwork
        Public Sub SetDefaultPrinter(ByVal Name As String)
            Dim psi As New ProcessStartInfo("lpoptions", "-d """ & Name & """")
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            Using p As Process = Process.Start(psi)
                p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If p.ExitCode <> 0 Then Throw New Exception("The printer " & Name & " could not be set as the default printer.")
            End Using
        End Sub
    End Class
End Namespace
