' Holds the update program's shared settings and its entry point. Main first makes sure a config
' exists and is current, then reads the first command-line switch: it either runs the silent
' update through the module's DownLoadUpdate instance, rebuilds the config, or shows help.
' Otherwise it loads the config and runs frmUpdate. The property pairs keep the values the rest of
' the program reads and writes between those steps. Some values are read lazily from AppSettings
' or the environment and cached on first use.
Imports System.Configuration.ConfigurationManager
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.ComponentModel


Module Globals
    Private _AppDescription As String

    Friend ReadOnly Property AppDescription() As String
        Get
            ' Reads the setting once and keeps it. A missing key leaves the field Nothing, so the
            ' lookup repeats on every call.
            If _AppDescription Is Nothing Then
                _AppDescription = AppSettings("AppDescription")
            End If
            Return _AppDescription
        End Get
    End Property

    ''' <summary>
    ''' Module-level instance, so the "/auto" branch of Main can start the silent update without
    ''' creating a form.
    ''' </summary>
    Private WithEvents Download_Update As New DownLoadUpdate

    Private _Base_Url As String
    Private _Update_FileName As String
    Private _User_Name As String
    Private _User_Auth As String
    Private _Test_Site As String
    Private _Source_Net As String
    Private _Local_File As String
    Private _PopUpMSG As String
    Private _IconType As Integer
    Private _UpdateSize As Integer
    Private _OTIISExeName As String

    Friend Property Base_Url() As String
        Get
            Return _Base_Url
        End Get
        Set(ByVal Value As String)
            _Base_Url = Value
        End Set
    End Property

    Friend Property Update_FileName() As String
        Get
            Return _Update_FileName
        End Get
        Set(ByVal Value As String)
            _Update_FileName = Value
        End Set
    End Property

    Friend Property User_Name() As String
        Get
            Return _User_Name
        End Get
        Set(ByVal Value As String)
            _User_Name = Value
        End Set
    End Property

    Friend Property User_Auth() As String
        Get
            Return _User_Auth
        End Get
        Set(ByVal Value As String)
            _User_Auth = Value
        End Set
    End Property
    Friend Property Test_Site() As String
        Get
            Return _Test_Site
        End Get
        Set(ByVal Value As String)
            _Test_Site = Value
        End Set
    End Property
    Friend Property Source_Net() As String
        Get
            Return _Source_Net
        End Get
        Set(ByVal Value As String)
            _Source_Net = Value
        End Set
    End Property
    Friend Property Local_File() As String
        Get
            Return _Local_File
        End Get
        Set(ByVal Value As String)
            _Local_File = Value
        End Set
    End Property
    Friend Property PopUpMSG() As String
        Get
            Return _PopUpMSG
        End Get
        Set(ByVal Value As String)
            _PopUpMSG = Value
        End Set
    End Property

    Friend Property IconType() As Integer
        Get
            Return _IconType
        End Get
        Set(ByVal Value As Integer)
            _IconType = Value
        End Set
    End Property

    Friend Property UpdateSize() As Integer
        Get
            Return _UpdateSize
        End Get
        Set(ByVal Value As Integer)
            _UpdateSize = Value
        End Set
    End Property

    Friend ReadOnly Property UpdateSizeKB() As Integer
        Get
            ' The size is divided by 1000, not 1024, and the Double result is rounded back to
            ' Integer using banker's rounding. For example, 1500 gives 2 and 2500 also gives 2.
            Return UpdateSize / 1000
        End Get
    End Property

    Friend Property OTIISExeName() As String
        Get
            Return _OTIISExeName
        End Get
        Set(ByVal Value As String)
            _OTIISExeName = Value
        End Set
    End Property

    Sub Main()
        ' AndAlso means Create_Config is tried only when Check_Config fails. The error is shown
        ' only when both return False.
        If Not Check_Config() AndAlso Not Create_Config() Then
            DisplayPopUp(3, "Security Permissions error!" & vbCrLf & "You do not have write permisions to the OTIIS directory, Please contact your local Helpdesk.")
            Exit Sub
        End If

        ' The version check runs before the switch is read. This way even "/auto" and "/help" run
        ' with an up-to-date config.
        If Not CheckVersion_Config() Then
            Recreate_Config()
        End If

        ' Interpret command line
        Select Case GetCommandLine()
            ' "/auto" returns before Load_Config and the form are reached. The silent update works
            ' on whatever config state the steps above left.
            Case "/auto"
                ' Run silent automatic update and exit
                Download_Update.LaunchAutoUpdate()
                Return

            ' There is no Return here. After regenerating, execution continues to Load_Config and
            ' opens the normal update window.
            Case "/genconfig"
                ' Regenerate the config file
                Recreate_Config()

            Case "/?", "/help"
                ' Display command line options
                DisplayCommandLineHelp()
                Return

        End Select

        ' If a readable config file is still not found then display an error message and exit
        Try
            ' Any exception while loading ends the program with a popup instead of opening the
            ' form with settings half loaded.
            Load_Config()
        Catch ex As Exception
            DisplayPopUp(3, "Error loading config file! Please contact your local Helpdesk.")
            Exit Sub
        End Try
        Try
            ' If no command line switch was detected then start the program normally
            Dim Update As New frmUpdate()
            Application.Run(Update)
        Catch ex As Exception
            ' The Finally block runs Application.Exit both after the form closes normally and
            ' after a startup failure.
            DisplayPopUp(3, "Error staring O.T.I.I.S Update! Please contact your local Helpdesk.")
        Finally
            ' Allow application to exit
            Application.Exit()
        End Try
    End Sub

    '* Function to generate lower case command line parameter
    Function GetCommandLine() As String
        ' Index 0 is the executable path, so index 1 is the first real switch. Any later arguments
        ' are ignored. Lower-casing makes "/AUTO" match "/auto"; with no switch, the empty string
        ' matches no Case.
        If (Environment.GetCommandLineArgs().Length > 1) Then
            Return LCase(Environment.GetCommandLineArgs(1))
        Else
            Return String.Empty
        End If
    End Function
    Sub DisplayCommandLineHelp()
        MsgBox("Command Line Options:" & vbCrLf & vbCrLf & " /auto  -  Fully automatic update" & vbCrLf & " /genconfig  -  Regenerate config file" & vbCrLf & " /? or /help  -  Display this dialogue" & vbCrLf & vbCrLf & "Command line options are mutually exclusive,            " & vbCrLf & "only the first option passed will be processed.          ", MsgBoxStyle.Information, "O.T.I.I.S Update Program - Command Options")
    End Sub


