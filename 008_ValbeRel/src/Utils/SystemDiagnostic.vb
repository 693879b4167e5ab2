' Gathers hardware, operating-system, disk, locale and display facts about the local machine
' through WMI queries, and offers checks that throw when the machine falls short of given
' minimums. The constructor runs every loader once. Each loader queries one WMI class and caches
' the values it reads as strings in private fields. Most properties return those cached values,
' and a few re-run their loader when a field is still empty. Locale, time zone and screen values
' are read live on each call. Because the Check methods build on the cached totals, memory and
' disk results reflect the machine at construction time, while resolution reflects the screen at
' the moment of the call.
Imports System.Management
Imports System.Globalization


Namespace Utils
    Public Class SystemDiagnostic

#Region " Class Member Declarations "
        ''' <summary>
        ''' SystemType and the processor properties test objCS and objProc for Nothing to decide
        ''' whether a query has already run.
        ''' </summary>
        Private objOS As ManagementObjectSearcher
        Private objCS As ManagementObjectSearcher
        Private objBIOS As ManagementObjectSearcher
        Private objProc As ManagementObjectSearcher
        ''' <summary>
        ''' Shared loop variable for the loaders' For Each loops; LoadSystemLocalDisk declares its
        ''' own local of the same name.
        ''' </summary>
        Private objMgmt As ManagementObject
        ''' <summary>
        ''' Every cached value is kept as a string, and numeric ones are converted when read.
        ''' </summary>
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

#Region " Class Properties "
        ReadOnly Property BIOSName() As String
            Get
                Dim result As String

                If _BIOSName Is Nothing Then
                    LoadWin32_BIOS()
                End If

                Try
                    result = _BIOSName
                Catch objException As Exception
                    result = "Unknown"
                End Try

                Return result
            End Get
        End Property

        ''' <summary>
        ''' When the query returned no rows, the field stays Nothing, so this property re-queries on
        ''' every call.
        ''' </summary>
        ReadOnly Property LogOnUser() As String
            Get
                If _LogOnUser Is Nothing Then
                    LoadComputerSystem()
                End If

                Return _LogOnUser
            End Get
        End Property

        ReadOnly Property Manufacturer() As String
            Get
                If _Manufacturer Is Nothing Then
                    LoadComputerSystem()
                End If

                Return _Manufacturer
            End Get
        End Property

        ReadOnly Property Model() As String
            Get
                If _Model Is Nothing Then
                    LoadComputerSystem()
                End If

                Return _Model
            End Get
        End Property

        ''' <summary>
        ''' Returns total memory (MB) installed on machine
        ''' </summary>
        ReadOnly Property TotalPhysicalMemory() As Integer
            Get
                If _TotalPhysicalMemory Is Nothing Then
                    LoadComputerSystem()
                End If

                Return CInt(_TotalPhysicalMemory)
            End Get
        End Property

        ReadOnly Property SystemType() As String
            Get
                ' The constructor always assigns objCS, so this returns the value from the
                ' construction-time query.
                If objCS Is Nothing Then
                    LoadComputerSystem()
                End If

                Return _SystemType
            End Get
        End Property

        ReadOnly Property DefaultLanguageName() As String
            Get
                Return CultureInfo.CurrentCulture.DisplayName
            End Get
        End Property

        ReadOnly Property TimeZoneName() As String
            Get
                Return TimeZone.CurrentTimeZone.StandardName
            End Get
        End Property

        ReadOnly Property LocaleName() As String
            Get
                Return RegionInfo.CurrentRegion.DisplayName
            End Get
        End Property

        ReadOnly Property ResolusionSize() As String
            Get
                ' Read live from the primary screen, for example "1920X1080".
                Return Screen.PrimaryScreen.Bounds.Width & "X" & Screen.PrimaryScreen.Bounds.Height
            End Get
        End Property

        ReadOnly Property ComputerName() As String
            Get
                Return _ComputerName
            End Get
        End Property

        ReadOnly Property DomainName() As String
            Get
                Return _DomainName
            End Get
        End Property

        ReadOnly Property AvailablePhysicalMemory() As String
            Get
                ' FreePhysicalMemory is reported in kilobytes, so dividing by 1024 and rounding up
                ' gives MB; for example, 2049 KB becomes 3. Val parses only the leading number.
                Return Math.Ceiling(Val(_AvailablePhysicalMemory) / 1024)
            End Get
        End Property

        ReadOnly Property AvailbleVirtualMemory() As String
            Get
                Return Math.Ceiling(Val(_AvailableFreeVirtualMemory) / 1024)
            End Get
        End Property

        ReadOnly Property OsName() As String
            Get
                Return _OSName
            End Get
        End Property

        ReadOnly Property OsProductName() As String
            Get
                Return _OSName
            End Get
        End Property

        ReadOnly Property OSVersion() As String
            Get
                Return _OSVersion
            End Get
        End Property

        ReadOnly Property PatitionInfo() As String
            Get
                Return _PatitionInfo
            End Get
        End Property

        ReadOnly Property ServicePack() As String
            Get
                ' Empty only if the loader found no OS row, because the loader substitutes a
                ' message when CSDVersion is absent.
                If _ServicePack Is Nothing Then
                    Return String.Empty
                End If

                Return _ServicePack
            End Get
        End Property

        ReadOnly Property TotalVirtualMemory() As Integer
            Get
                ' The KB string is implicitly converted for the division and rounded down, unlike
                ' the available figures; for example, 8191 KB gives 7.
                Return Math.Floor(_TotalVirtualMemory / 1024)
            End Get
        End Property

        ReadOnly Property WindowsDirectory() As String
            Get
                Return _WindowsDir
            End Get
        End Property

        ReadOnly Property ProcessorFamilyName() As String
            Get
                ' Like SystemType, this tests the searcher rather than the field.
                If objProc Is Nothing Then
                    LoadWin32_Processor()
                End If

                Return _ProcFamilyName
            End Get
        End Property

        ReadOnly Property ProcessorName() As String
            Get
                If objProc Is Nothing Then
                    LoadWin32_Processor()
                End If

                Return _ProcName
            End Get
        End Property

        ReadOnly Property TotalFreeDiskSpace() As String
            Get
                Return _TotalFreeDiskSpace
            End Get
        End Property

        ReadOnly Property TotalDiskSpace() As String
            Get
                Return _TotalDiskSpace
            End Get
        End Property
