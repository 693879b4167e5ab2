Imports ValbeRel.Utils

''' <summary>
''' Lists the workstation's details as SystemDiagnostic reads them.
''' </summary>
Public Class frmSysInfo

    Friend Sub ShowSysInfo()
        ' Every detail below is read from this one SystemDiagnostic instance.
        Dim diag As New SystemDiagnostic
        ' Each detail becomes one line of the builder, and the whole text is put into txtInfo in
        ' one assignment.
        Dim info As New System.Text.StringBuilder
        With diag
            info.AppendLine("Computer Name: " & .ComputerName)
            info.AppendLine("Domain: " & .DomainName)
            info.AppendLine("Log On User: " & .LogOnUser)
            info.AppendLine("Manufacturer: " & .Manufacturer)
            info.AppendLine("Model: " & .Model)
            info.AppendLine("System Type: " & .SystemType)
            info.AppendLine("BIOS: " & .BIOSName)
            info.AppendLine("Processor: " & .ProcessorName)
            ' The OS name, version and service pack are joined with single spaces.
            info.AppendLine("Operating System: " & .OsName & " " & .OSVersion & " " & .ServicePack)
            info.AppendLine("Windows Directory: " & .WindowsDirectory)
            ' " MB" is appended only to the two total-memory lines. The available memory and disk
            ' space values are shown exactly as SystemDiagnostic returns them.
            info.AppendLine("Total Physical Memory: " & .TotalPhysicalMemory & " MB")
            info.AppendLine("Available Physical Memory: " & .AvailablePhysicalMemory)
            info.AppendLine("Total Virtual Memory: " & .TotalVirtualMemory & " MB")
            info.AppendLine("Available Virtual Memory: " & .AvailbleVirtualMemory)
            info.AppendLine("Disk Space: " & .TotalDiskSpace & ", free " & .TotalFreeDiskSpace)
            info.AppendLine("Screen: " & .ResolusionSize)
            info.AppendLine("Language: " & .DefaultLanguageName)
            info.AppendLine("Locale: " & .LocaleName)
            info.AppendLine("Time Zone: " & .TimeZoneName)
        End With
        ' The version comes from Application.ProductVersion, the application's own assembly
        ' information, not from SystemDiagnostic.
        info.AppendLine("O.T.I.I.S Client Version: " & Application.ProductVersion)
        txtInfo.Text = info.ToString
        Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
