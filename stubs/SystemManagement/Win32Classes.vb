' Stand-in for the WMI provider behind System.Management: the Win32_ classes the project queries,
' filled from this Linux machine's own facts (/proc, /sys, /etc, /run/udev, DriveInfo, Environment).
Imports System.IO

''' <summary>
''' Builds fresh instances of the answered Win32 classes on each call from Linux files and .NET
''' environment facts; an unknown class throws ArgumentException, where System.Management raises
''' ManagementException.
''' </summary>
Friend Module Win32Classes

    Friend Function Instances(ByVal className As String) As List(Of ManagementObject)
        Select Case className.ToLowerInvariant()
            Case "win32_operatingsystem" : Return New List(Of ManagementObject) From {OperatingSystem()}
            Case "win32_computersystem" : Return New List(Of ManagementObject) From {ComputerSystem()}
            Case "win32_bios" : Return New List(Of ManagementObject) From {Bios()}
            Case "win32_processor" : Return Processors()
            Case "win32_logicaldisk" : Return LogicalDisks()
        End Select
        Throw New ArgumentException("Class not answered by the stand-in: " & className)
    End Function

    Private Function OperatingSystem() As ManagementObject
        Dim caption As String = If(OsRelease("PRETTY_NAME"), "Linux")
        ' Name keeps WMI's three-part pipe form, but with / as the directory and the root mount's
        ' source device in place of a Windows partition path.
        Return New ManagementObject("Name", caption & "|/|" & MountSource("/"),
            "Version", Fact("/proc/sys/kernel/osrelease"), "CSDVersion", Nothing,
            "CSName", Environment.MachineName, "WindowsDirectory", "/",
            "FreePhysicalMemory", MemInfo("MemAvailable"),
            "TotalVirtualMemorySize", MemInfo("MemTotal") + MemInfo("SwapTotal"),
            "FreeVirtualMemory", MemInfo("MemAvailable") + MemInfo("SwapFree"))
    End Function

    Private Function ComputerSystem() As ManagementObject
        Dim arch As String = If(Fact("/proc/sys/kernel/arch"), If(Environment.Is64BitOperatingSystem, "x86_64", "x86"))
        Return New ManagementObject("Manufacturer", If(Fact("/sys/class/dmi/id/sys_vendor"), "Unknown"),
            "Model", If(Fact("/sys/class/dmi/id/product_name"), "Unknown"),
            "SystemType", If(arch = "x86_64", "x64", arch) & "-based PC",
            "TotalPhysicalMemory", MemInfo("MemTotal") * 1024UL,
            "UserName", Environment.UserDomainName & "\" & Environment.UserName,
            "Domain", Environment.UserDomainName)
    End Function

    Private Function Bios() As ManagementObject
        Dim versions As New List(Of String)
        Dim vendor As String = Fact("/sys/class/dmi/id/bios_vendor"), version As String = Fact("/sys/class/dmi/id/bios_version")
        If vendor IsNot Nothing OrElse version IsNot Nothing Then versions.Add(vendor & " - " & version)
        Return New ManagementObject("BIOSVersion", versions.ToArray())
    End Function

    ' One instance per physical package, as WMI counts processors.
    Private Function Processors() As List(Of ManagementObject)
        Dim names As New Dictionary(Of String, String)
        Dim name As String = Nothing
        For Each line As String In File.ReadAllLines("/proc/cpuinfo")
            If line.StartsWith("model name") Then name = line.Substring(line.IndexOf(":"c) + 1).Trim()
            If line.StartsWith("physical id") Then names(line.Substring(line.IndexOf(":"c) + 1).Trim()) = name
        Next
        If names.Count = 0 Then names("0") = name
        Return names.Values.Select(Function(n) New ManagementObject("Name", n)).ToList()
    End Function

    ' DriveInfo.DriveType numbers the same as WMI's DriveType (3 = local fixed disk).
    Private Function LogicalDisks() As List(Of ManagementObject)
        ' DeviceID is a mount point such as /, not a drive letter such as C:, and drives that are
        ' not ready are left out, unlike WMI, which lists them.
        Return DriveInfo.GetDrives().Where(Function(d) d.IsReady).Select(Function(d) New ManagementObject(
            "DeviceID", d.Name, "DriveType", CUInt(d.DriveType), "FreeSpace", CULng(d.AvailableFreeSpace),
            "Size", CULng(d.TotalSize), "VolumeSerialNumber", VolumeSerialNumber(d.Name))).ToList()
    End Function

    ' Eight hex digits, as Windows shows a volume serial: from the filesystem UUID that udev recorded
    ' for the mounted device, or else from this installation's /etc/machine-id.
    Private Function VolumeSerialNumber(ByVal mountPoint As String) As String
        Dim id As String = Nothing
        Dim udev As String = "/run/udev/data/b" & MountField(mountPoint, 2)
        If File.Exists(udev) Then id = File.ReadAllLines(udev).Where(Function(l) l.StartsWith("E:ID_FS_UUID=")).Select(Function(l) l.Substring(13)).FirstOrDefault()
        If id Is Nothing Then id = Fact("/etc/machine-id")
        Return New String(id.Where(AddressOf Uri.IsHexDigit).Take(8).ToArray()).ToUpperInvariant()
    End Function

    Private Function MountSource(ByVal mountPoint As String) As String
        Dim line As String = MountLine(mountPoint)
        If line Is Nothing Then Return String.Empty
        Return line.Substring(line.IndexOf(" - ")).Split(" "c)(3)
    End Function

    ' A field of the /proc/self/mountinfo line of a mount point (2 = major:minor of the device).
    Private Function MountField(ByVal mountPoint As String, ByVal index As Integer) As String
        Dim line As String = MountLine(mountPoint)
        Return If(line Is Nothing, String.Empty, line.Split(" "c)(index))
    End Function

    Private Function MountLine(ByVal mountPoint As String) As String
        Return File.ReadAllLines("/proc/self/mountinfo").LastOrDefault(Function(l) l.Split(" "c)(4) = mountPoint)
    End Function

    Private Function MemInfo(ByVal key As String) As ULong
        For Each line As String In File.ReadAllLines("/proc/meminfo")
            If line.StartsWith(key & ":") Then Return CULng(line.Substring(key.Length + 1).Replace("kB", "").Trim())
        Next
        Return 0UL
    End Function

    Private Function OsRelease(ByVal key As String) As String
        If Not File.Exists("/etc/os-release") Then Return Nothing
        Dim line As String = File.ReadAllLines("/etc/os-release").FirstOrDefault(Function(l) l.StartsWith(key & "="))
        Return If(line Is Nothing, Nothing, line.Substring(key.Length + 1).Trim(""""c))
    End Function

    Private Function Fact(ByVal path As String) As String
        If Not File.Exists(path) Then Return Nothing
        Dim text As String = File.ReadAllText(path).Trim()
        Return If(text = String.Empty, Nothing, text)
    End Function
End Module
