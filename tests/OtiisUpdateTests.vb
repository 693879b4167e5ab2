Imports System.IO
Imports System.Net
Imports Otiis_Update

' The updater's jobs through its own code. The update-server stand-in (stubs/UpdateServer/start.sh)
' must be running at UPDATE_URL (default http://127.0.0.1:18081/).
Public Class OtiisUpdateTests

    Private Shared ReadOnly UpdateUrl As String = If(Environment.GetEnvironmentVariable("UPDATE_URL"), "http://127.0.0.1:18081/")

    <Fact>
    Public Sub Config_IsCreatedCheckedAndLoaded()
        InitialiseConfig.Delete_Config()
        Assert.False(InitialiseConfig.Check_Config())
        Assert.True(InitialiseConfig.Create_Config())
        Assert.True(InitialiseConfig.Check_Config())
        Assert.True(InitialiseConfig.CheckVersion_Config())
        InitialiseConfig.Load_Config()
        Assert.Equal("setup.exe", Globals.Update_FileName)
        Assert.Equal("update_user", Globals.User_Name)
        ' The password is stored encrypted and comes back in plain text.
        Assert.Equal("<UPDATE_PASSWORD>", Globals.User_Auth)
        Assert.DoesNotContain("<UPDATE_PASSWORD>", File.ReadAllText(Path.Combine(Application.StartupPath, "OTIISUpdate.xml")))
        Assert.Equal("1", Globals.Source_Net)
        Assert.Equal(String.Empty, Globals.Local_File)
    End Sub

    <Fact>
    Public Sub EncryptionString_RoundTripsWithTheVolumeSerialNumber()
        Assert.Matches("^[0-9A-F]{8}$", EncryptionString.Gen_Cipher())
        Dim encrypted As String = EncryptionString.EncryptStringMultiPass("<UPDATE_PASSWORD>", 3)
        ' Each pass turns every character into two hex digits.
        Assert.Matches("^[0-9A-F]{136}$", encrypted)
        Assert.Equal("<UPDATE_PASSWORD>", EncryptionString.DecryptStringMultiPass(encrypted, 3))
    End Sub

    <Fact>
    Public Sub CheckNewVersion_ComparesTheInstalledVersionWithTheUpdateServer()
        Dim update As New DownLoadUpdate
        ' The updater itself stands for the installed client (built here, both carry 0.0.0.0); the
        ' name is taken from the program's folder, which under the test runner is the runner's.
        Dim exe As New Uri(GetType(DownLoadUpdate).Assembly.Location)
        Globals.OTIISExeName = Uri.UnescapeDataString(New Uri(Application.StartupPath & "/").MakeRelativeUri(exe).ToString())
        Globals.Update_FileName = "setup.exe"
        Globals.Base_Url = UpdateUrl
        Assert.Equal("UpdateAvailable", update.CheckNewVersion())
        Assert.True(update.GetFileSize())
        Using response As WebResponse = WebRequest.Create(UpdateUrl & "setup.exe").GetResponse()
            Assert.Equal(response.ContentLength, CLng(Globals.UpdateSize))
        End Using
        Globals.Base_Url = UpdateUrl & "uptodate/"
        Assert.Equal("NoUpdateAvailable", update.CheckNewVersion())
        Globals.Base_Url = UpdateUrl & "missing/"
        Assert.Equal("Error", update.CheckNewVersion())
    End Sub

    <Fact>
    Public Sub NetworkMeter_GivesTheVerdictOfTheAverageSpeed()
        Dim verdicts = {Tuple.Create(10000, "Very Slow", Otiis_Update.My.Resources.Connection_VerySlow, "#EF5656"),
                        Tuple.Create(32000, "Slow", Otiis_Update.My.Resources.Connection_Slow, "#FFCD77"),
                        Tuple.Create(50000, "Good", Otiis_Update.My.Resources.Connection_Good, "#97FF77"),
                        Tuple.Create(100000, "Excellent !", Otiis_Update.My.Resources.Connection_Excellent, "#04B0F8")}
        For Each v In verdicts
            ' Bytes over milliseconds give KB/Sec: 10000 bytes in 1000 ms is 10 KB/Sec.
            Globals.UpdateSize = v.Item1
            Globals.TotalDownloadTime = 1000
            Using form As New frmNetworkConnection
                form.Show()
                Assert.Equal(v.Item2, form.lblNetworkStatus.Text)
                Assert.False(String.IsNullOrEmpty(v.Item3))
                Assert.Equal(v.Item3, form.tbNetworkStatusDescription.Text)
                Assert.Equal(ColorTranslator.FromHtml(v.Item4).ToArgb(), form.ucNetworkMeter.SpeedColor.ToArgb())
                form.Close()
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SystemReport_DescribesThisMachine()
        Dim report As New Otiis_Update.SystemDiagnostic
        Dim memTotalKB As Long = CLng(File.ReadAllLines("/proc/meminfo")(0).Split(" "c).Where(Function(s) s <> "").ElementAt(1))
        Assert.Equal(Environment.MachineName, report.ComputerName)
        Assert.False(String.IsNullOrEmpty(report.OsName))
        Assert.Equal(File.ReadAllText("/proc/sys/kernel/osrelease").Trim(), report.OSVersion)
        Assert.Equal(CInt(Math.Ceiling(memTotalKB / 1024)), report.TotalPhysicalMemory)
        Assert.InRange(CDbl(report.TotalFreeDiskSpace), 1, CDbl(report.TotalDiskSpace))
        Assert.Equal(File.ReadAllLines("/proc/cpuinfo").First(Function(l) l.StartsWith("model name")).Split(":"c)(1).Trim(), report.ProcessorName)
        Assert.Contains("MB total memory", report.CheckMemory(1))
        Assert.True(New DownLoadUpdate().GetFreeDiskSpaceMB() > 0)
    End Sub
End Class
