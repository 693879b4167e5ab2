' Collects a hardware and operating-system snapshot through WMI queries and checks the machine
' against caller-given minimums. The constructor runs the operating-system, computer-system and
' local-disk queries, which fill private string fields. BIOS and processor queries run only when
' their properties are first read. Most properties return those cached strings, and a few convert
' units to megabytes. The Check functions return a message when the limit is met and throw an
' exception carrying a message when it is not; culture, region, time zone and screen values are
' read live on each call.
Imports System.TimeZone
Imports System.Globalization
Imports System.Management

Public Enum NetworkSpeed
    VerySlow = 15
    Slow = 32
    Good = 64
End Enum
Public Class SystemDiagnostic
    ' Create object to access information
    Private objOS As ManagementObjectSearcher
    Private objCS As ManagementObjectSearcher
    Private objBIOS As ManagementObjectSearcher
    Private objProc As ManagementObjectSearcher
    ''' <summary>
    ''' Shared loop variable used by the For Each of every Load method except the disk one, so after
    ''' a load it holds the last object that query returned.
    ''' </summary>
    Private objMgmt As ManagementObject
#Region "Private Variables"
    Private _BIOSName As String
    Private _LogOnUser As String
    Private _Manufacturer As String
    Private _Model As String
    Private _TotalPhysicalMemory As String
    Private _SystemType As String
    Private _ComputerName As String
    Private _DomainName As String
    Private _AvailablePhysicalMemory As String
    Private _AvailableFreeVirtualMemory As String
    Private _OSName As String
    Private _OSProductName As String
    Private _OSVersion As String
    Private _PatitionInfo As String
    Private _ServicePack As String
    Private _TotalVirtualMemory As String
    Private _WindowsDir As String
    Private _ProcFamilyName As String
    Private _ProcName As String
    Private _TotalFreeDiskSpace As String
    Private _TotalDiskSpace As String
#End Region

#Region "Public Properties"
    Public ReadOnly Property BIOSName() As String
        Get
            ' The BIOS query runs on first read. Each version string is appended with a leading
            ' space, so versions "A" and "B" give " A B". If the query yields no versions, the
            ' field stays Nothing and the query reruns on the next read.
            If _BIOSName Is Nothing Then
                LoadWin32_BIOS()

            End If
            Try
                Return _BIOSName
            Catch ex As Exception
                Return "Unknown"
            End Try

        End Get
    End Property
    Public ReadOnly Property LogOnUser() As String
        Get
            ' The constructor already loads this, so the reload runs only if the field is still
            ' Nothing. Convert.ToString turns a missing user name into an empty string, so after
            ' one load this field is no longer Nothing.
            If _LogOnUser Is Nothing Then
                LoadComputerSystem()
            End If
            Return _LogOnUser
        End Get
    End Property
    Public ReadOnly Property Manufacturer() As String
        Get
            If _Manufacturer Is Nothing Then
                LoadComputerSystem()
            End If
            Return _Manufacturer
        End Get
    End Property
    Public ReadOnly Property Model() As String
        Get
            If _Model Is Nothing Then
                LoadComputerSystem()
            End If
            Return _Model
        End Get
    End Property
    Public ReadOnly Property TotalPhysicalMemory() As Integer
        Get
            If _TotalPhysicalMemory Is Nothing Then
                LoadComputerSystem()
            End If
            ' The field already holds megabytes rounded up, as text, so CInt only parses it; for
            ' example "8192" becomes 8192.
            Return CInt(_TotalPhysicalMemory)
        End Get
    End Property
    Public ReadOnly Property SystemType() As String
        Get
            ' This tests the searcher instead of the field, and the constructor always creates the
            ' searcher, so after construction this never reloads.
            If objCS Is Nothing Then
                LoadComputerSystem()
            End If
            Return _SystemType
        End Get
    End Property
    Public ReadOnly Property DefaultLanguageName() As String
        Get
            Return CultureInfo.CurrentCulture.DisplayName
        End Get
    End Property
    Public ReadOnly Property TimeZoneName() As String
        Get
            Return CurrentTimeZone.StandardName
        End Get
    End Property
    Public ReadOnly Property LocaleName() As String
        Get
            Return RegionInfo.CurrentRegion.DisplayName
        End Get
    End Property
    Public ReadOnly Property ResolusionSize() As String
        Get
            ' Built from the primary screen's bounds with an uppercase X, for example "1920X1080";
            ' CheckResolution formats its own messages separately.
            Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width & "X" & System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
        End Get
    End Property
    Public ReadOnly Property ComputerName() As String
        Get
            Return _ComputerName
        End Get
    End Property
    Public ReadOnly Property DomainName() As String
        Get
            Return _DomainName
        End Get
    End Property
    Public ReadOnly Property AvailablePhysicalMemory() As String
        Get
            ' WMI reports free physical memory in kilobytes, so dividing by 1024 and rounding up
            ' gives megabytes: 2048001 KB becomes 2001.
            Return Math.Ceiling(Val(_AvailablePhysicalMemory) / 1024)
        End Get
    End Property
    Public ReadOnly Property AvailbleVirtualMemory() As String
        Get
            Return Math.Ceiling(Val(_AvailableFreeVirtualMemory) / 1024)
        End Get
    End Property
    Public ReadOnly Property OsName() As String
        Get
            Return _OSName
        End Get
    End Property
    Public ReadOnly Property OsProductName() As String
        Get
            Return _OSName
        End Get
    End Property
    Public ReadOnly Property OSVersion() As String
        Get
            Return _OSVersion
        End Get
    End Property
    Public ReadOnly Property PatitionInfo() As String
        Get
            Return _PatitionInfo
        End Get
    End Property
    Public ReadOnly Property ServicePack() As String
        Get
            ' LoadOperatingSystem always sets a value when it sees an OS object, so the empty
            ' string appears only if that query returned nothing.
            If _ServicePack Is Nothing Then
                Return String.Empty
            End If
            Return _ServicePack
        End Get
    End Property
    Public ReadOnly Property TotalVirtualMemory() As Integer
        Get
            ' This rounds down, while the available-memory properties round up. The kilobyte
            ' string converts implicitly, so 4194304 gives 4096.
            Return Math.Floor(_TotalVirtualMemory / 1024)
        End Get
    End Property
    Public ReadOnly Property WindowsDirectory() As String
        Get
            Return _WindowsDir
        End Get
    End Property
    Public ReadOnly Property ProcessorFamilyName() As String
        Get
            ' The processor query runs on first read. The loop overwrites the name for each
            ' processor object, so the last one returned wins, with leading spaces removed.
            If objProc Is Nothing Then
                LoadWin32_Processor()
            End If
            Return _ProcFamilyName
        End Get
    End Property
    Public ReadOnly Property ProcessorName() As String
        Get
            If objProc Is Nothing Then
                LoadWin32_Processor()
            End If
            Return _ProcName
        End Get
    End Property
    Public ReadOnly Property TotalFreeDiskSpace() As String
        Get
            Return _TotalFreeDiskSpace
        End Get
    End Property
    Public ReadOnly Property TotalDiskSpace() As String
        Get
            Return _TotalDiskSpace
        End Get
    End Property

