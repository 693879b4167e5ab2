Imports System.IO
Imports System.Net
Imports Otiis_Update

' The updater's jobs through its own code. The update-server stand-in (stubs/UpdateServer/start.sh)
' must be running at UPDATE_URL (default http://127.0.0.1:18081/).
Public Class OtiisUpdateTests

    ''' <summary>
    ''' The two-argument If falls back to the default address when the variable is not set.
    ''' </summary>
    Private Shared ReadOnly UpdateUrl As String = If(Environment.GetEnvironmentVariable("UPDATE_URL"), "http://127.0.0.1:18081/")

    <Fact>
    Public Sub Config_IsCreatedCheckedAndLoaded()
        ' Deleting first makes Check_Config start from false, so the test sees Create_Config make
        ' the file rather than finding one left by an earlier run.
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
        ' The file is read from Application.StartupPath, so the check looks at the same folder the
        ' configuration is loaded from.
        Assert.DoesNotContain("<UPDATE_PASSWORD>", File.ReadAllText(Path.Combine(Application.StartupPath, "OTIISUpdate.xml")))
        Assert.Equal("1", Globals.Source_Net)
        ' An empty local file setting loads as String.Empty, not Nothing.
        Assert.Equal(String.Empty, Globals.Local_File)
    End Sub

    <Fact>
    Public Sub EncryptionString_RoundTripsWithTheVolumeSerialNumber()
        ' Eight upper-case hex digits is the width of a 32-bit number written in hex.
        Assert.Matches("^[0-9A-F]{8}$", EncryptionString.Gen_Cipher())
        ' The 17 characters double on each of 3 passes: 34, 68, then 136 hex digits.
        Dim encrypted As String = EncryptionString.EncryptStringMultiPass("<UPDATE_PASSWORD>", 3)
        ' Each pass turns every character into two hex digits.
        Assert.Matches("^[0-9A-F]{136}$", encrypted)
        ' Decrypting must use the same number of passes as encrypting to get the plain text back.
        Assert.Equal("<UPDATE_PASSWORD>", EncryptionString.DecryptStringMultiPass(encrypted, 3))
    End Sub

    <Fact>
    Public Sub CheckNewVersion_ComparesTheInstalledVersionWithTheUpdateServer()
        Dim update As New DownLoadUpdate
        ' The updater itself stands for the installed client (built here, both carry 0.0.0.0); the
        ' name is taken from the program's folder, which under the test runner is the runner's.
        Dim exe As New Uri(GetType(DownLoadUpdate).Assembly.Location)
        ' The trailing slash makes MakeRelativeUri treat StartupPath as a folder, giving the
        ' assembly's path relative to it, and UnescapeDataString turns escapes such as %20 back
        ' into characters so names with spaces still match.
        Globals.OTIISExeName = Uri.UnescapeDataString(New Uri(Application.StartupPath & "/").MakeRelativeUri(exe).ToString())
        Globals.Update_FileName = "setup.exe"
        Globals.Base_Url = UpdateUrl
        ' Only Base_Url changes between the three calls, so each result string comes from what the
        ' server returns for that address alone.
        Assert.Equal("UpdateAvailable", update.CheckNewVersion())
        Assert.True(update.GetFileSize())
        ' The size GetFileSize stored must equal the Content-Length the server reports when the
        ' same file is requested separately.
        Using response As WebResponse = WebRequest.Create(UpdateUrl & "setup.exe").GetResponse()
            Assert.Equal(response.ContentLength, CLng(Globals.UpdateSize))
        End Using
        Globals.Base_Url = UpdateUrl & "uptodate/"
        Assert.Equal("NoUpdateAvailable", update.CheckNewVersion())
        Globals.Base_Url = UpdateUrl & "missing/"
        ' An address with nothing behind it yields the string Error rather than an exception.
        Assert.Equal("Error", update.CheckNewVersion())
    End Sub

    ''' As frmUpdate's check page against an update server whose VersionInfo.xml carries release notes
    ''' and whose listing has many earlier files before the setup file, so that each page is longer than
    ''' one 10240-character read: served from a folder of their own as the stand-in serves its pages.
    <Fact>
    Public Sub J169_UpdateIsFoundAndSizedFromServerPagesLongerThanOneRead()
        Dim www As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim server As Process = Nothing
        Try
            Directory.CreateDirectory(www)
            File.WriteAllText(Path.Combine(www, "VersionInfo.xml"), "<?xml version=""1.0"" encoding=""utf-8""?>" & vbLf &
                "<VersionInfo>" & vbLf & "  <tblVersion>" & vbLf & "    <Current_Version>1.0.1.0</Current_Version>" & vbLf & "  </tblVersion>" & vbLf &
                "  <!-- Release notes" & String.Concat(Enumerable.Range(1, 400).Select(Function(i) vbLf & "    1.0.0." & i & ": fixes and small changes")) & " -->" & vbLf &
                "</VersionInfo>" & vbLf)
            ' Files named "notes-" sort before "setup.exe", so the setup line comes only after 300
            ' listing lines of about 90 characters each, about 27,000 characters.
            For i As Integer = 1 To 300
                File.WriteAllText(Path.Combine(www, "notes-1.0.0." & i & ".txt"), "fixes")
            Next
            ' An array declared with upper bound 4320 holds 4321 zero bytes, which is the size
            ' asserted below.
            File.WriteAllBytes(Path.Combine(www, "setup.exe"), New Byte(4320) {})
            ' the stand-in's listing: date, time, size and link of each file
            Dim listing As New Text.StringBuilder("<html><head><title>127.0.0.1 - /</title></head><body><H1>127.0.0.1 - /</H1><hr><pre>" & vbLf)
            ' Sorting by name ignoring case keeps the order fixed, and index.html is not listed
            ' because it is written only after this loop.
            For Each fi As FileInfo In New DirectoryInfo(www).GetFiles().OrderBy(Function(x) x.Name, StringComparer.OrdinalIgnoreCase)
                Dim d As Date = fi.LastWriteTime
                ' The % makes "h" a custom format, the hour on a 12-hour clock without a leading
                ' zero; PadLeft turns 9:05 AM into " 9:05 AM".
                listing.Append(d.ToString("MM/dd/yyyy ", Globalization.CultureInfo.InvariantCulture) & d.ToString("%h", Globalization.CultureInfo.InvariantCulture).PadLeft(2) &
                               d.ToString(":mm tt", Globalization.CultureInfo.InvariantCulture) & " " & fi.Length.ToString().PadLeft(12) & " <A HREF=""/" & fi.Name & """>" & fi.Name & "</A><br>" & vbLf)
            Next
            listing.Append("</pre><hr></body></html>" & vbLf)
            ' Python's http.server serves index.html for the folder instead of building its own
            ' listing, so this text is the page the updater reads.
            File.WriteAllText(Path.Combine(www, "index.html"), listing.ToString())
            Assert.True(listing.Length > 10240)
            Dim port As Integer
            ' Binding to port 0 lets the system choose a free port, and the listener is stopped at
            ' once so that the server can take that port.
            Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
            free.Start() : port = CType(free.LocalEndpoint, IPEndPoint).Port : free.Stop()
            ' Output and error are redirected so that the server's request log does not go to the
            ' test runner's console.
            server = Process.Start(New ProcessStartInfo("python3", "-m http.server " & port & " --bind 127.0.0.1 --directory " & www) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            ' Polls up to 100 times at 100 ms, about 10 seconds; if no connection succeeds, the
            ' loop just ends and the checks below fail.
            For i As Integer = 1 To 100
                Try
                    Using c As New Sockets.TcpClient("127.0.0.1", port)
                    End Using
                    Exit For
                Catch ex As Sockets.SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            Dim update As New DownLoadUpdate
            Dim exe As New Uri(GetType(DownLoadUpdate).Assembly.Location)
            Globals.OTIISExeName = Uri.UnescapeDataString(New Uri(Application.StartupPath & "/").MakeRelativeUri(exe).ToString())
            Globals.Update_FileName = "setup.exe"
            Globals.Base_Url = "http://127.0.0.1:" & port & "/"
            Assert.Equal("UpdateAvailable", update.CheckNewVersion())
            Assert.True(update.GetFileSize())
            ' 4321 comes from the New Byte(4320) file written above.
            Assert.Equal(4321, Globals.UpdateSize)
        Finally
            ' WaitForExit ensures the server has stopped before its folder is deleted.
            If server IsNot Nothing Then server.Kill() : server.WaitForExit()
            Directory.Delete(www, True)
        End Try
    End Sub

    <Fact>
    Public Sub NetworkMeter_GivesTheVerdictOfTheAverageSpeed()
        ' Each entry gives the bytes downloaded in one second, then the expected label,
        ' description text and meter colour.
        Dim verdicts = {Tuple.Create(10000, "Very Slow", Otiis_Update.My.Resources.Connection_VerySlow, "#EF5656"),
                        Tuple.Create(32000, "Slow", Otiis_Update.My.Resources.Connection_Slow, "#FFCD77"),
                        Tuple.Create(50000, "Good", Otiis_Update.My.Resources.Connection_Good, "#97FF77"),
                        Tuple.Create(100000, "Excellent !", Otiis_Update.My.Resources.Connection_Excellent, "#04B0F8")}
        For Each v In verdicts
            ' Bytes over milliseconds give KB/Sec: 10000 bytes in 1000 ms is 10 KB/Sec.
            Globals.UpdateSize = v.Item1
            ' The time is fixed at 1000 ms, so the byte counts 10000, 32000, 50000 and 100000 give
            ' speeds of 10, 32, 50 and 100.
            Globals.TotalDownloadTime = 1000
            Using form As New frmNetworkConnection
                form.Show()
                Assert.Equal(v.Item2, form.lblNetworkStatus.Text)
                Assert.False(String.IsNullOrEmpty(v.Item3))
                Assert.Equal(v.Item3, form.tbNetworkStatusDescription.Text)
                ' ToArgb is compared because Color equality also looks at whether a colour is
                ' named, and FromHtml can return a named colour for a value the meter holds
                ' unnamed.
                Assert.Equal(ColorTranslator.FromHtml(v.Item4).ToArgb(), form.ucNetworkMeter.SpeedColor.ToArgb())
                form.Close()
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SystemReport_DescribesThisMachine()
        Dim report As New Otiis_Update.SystemDiagnostic
        ' The first line of /proc/meminfo is "MemTotal:", then spaces, the number and "kB";
        ' dropping empty pieces leaves the number as the second item.
        Dim memTotalKB As Long = CLng(File.ReadAllLines("/proc/meminfo")(0).Split(" "c).Where(Function(s) s <> "").ElementAt(1))
        Assert.Equal(Environment.MachineName, report.ComputerName)
        Assert.False(String.IsNullOrEmpty(report.OsName))
        Assert.Equal(File.ReadAllText("/proc/sys/kernel/osrelease").Trim(), report.OSVersion)
        ' Kilobytes are turned into megabytes rounded up, so for example 16,384,100 kB divided by
        ' 1024 is 16,000.1, which becomes 16,001.
        Assert.Equal(CInt(Math.Ceiling(memTotalKB / 1024)), report.TotalPhysicalMemory)
        ' The free space must be at least 1 and no more than the total.
        Assert.InRange(CDbl(report.TotalFreeDiskSpace), 1, CDbl(report.TotalDiskSpace))
        ' Takes the text after the colon on the first "model name" line.
        Assert.Equal(File.ReadAllLines("/proc/cpuinfo").First(Function(l) l.StartsWith("model name")).Split(":"c)(1).Trim(), report.ProcessorName)
        Assert.Contains("MB total memory", report.CheckMemory(1))
        Assert.True(New DownLoadUpdate().GetFreeDiskSpaceMB() > 0)
    End Sub
End Class