#End Region

#Region " Class Constructor "
        ''' <summary>
        ''' All loaders run eagerly, and ComputerName, DomainName, disk totals and OS values are
        ''' never loaded anywhere else. A WMI failure, or ToString on a missing property, throws out
        ''' of New.
        ''' </summary>
        Public Sub New()
            LoadOperatingSystem()
            LoadComputerSystem()
            LoadSystemLocalDisk()
            LoadWin32_BIOS()
            LoadWin32_Processor()
        End Sub
#End Region

#Region " Private Method "
        Private Sub LoadWin32_Processor()
            ' Only the first processor row is used. LTrim strips the leading spaces some names
            ' carry, and a machine with no rows falls through to an empty name.
            objProc = New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
            For Each objMgmt In objProc.Get()
                _ProcName = LTrim(objMgmt("Name"))
                Exit Sub
            Next objMgmt

            _ProcName = String.Empty
        End Sub

        Private Sub LoadWin32_BIOS()
            Dim versions As String()
            Dim version As String

            objBIOS = New ManagementObjectSearcher("SELECT * FROM Win32_BIOS")

            For Each objMgmt In objBIOS.Get()
                ' BIOSVersion is a string array. Only its first element is kept, appended with a
                ' leading space, and Exit Sub skips the empty fallback.
                versions = objMgmt("BIOSVersion")
                If Not versions Is Nothing Then
                    For Each version In versions
                        _BIOSName &= " " & version
                        Exit Sub
                    Next version
                End If
            Next objMgmt

            ' Reached when there are no rows, or when every row has a null or empty version list.
            _BIOSName = String.Empty
        End Sub

        Private Sub LoadComputerSystem()
            ' Rows are not limited, so if several come back, the last one's values win.
            objCS = New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")

            For Each objMgmt In objCS.Get()
                _Manufacturer = objMgmt("manufacturer").ToString
                _Model = objMgmt("model").ToString
                _SystemType = objMgmt("systemtype").ToString
                ' totalphysicalmemory is in bytes. Two divisions by 1024 and a ceiling give MB;
                ' for example, 1073741825 bytes becomes 1025. The result is stored as its string
                ' form.
                _TotalPhysicalMemory = Math.Ceiling((CDec(objMgmt("totalphysicalmemory").ToString) / 1024) / 1024)

                ' Username can be null, so it is checked before ToString. Domain is not checked.
                If objMgmt("Username") Is Nothing Then
                    _LogOnUser = "Unknown"
                Else
                    _LogOnUser = objMgmt("Username").ToString
                End If
                _DomainName = objMgmt("Domain").ToString
            Next objMgmt
        End Sub

        Private Sub LoadOperatingSystem()
            Dim fragment As String()
            objOS = New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")

            For Each objMgmt In objOS.Get()
                ' The OS Name value is pipe-separated, with the product name first and the
                ' partition device third. A value with fewer than three parts throws an index
                ' error.
                fragment = Split(objMgmt("name").ToString, "|")
                _OSName = fragment(0)
                _PatitionInfo = fragment(2)
                _OSVersion = objMgmt("version").ToString

                If objMgmt("CSDVersion") Is Nothing Then
                    _ServicePack = "No Service Pack installed"
                Else
                    _ServicePack = objMgmt("CSDVersion").ToString
                End If

                _ComputerName = objMgmt("csname").ToString
                _WindowsDir = objMgmt("windowsdirectory").ToString
                ' These stay raw kilobyte strings and are converted by the properties that read
                ' them.
                _AvailablePhysicalMemory = objMgmt("FreePhysicalMemory").ToString
                _TotalVirtualMemory = objMgmt("TotalVirtualMemorySize").ToString
                _AvailableFreeVirtualMemory = objMgmt("FreeVirtualMemory").ToString
            Next objMgmt
        End Sub

        Private Sub LoadSystemLocalDisk()
            Dim objCol As ManagementObjectCollection
            Dim objMgmt As ManagementObject
            Dim dblFree As Double
            Dim dblSize As Double

            ' DriveType=3 limits the query to local fixed disks, and only the two needed columns
            ' are fetched.
            Dim strQuery As New ObjectQuery("select FreeSpace,Size from " & _
                                            "Win32_LogicalDisk where DriveType=3")

            'Start the query process

            Dim objSearch As New ManagementObjectSearcher(strQuery)

            'Get the recoed collection

            objCol = objSearch.Get()

            'process and Iterating the retrieved record

            For Each objMgmt In objCol
                ' Each disk adds to the running totals, so the values are a sum over all local
                ' fixed disks. Bytes are converted to MB rounded up, for example 1048577 bytes
                ' to 2.
                dblFree += CDbl(objMgmt("FreeSpace").ToString)
                dblSize += CDbl(objMgmt("Size").ToString)
                ' Reassigned on every pass, so after the last disk the fields hold the full sum.
                ' With no fixed disks they stay Nothing.
                _TotalFreeDiskSpace = Math.Ceiling(dblFree / 1024 / 1024)
                _TotalDiskSpace = Math.Ceiling(dblSize / 1024 / 1024)
            Next objMgmt
        End Sub
#End Region

#Region " Public Method "
        Public Function CheckInternetConnection(ByVal TargetSiteURL As String) As String
            Try
                ' Any failure, such as a malformed URL, a name lookup error or an HTTP error
                ' status, lands in Catch. It is rethrown as a WebException with ConnectFailure
                ' status and a support note appended. Closing the response releases the
                ' connection.
                Dim Req As System.Net.WebRequest = System.Net.WebRequest.Create(New Uri(TargetSiteURL))
                Req.GetResponse().Close()
                Return "Internet Connection has been found-"
            Catch ex As Exception
                Throw New System.Net.WebException(ex.Message + vbNewLine + "Please contact your local support team.", System.Net.WebExceptionStatus.ConnectFailure)
            End Try
        End Function

        Public Function CheckResolution(ByVal Width As Integer, ByVal Height As Integer) As String
            ' Fails when either dimension is below the minimum. For example, 1280x1024 passes
            ' against 1024x768, but 1024x600 fails on height. The message lists the detected and
            ' required sizes.
            If (Screen.PrimaryScreen.Bounds.Width < Width) Or (Screen.PrimaryScreen.Bounds.Height < Height) Then
                Throw New Exception(Screen.PrimaryScreen.Bounds.Width & " x " & Screen.PrimaryScreen.Bounds.Height & " display detected, O.T.I.I.S requires at least " & Width & " x " & Height & " resolution")
            Else
                Return Screen.PrimaryScreen.Bounds.Width & "x" & Screen.PrimaryScreen.Bounds.Height & " display detected"
            End If
        End Function

        Public Function CheckMemory(ByVal RequiredMB As Decimal) As String
            ' TotalPhysicalMemory is already whole MB, so Ceiling leaves it unchanged; for
            ' example, 4096 against a requirement of 2048 passes.
            If Math.Ceiling(Me.TotalPhysicalMemory) < RequiredMB Then
                Throw New Exception(Math.Ceiling(Me.TotalPhysicalMemory) & "MB total memory (OTIIS requires at least " & RequiredMB & "MB physical memory)")
            Else
                Return Math.Ceiling(Me.TotalPhysicalMemory) & "MB total memory (Requires " & RequiredMB & "MB)"
            End If
        End Function

        Public Function CheckFreeDiskSpace(ByVal RequiredSpace As Decimal) As String
            ' The cached value is the sum over all fixed disks, so free space spread across
            ' several drives counts toward the requirement.
            If CDec(Me.TotalFreeDiskSpace) < RequiredSpace Then
                Throw New Exception(Me.TotalFreeDiskSpace & " MB available disk space, OTIIS requires at least " & RequiredSpace & "MB free disk space.")
            Else
                Return Me.TotalFreeDiskSpace & " MB available disk space (Requires " & RequiredSpace & "MB free disk space.)"
            End If
        End Function

#End Region

    End Class
End Namespace
