Namespace Logger
''' <summary>
''' The application-wide error log: Init names the log folder once, then any part can write to it.
''' </summary>
Public Class LogWriter
    Private Shared _Writer As WinLogWriter

    Public Shared Sub Init(ByVal LogDirName As String)
        _Writer = New WinLogWriter(LogDirName, String.Empty)
    End Sub

    Public Shared Sub ErrLog(ByVal Message As String)
        If _Writer Is Nothing Then Init(Nothing)
        _Writer.ErrLog(Message)
    End Sub
End Class
End Namespace