#End Region


    ''' <summary>
    ''' ComputerName, DomainName, OsName, disk totals and the other non-lazy properties only return
    ''' fields set here, so these loads must run before any of them is read.
    ''' </summary>
    Public Sub New()
        LoadOperatingSystem()
        LoadComputerSystem()
        LoadSystemLocalDisk()
    End Sub

#Region "Public Methods"
    Private Sub LoadWin32_Processor()
        objProc = New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        For Each objMgmt In objProc.Get()
            _ProcName = LTrim(objMgmt("Name"))
        Next
    End Sub
    Private Sub LoadWin32_BIOS()
        objBIOS = New ManagementObjectSearcher("SELECT * FROM Win32_BIOS")
        Dim versions() As String
        Dim version As String
        For Each objMgmt In objBIOS.Get
            ' BIOSVersion is a string array, so each BIOS object can add several words.
            versions = objMgmt("BIOSVersion")
            For Each version In versions
                _BIOSName += " " & version
            Next
        Next
    End Sub
    Private Sub LoadComputerSystem()
        objCS = New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        For Each objMgmt In objCS.Get()
            _Manufacturer = objMgmt("manufacturer").ToString
            _Model = objMgmt("model").ToString
            _SystemType = objMgmt("systemtype").ToString
            ' Bytes to megabytes, rounded up: 8589934592 bytes gives 8192; it is stored as text
            ' and parsed back by the property.
            _TotalPhysicalMemory = Math.Ceiling(CDec(objMgmt("totalphysicalmemory").ToString) / 1024 / 1024)
            _LogOnUser = Convert.ToString(objMgmt("Username"))
            _DomainName = objMgmt("Domain").ToString

        Next
    End Sub
    Private Sub LoadOperatingSystem()
        Dim fragment() As String
        objOS = New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        For Each objMgmt In objOS.Get()
            ' The WMI Name value is split on "|". Piece 0 is the OS caption and piece 2 the boot
            ' partition path, so the value must have at least three pieces.
            fragment = Split(objMgmt("name").ToString, "|")
            _OSName = fragment(0)
            _PatitionInfo = fragment(2)
            _OSVersion = objMgmt("version").ToString
            ' CSDVersion is null when no service pack is present, which yields the fixed message
            ' instead of an empty value.
            If objMgmt("CSDVersion") Is Nothing Then
                _ServicePack = "No Service Pack installed"
            Else
                _ServicePack = objMgmt("CSDVersion").ToString
            End If
            _ComputerName = objMgmt("csname").ToString
            _WindowsDir = objMgmt("windowsdirectory").ToString
            _AvailablePhysicalMemory = objMgmt("FreePhysicalMemory").ToString
            _TotalVirtualMemory = objMgmt("TotalVirtualMemorySize").ToString
            _AvailableFreeVirtualMemory = objMgmt("FreeVirtualMemory").ToString
        Next
    End Sub
    ''' <summary>
    ''' DriveType=3 limits the query to local fixed disks. Each disk adds to the running totals,
    ''' so both totals are a sum over all local fixed disks.
    ''' </summary>
    Private Sub LoadSystemLocalDisk()
        Dim aQuery As New ObjectQuery("select FreeSpace,Size from Win32_LogicalDisk where DriveType=3")
        Dim objMOC As ManagementObjectCollection
        Dim objMOS As New ManagementObjectSearcher(aQuery)
        objMOC = objMOS.Get()
        Dim dblFree As Double
        Dim dblSize As Double
        For Each objMO As ManagementObject In objMOC
            dblFree += CDbl(objMO("FreeSpace").ToString)
            dblSize += CDbl(objMO("Size").ToString)
            ' Both totals are rewritten after every disk, so the last pass holds the sum. For
            ' example, 107374182400 free bytes gives 102400 MB. With no fixed disks, both fields
            ' stay Nothing.
            _TotalFreeDiskSpace = Math.Ceiling(dblFree / 1024 / 1024)
            _TotalDiskSpace = Math.Ceiling(dblSize / 1024 / 1024)
        Next
    End Sub
    Public Function CheckInternetConnection(ByVal TargetSiteURL As String) As String
        Try
            Dim req As System.Net.WebRequest
            Dim rsp As System.Net.WebResponse
            ' Any failure here, including an unreachable host or an error response from
            ' GetResponse, is caught below. The response is closed at once, because only reaching
            ' the site matters.
            req = System.Net.WebRequest.Create(New System.Uri(TargetSiteURL))
            rsp = req.GetResponse()
            rsp.Close()
            Return ("Internet Connection has been found-")
        Catch ex As Exception
            ' Every exception is rewrapped as a WebException with status ConnectFailure, keeping
            ' the first message and adding a support hint. Callers therefore cannot tell a DNS
            ' failure from an HTTP error by status.
            Throw New System.Net.WebException(ex.Message & vbCrLf & _
                                               "Please contact your local support team.", _
                                               System.Net.WebExceptionStatus.ConnectFailure)
        End Try
    End Function
    Public Function CheckResolution(ByVal Width As Integer, ByVal Height As Integer) As String
        ' The check fails if either dimension is too small. A 1366 x 768 screen checked against
        ' 1024 x 800 throws, because 768 is below 800.
        If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width < Width Or System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height < Height Then
            Throw New Exception(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width & " x " & System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height & " display detected, O.T.I.I.S requires at least " & Width & " x " & Height & " resolution")
        End If
        Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width & "x" & System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height & " display detected"


    End Function
    Public Function CheckMemory(ByVal RequiredMB As Decimal) As String
        ' TotalPhysicalMemory is already whole megabytes, so Ceiling does not change it. With 4096
        ' MB and a requirement of 2048, this returns the success message.
        If Math.Ceiling(TotalPhysicalMemory) < RequiredMB Then
            Throw New Exception(Math.Ceiling(TotalPhysicalMemory) & "MB total memory (OTIIS requires at least " & RequiredMB & "MB physical memory)")
        End If
        Return Math.Ceiling(TotalPhysicalMemory) & "MB total memory (Requires " & RequiredMB & "MB)"
    End Function
    Public Function CheckFreeDiskSpace(ByVal RequiredSpace As Decimal) As String
        ' This uses the free space of all fixed disks, as summed by LoadSystemLocalDisk, in
        ' megabytes.
        If CDec(TotalFreeDiskSpace) < RequiredSpace Then
            ' The reported figure is the summed free space of all fixed disks in megabytes, so one
            ' full drive can pass when other drives have room.
            Throw New Exception(TotalFreeDiskSpace & " MB available disk space, OTIIS requires at least " & RequiredSpace & "MB free disk space.")
        End If
        Return TotalFreeDiskSpace & " MB available disk space (Requires " & RequiredSpace & "MB free disk space.)"
    End Function
#End Region

End Class
