' Appends timestamped messages to daily text files in a folder under the user's profile, with one
' file per kind: error, event or debug. The folder is resolved once, created if absent and cached.
' Each write opens, appends to and closes its file, so no handle is held between calls. Debug
' entries are written only when the DebugLog app setting is true. CleanUpLogDirectory prunes files
' by age.
Imports System.Configuration
Imports System.Windows.Forms
Namespace Logger
Public Class WinLogWriter

    Private Enum LOGTYPE
        ERR
        EVENTS
        DEBUG
    End Enum

    'Assigned when found one from .exe.config file.
    Private _AppFileName As String
    ''' <summary>
    ''' The constructor always assigns _AppFileName, so the config lookup below runs only when
    ''' Nothing was passed. A missing key becomes an empty string, which is cached and stops later
    ''' lookups.
    ''' </summary>
    Private ReadOnly Property AppFileName() As String
        Get
            'AppSetting "AppFileName" should be writen in the .exe.config file. Ex:
            '-------------------------------------
            '<?xml version="1.0" encoding="utf-8" ?>
            '<configuration>
            '	<appSettings>
            '		<add key="AppFileName" value="ClientApp"/>		
            '	</appSettings>
            '</configuration>
            '-------------------------------------

            'Log of the file name should be writen within <appSettings>, may be "op", "wrk"... The file name can
            'be overridden by the filename from the constructor.

            If (_AppFileName Is Nothing) Then
                If (System.Configuration.ConfigurationManager.AppSettings.Item("AppFileName") Is Nothing) Then
                    _AppFileName = String.Empty
                Else
                    _AppFileName = System.Configuration.ConfigurationManager.AppSettings.Item("AppFileName")

                End If
            End If
            Return _AppFileName
        End Get
    End Property


    Private Function LogFileFullPath(ByVal Kind As LOGTYPE) As String
        ' Gives LogFileDir, then the date as yyyyMMdd, the app file name, the kind and .LOG. For
        ' example, with file name "op" and kind ERR, the name is eight date digits followed by
        ' opERR.LOG.
        Return Me.LogFileDir + "\" + Format(Now.Year, "00") + Format(Now.Month, "00") + Format(Now.Day, "00") + Me.AppFileName + Kind.ToString().ToUpper + ".LOG"
    End Function

    Private _AppDirName As String

    Private ReadOnly Property AppNameInDir() As String
        Get
            If (String.IsNullOrEmpty(_AppDirName)) Then
                ' A null or empty directory name falls back to the product name with a LOG
                ' subfolder.
                Return "\" + Application.ProductName + "\LOG\"
            Else
                Return "\" + _AppDirName + "\"
            End If

        End Get
    End Property

    Private _LogFileDir As String

    Private ReadOnly Property LogFileDir() As String
        Get
            If (_LogFileDir Is Nothing) Then
                ' Built from the USERPROFILE variable plus a fixed "My Documents" segment.
                Dim dirInfo As IO.DirectoryInfo = New IO.DirectoryInfo(Environment.GetEnvironmentVariable("USERPROFILE") + "\My Documents" + AppNameInDir)

                If ((dirInfo.Exists = False)) Then
                    dirInfo.Create()
                End If

                _LogFileDir = dirInfo.FullName
            End If
            Return _LogFileDir
        End Get
    End Property

    Private ReadOnly Property IsDebugOn() As Boolean
        Get
            If (System.Configuration.ConfigurationManager.AppSettings.Item("DebugLog") Is Nothing) Then
                Return False
            Else
                ' Not cached here, so the setting is read on each DebugLog call. A value that
                ' CBool cannot convert throws.
                Return CBool(System.Configuration.ConfigurationManager.AppSettings.Item("DebugLog"))

            End If
        End Get
    End Property

    Public Sub New(ByVal AppDirName As String, ByVal AppFileName As String)
        Me._AppDirName = AppDirName
        Me._AppFileName = AppFileName
    End Sub

    Public Sub ErrLog(ByVal Message As String)
        Dim sw As IO.StreamWriter = Nothing
        Try
            Dim info As IO.FileInfo = New IO.FileInfo(LogFileFullPath(LOGTYPE.ERR))
            ' AppendText creates the file when it is missing. There is no Catch, so I/O errors
            ' reach the caller after Finally closes any writer that was opened.
            sw = info.AppendText()
            sw.WriteLine(CStr(Now) + vbCrLf + Message + vbCrLf)
        Finally
            If (sw IsNot Nothing) Then
                sw.Close()
            End If
        End Try
    End Sub

    Public Sub EventLog(ByVal Message As String)
        Dim sw As IO.StreamWriter = Nothing
        Try
            Dim info As IO.FileInfo = New IO.FileInfo(LogFileFullPath(LOGTYPE.EVENTS))
            sw = info.AppendText()
            sw.WriteLine("EventLog: " + CStr(Now) + vbCrLf + Message + vbCrLf)
        Finally
            If (sw IsNot Nothing) Then
                sw.Close()
            End If
        End Try
    End Sub

    Public Sub DebugLog(ByVal Message As String)
        If (Me.IsDebugOn) Then
            Dim sw As IO.StreamWriter = Nothing
            Try
                Dim info As IO.FileInfo = New IO.FileInfo(LogFileFullPath(LOGTYPE.DEBUG))
                sw = info.AppendText()
                sw.WriteLine("DebugLog: " + CStr(Now) + vbCrLf + Message + vbCrLf)
            Finally
                If (sw IsNot Nothing) Then
                    sw.Close()
                End If
            End Try
        End If
    End Sub

    Public Sub CleanUpLogDirectory(ByVal CleanUpDurationByHours As Integer)
        Dim Info As IO.DirectoryInfo = New IO.DirectoryInfo(LogFileDir)
        Dim file As IO.FileInfo = Nothing

        ' The empty Catch ends the sweep silently at the first failure, such as a file that is
        ' still open. Files already deleted stay deleted.
        Try
            If (Info.Exists = False) Then
                Return
            End If

            For Each file In Info.GetFiles
                ' Age is measured from creation time. For example, 24 removes files created more
                ' than a day ago, and 0 removes any created before now. Every file in the folder
                ' is considered, not only .LOG files.
                If (file.CreationTime().AddHours(CleanUpDurationByHours) < Now()) Then
                    file.Delete()
                End If
            Next

        Catch
        Finally
            file = Nothing
            Info = Nothing
        End Try

    End Sub
End Class
End Namespace