#Region "===================================================== NETWORK SPEED FUNCTIONS ====================================================="

    ' properties for storing maximum and minimum download speeds
    Private _maxDownloadSpeed As Double
    Private _minDownloadSpeed As Double
    Private _totalDownloadTime As Integer
    Private _networkConnectionSampleSize As Integer

    Public Property MaxDownloadSpeed() As Double
        Get
            Return _maxDownloadSpeed
        End Get
        Set(ByVal value As Double)
            _maxDownloadSpeed = value
        End Set
    End Property

    Public Property MinDownloadSpeed() As Double
        Get
            Return _minDownloadSpeed
        End Get
        Set(ByVal value As Double)
            _minDownloadSpeed = value
        End Set
    End Property

    Public Property TotalDownloadTime() As Integer
        Get
            Return _totalDownloadTime
        End Get
        Set(ByVal value As Integer)
            _totalDownloadTime = value
        End Set
    End Property

    Public ReadOnly Property TotalDownloadTimeSeconds() As Single
        Get
            ' TotalDownloadTime is treated as milliseconds here. For example, 2500 gives 2.5
            ' seconds.
            Return TotalDownloadTime / 1000
        End Get
    End Property

    Public ReadOnly Property AverageDownloadSpeed() As Single
        Get
            ' Floating-point division of size by milliseconds. For example, 500000 over 2000 gives
            ' 250 per millisecond. When TotalDownloadTime is 0, the result is Infinity or NaN
            ' rather than an exception.
            Return UpdateSize / TotalDownloadTime
        End Get
    End Property

    Public ReadOnly Property NetworkConnectionSampleSize() As Integer
        Get
            ' For an Integer, comparing with Nothing means comparing with 0. A configured value of
            ' 0 is therefore re-read from AppSettings on every call, and any non-zero value is
            ' cached.
            If _networkConnectionSampleSize = Nothing Then
                _networkConnectionSampleSize = CInt(AppSettings("NetworkConnectionSampleSize"))
            End If

            Return _networkConnectionSampleSize
        End Get
    End Property

#End Region

#Region "===================================================== CONSTANTS FOR NETWORK SPEED FUNCTIONS ======================================"

    Private _OTIISDownloadDirectory As String

    Public ReadOnly Property OTIISDownloadDirectory() As String
        Get
            If _OTIISDownloadDirectory Is Nothing Then
                ' The download folder is the user's "temp" environment variable, captured once for
                ' the life of the process.
                _OTIISDownloadDirectory = Environment.GetEnvironmentVariable("temp")
            End If
            Return _OTIISDownloadDirectory
        End Get
    End Property

#End Region
End Module

Module Speeds
    ''' <summary>
    ''' Display labels for the four speed bands, matching the bands drawn by NetworkMeter.
    ''' </summary>
    Friend Const VerySlow As String = "Very Slow"
    Friend Const Slow As String = "Slow"
    Friend Const Good As String = "Good"
    Friend Const Excellent As String = "Excellent !"
End Module
