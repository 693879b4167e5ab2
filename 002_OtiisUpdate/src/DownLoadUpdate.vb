Imports System.Net
Imports System.IO
Imports System.Xml
Imports System.Windows.Forms.Application
Imports System.Data
Imports System.Diagnostics

Public Class DownLoadUpdate

#Region "Declarations"


    Public Shadows Event Progress_Bar(ByVal progress As Integer)

#End Region

#Region " Properties "

    Protected ReadOnly Property OTIISDownloadPath() As String
        Get
            Return Globals.OTIISDownloadDirectory & "\" & Globals.Update_FileName
        End Get
    End Property


#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Gets version of current o.t.i.i.s
    ''' </summary>
    ''' <returns>String representation of the Filename</returns>
    ''' <remarks>No checking is done in this function, may required better error handling.</remarks>
    Public Function GetInstalledVersion() As String

        Dim FileInfo As FileVersionInfo

        ' Get the file information.
        FileInfo = FileVersionInfo.GetVersionInfo(StartupPath & "\" & Globals.OTIISExeName)

        Return FileInfo.FileVersion

    End Function


    ''' <summary>
    ''' Get the install data of the latest version 
    ''' </summary>
    ''' <returns>Returns the Creation date as a String, if no file exists, return N/A </returns>
    ''' <remarks>Do this by File System Objects</remarks>
    Public Function GetInstallDate() As String

        Dim FileInfo As New System.IO.FileInfo(StartupPath & "\" & Globals.OTIISExeName)

        If Not FileInfo.Exists Then
            Return "N/A"
        End If

        Return FileInfo.CreationTime.ToString

    End Function

    ''' <summary>
    ''' Checks that a network connection is available to connect to update server
    ''' </summary>
    ''' <returns>Returns boolean representation whether connection to Test site was established</returns>
    ''' <remarks>May need to change this logic, should try use DNS lookup, than parsing, than best to get off thier own website to get more  MB and extra effort for them, 
    ''' for the moment just testing to top OZ site, will try find something smaller and faster later.
    ''' </remarks>
    Public Function CheckNetConnection() As Boolean

        Dim webRequest As WebRequest
        Dim TestResponse As WebResponse
        Dim testuri As Uri

        Try

            testuri = New Uri(Globals.Test_Site)
            webRequest = WebRequest.Create(testuri)
            TestResponse = webRequest.GetResponse
            TestResponse.Close()
            Return True

        Catch ex As Exception

            WriteLog(ex.ToString)

            Return False

        End Try

    End Function


    ''' <summary>
    ''' Checks a reference file on the internet to se if one is available
    ''' </summary>
    ''' <returns>Returns string represening status 1 ErrorChecking, 2 NoUpdateversion</returns>
    ''' <remarks>Does basic level connection and authentication </remarks>
    Public Function CheckNewVersion() As String

        Try

            'This function uses the IIS pages created from rest of O.T.I.I.S, it in effect reads two XML documents
            'One from the local box, one from the web, for this reason the two XML must always have the same format of fields 


            Dim reader As IO.StringReader
            Dim strbuf As String
            Dim ret As Integer
            'Open up HTTP Request
            Dim webReq As HttpWebRequest = HttpWebRequest.Create(Globals.Base_Url & "VersionInfo.xml")
            webReq.Credentials = New NetworkCredential(Globals.User_Name, Globals.User_Auth)
            Dim webResp As HttpWebResponse = webReq.GetResponse
            Dim sourcestream As Stream
            sourcestream = webResp.GetResponseStream
            Dim encode As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")
            Dim readStream As New StreamReader(sourcestream, encode)
            Dim buf(10240) As [Char]
            ret = readStream.Read(buf, 0, 10240)
            strbuf = New [String](buf, 0, ret)
            'Read the rest of stream
            strbuf &= readStream.ReadToEnd()
            readStream.Close()
            webResp.Close()

            'Create new dataset for XML File
            Dim ds As DataSet = New DataSet
            reader = New System.IO.StringReader(strbuf)
            Dim xmlrdr As New XmlTextReader(reader)
            ds.ReadXml(xmlrdr, System.Data.XmlReadMode.InferSchema)

            'Sanity check in case update versions go down!
            'ie! avoid problems due to someone forgetting to update VersionInfo.xml which caused one version of OTIIS to 
            'continually sync with the Current_Version tag in VersionInfo.Xml even after it was updated.

            If GetInstalledVersion().ToString = "False" Then

                Return "Error"

            Else

                ' Display appropriate message if version is the same 
                ' Versions are compared as string value.

                If ds.Tables(0).Rows(0)("Current_Version") = GetInstalledVersion().ToString Then

                    Return "NoUpdateAvailable"

                Else

                    Return "UpdateAvailable"

                End If

            End If

        Catch ex As Exception

            WriteLog(ex.ToString)

            Return "Error"

        End Try

    End Function


    ''' <summary>
    ''' Gets rid of any old version of the update in the temp direcoty
    ''' </summary>
    ''' <returns>Returns boolean representation if earlier version was removed</returns>
    ''' <remarks>If it doesnt exist function should just return true</remarks>
    Function RemoveOldVersion() As Boolean

        Try

            ' If there is a version of the file already, get rid of it before updating.

            If File.Exists(Environment.GetEnvironmentVariable("temp") & "\" & Globals.Update_FileName) Then

                File.Delete(Environment.GetEnvironmentVariable("temp") & "\" & Globals.Update_FileName)

            End If

            Return True

        Catch ex As Exception

            WriteLog(ex.ToString)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Gets the File Size of the file to download from the XML documen on the website
    ''' </summary>
    ''' <returns>Returns boolean representation whether file size contained in update xml file</returns>
    ''' <remarks>No error checking is done on return value to see that a valid size is returned</remarks>
    Function GetFileSize() As Boolean

        Dim bufstart, bufend, bufsize, strpos, bufpos As Integer

        Try

            'This function uses the IIS pages created from rest of O.T.I.I.S, it in effect reads two XML documents
            'One from the local box, one from the web, for this reason the two XML must always have the same format of fields 
            'I still get into trouble with *.zip file before and after executable names in this process

            Dim reader As IO.StringReader
            Dim strbuf As String
            Dim ret As Integer

            'Read the first piece of the page into buffer
            Dim webReq As HttpWebRequest = HttpWebRequest.Create(Globals.Base_Url)
            webReq.Credentials = New NetworkCredential(Globals.User_Name, Globals.User_Auth)
            Dim webResp As HttpWebResponse = webReq.GetResponse
            Dim sourcestream As Stream
            sourcestream = webResp.GetResponseStream
            Dim encode As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")
            Dim readStream As New StreamReader(sourcestream, encode)
            Dim buf(10240) As [Char]
            ret = readStream.Read(buf, 0, 10240)
            strbuf = New [String](buf, 0, ret)
            'Read the rest of stream
            strbuf &= readStream.ReadToEnd()
            readStream.Close()
            webResp.Close()

            'Find the position of the file name searched for
            strpos = InStr(strbuf, Globals.Update_FileName, CompareMethod.Text)

            'Find the beginning of the contains file name by searching backwards to the first ">"
            bufpos = strpos
            Do While bufstart = 0
                bufstart = InStr(bufpos, Microsoft.VisualBasic.Left(strbuf, bufpos), "<", CompareMethod.Text)
                bufpos = bufpos - 1
            Loop

            'Find the size of the file name searched for, simply move two characters back from the start of the name 
            'spaces to the space just in front of it, then scan backwards to that space
            bufend = bufstart - 2
            Do While bufsize = 0
                bufsize = InStr(bufend, Microsoft.VisualBasic.Left(strbuf, bufend), Chr(32), CompareMethod.Text)
                bufend = bufend - 1
            Loop

            'Grab the value of the file size between the bufstart and bufend values and return a result.
            Globals.UpdateSize = Integer.Parse(Microsoft.VisualBasic.Mid(strbuf, bufsize, bufstart - bufsize))

            Return True


        Catch ex As Exception

            WriteLog(ex.ToString)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Downloads the update file
    ''' </summary>
    ''' <returns>Returns boolean representation whether file was downloaded sucessfully.</returns>
    ''' <remarks>During the updates it becomes obvious to add better logging and what not by setting a knwn test site thats fast
    ''' could for the nth time grap some of the arrary holding code I've used in the past.
    ''' </remarks>
    Function DownLoadFile() As Boolean

        Static downloadTimer As New Stopwatch
        Dim reqstream As Stream = Nothing
        Dim fstream As FileStream = Nothing
        Dim webResp As HttpWebResponse = Nothing

        Try

            'Create the web request
            Dim ubound, [cbyte], byteread, i As Integer

            Dim webReq As HttpWebRequest = HttpWebRequest.Create(Globals.Base_Url & Globals.Update_FileName)
            webReq.Credentials = New NetworkCredential(Globals.User_Name, Globals.User_Auth)
            webResp = webReq.GetResponse
            reqstream = webResp.GetResponseStream

            ' Initiliase the buffer variable to be much larger than the actual file size for the moment
            Dim buf(50000000) As [Byte]
            ubound = buf.Length
            Dim bufsize As Integer = 6500
            Dim totalwritten As Integer = 0
            Dim downloadLoop As Integer = 0
            Dim downloadBatchSampleSize As Integer = Globals.NetworkConnectionSampleSize
            Dim currentBatch As DownloadBatch

            ' WHile there is still space in the buffer, download the .zip file, note that the total size of the file is not known so you can downloasd an asymmetrical file.
            Do Until ubound <= 0

                'Increment download loop
                downloadLoop += 1

                downloadTimer.Start()
                byteread = reqstream.Read(buf, totalwritten, ubound)
                downloadTimer.Stop()
                totalwritten += byteread
                ubound -= byteread
                currentBatch.BatchSize += byteread
                currentBatch.ReadNumber = downloadLoop

                'Do we have enough samples for the batch, if so do work (and add to batch summary) otherwise write to batch
                If (downloadLoop Mod downloadBatchSampleSize) = 0 Then

                    UpdateDownloadStatistics(currentBatch, downloadTimer)
                    ResetDownloadBatch(currentBatch, downloadTimer)

                End If

                'Deal with end of download
                If byteread = 0 Then

                    UpdateDownloadStatistics(currentBatch, downloadTimer)
                    ResetDownloadBatch(currentBatch, downloadTimer)
                    Exit Do

                End If

                RaiseEvent Progress_Bar(totalwritten)

            Loop

            'Write out the downloaded file, note we dont know how big this file will end up be so there is a good chance the mybuffer var may be larger than the actual file downloaded,
            'in this case the file would be larger than expected, but would still work fine

            fstream = New FileStream(OTIISDownloadPath, FileMode.OpenOrCreate, FileAccess.Write)

            fstream.Write(buf, 0, totalwritten)

            'Close everything used to open and write out file (means the file is in existance from now on)
            reqstream.Close()
            fstream.Close()

            Return True


        Catch ex As Exception

            WriteLog(ex.ToString)

            Return False

        Finally
            If fstream IsNot Nothing Then fstream.Close()
            If reqstream IsNot Nothing Then reqstream.Close()
            If webResp IsNot Nothing Then webResp.Close()
        End Try

    End Function

    ''' <summary>
    ''' Verifys that the downloaded update corresponds to the anticipated update size and file....
    ''' </summary>
    ''' <returns>Returns boolean representation of whether update file is correct</returns>
    ''' <remarks>This functions needs to be re-written to compare apparent and actual update files using check sums and so on, may also need to put "all the eggs in one basket" 
    ''' verification such as trying to write out to disk, digitial signautures on files, i.e. Secure checking aka downloading the hackers variant of update instead
    ''' Have a look at TRUSTWEAVER to see how other solutions out there do some of this.</remarks>

    Function VerifyUpdate() As Boolean

        Try

            Dim UpdateFileInfo As System.IO.FileInfo

            If Not System.IO.File.Exists(OTIISDownloadPath) Then
                Return False
            End If

            UpdateFileInfo = New System.IO.FileInfo(OTIISDownloadPath)

            ' Check the sizes match, if they do then return true, if not currupt file, so return false
            If UpdateFileInfo.Length <> Globals.UpdateSize Then
                Return False
            End If

            Return True

        Catch ex As Exception

            WriteLog(ex.ToString)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Verifys that a local text box O.T.I.I.S Update file is defined and exists
    ''' </summary>
    ''' <returns>Returns whether update in local source is correct or not</returns>
    ''' <remarks>More can be done here, verify within the code for integrity and size match to other updates</remarks>
    Function VerifyLocal() As Boolean

        Dim UpdateFileInfo As System.IO.FileInfo

        Try

            If System.IO.File.Exists(Globals.Local_File) = False Then

                Return False

            End If


            Return True


        Catch ex As Exception

            WriteLog(ex.ToString)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Gets the File Location of the file to download from the text box text boxs
    ''' </summary>
    ''' <remarks>Could introduce more error checking on that the file is infact there at this point and returns a value</remarks>
    Sub GetLocalSize()

        Globals.UpdateSize = FileLen(Globals.Local_File)

    End Sub

    ''' <summary>
    ''' Calculates hte size of the update file by dividing the bytes of the file by the ratio of bytes per KB
    ''' </summary>
    ''' <returns>Returns string representation with ceiling round of the previous value</returns>
    ''' <remarks>Catch, - The updatefilesize global var is used to calc this. Think about moving the fix into this function</remarks>
    Function CalcUpdateSizeKB() As String

        Return Math.Ceiling(Globals.UpdateSize / 1024).ToString & " KB"

    End Function

    ''' <summary>
    ''' Launches a new process to lauch the update file or accompanying scripts downloaded during the DownLoadFile and VerifyUpdate
    ''' </summary>
    ''' <returns>Returns boolean representation if the update file was launched sucessfully</returns>
    ''' <remarks>This function needs to include code that determines flags onward but essentially construct the naunch arguments approportiate to testing, updates etc
    ''' some needed levels of abstraction
    ''' </remarks>
    Function LaunchUpdate() As Boolean

        Try

            Select Case Globals.Source_Net

                Case "1"
                    ' Launch update setup, "1" is internet update verified
                    Process.Start(OTIISDownloadPath)
                    Return True

                Case "0"
                    ' Launch update setup, "0" is back up textbox update
                    Process.Start(Globals.Local_File)
                    Return True

                Case "3"
                    ' Launch update setup, "3" is internet automatic update
                    Process.Start(OTIISDownloadPath)
                    Return True

                Case Else
                    Return False

            End Select

        Catch ex As Exception

            WriteLog(ex.ToString)

            Return False

        End Try

    End Function

    Private _systemDiag As SystemDiagnostic
    Private ReadOnly Property MySystemDiagnostic() As SystemDiagnostic
        Get
            If _systemDiag Is Nothing Then
                _systemDiag = New SystemDiagnostic()
            End If
            Return _systemDiag
        End Get
    End Property

    ''' <summary>
    ''' routine to return the Total HDD space in MB 
    ''' </summary>
    ''' <returns>total disk space</returns>
    ''' <remarks>No discussion needed really</remarks>
    Public Function GetTotalDiskSpaceMB() As Integer
        Try
            Return MySystemDiagnostic.TotalDiskSpace
        Catch ex As Exception
            WriteLog(ex.ToString)
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' routine to return the Avaliable HDD space in MB 
    ''' </summary>
    ''' <returns>free disk space</returns>
    ''' <remarks>No discussion needed really</remarks>
    Public Function GetFreeDiskSpaceMB() As Integer
        Try
            Return MySystemDiagnostic.TotalFreeDiskSpace
        Catch ex As Exception
            WriteLog(ex.ToString)
            Return 0
        End Try
    End Function

#Region " Autoupdate Methods "

    ''' <summary>
    ''' Launches an update which does not consider input from ui (form) can be run as a seperate task
    ''' </summary>
    ''' <returns>Returns boolean representation whether auto update was a sucess</returns>
    ''' <remarks>Usually called from within a scheduled task. This pulls runtine variables from a local config file 
    ''' which is separate from the previous failed approach to do this from the O.T.I.I.S configuration file. 
    ''' This method is then called to loadconfig in the oscheduler, which gets user name and authentication and test site.
    ''' These are used to test the site (as an example) than its own file paths get pulled to create new configfile here.
    ''' </remarks>
    Public Function LaunchAutoUpdate() As Boolean

        Try

            'First initialise and check configuration of automatic update
            OpenLog()
            InitialiseConfig.Load_Config() ' GetVariables
            WriteLog("Configuration file loaded")

            'Need to test that sufficient disk space is avaliable 20 MBytes should do the job in most cases.
            If GetFreeDiskSpaceMB() < 20 Then
                WriteLog("Update failed! Insufficent disk space!")
                CloseLog(False)
                Exit Function
            Else
                WriteLog("Sufficent disk space available for update")
            End If

            'Need to test that the server is avaliable and start the update
            If Not CheckNetConnection() Then
                WriteLog("Update failed! Unable to connect via Internet!")
                CloseLog(False)
                Exit Function
            Else
                WriteLog("Internet connection available and tested")
            End If

            'Then use this class to test for updates, getting new files (if any) and relaunching.
            Dim CheckNewVersionRes As String = CheckNewVersion()
            If CheckNewVersionRes = "UpdateAvailable" Then
                WriteLog("New update available")
            ElseIf CheckNewVersionRes = "NoUpdateAvailable" Then
                WriteLog("O.T.I.I.S version is up to date, no update required.")
                CloseLog(True)
                Return False
            Else
                WriteLog("Update failed! Unable to determine if new version is available!")
                CloseLog(False)
                Return False
            End If

            If Not RemoveOldVersion() Then
                WriteLog("Update failed! Unable to remove Old version!")
                CloseLog(False)
                Return False
            Else
                WriteLog("Old update removed successfully")
            End If

            If Not GetFileSize() Then
                WriteLog("Update failed! Unable to get update size!")
                CloseLog(False)
                Return False
            Else
                WriteLog("Update size calculated from O.T.I.I.S Update server")
            End If

            If Not DownLoadFile() Then
                WriteLog("Update failed! Unable to download update!")
                CloseLog(False)
                Return False
            Else
                WriteLog("Update downloaded successfully")
            End If

            If Not VerifyUpdate() Then
                WriteLog("Update failed! Unable to verify update!")
                CloseLog(False)
                Return False
            Else
                WriteLog("Update verified successfully")
            End If

            Globals.Source_Net = "3"

            If Not LaunchUpdate() Then
                WriteLog("Update failed! Unable to launch update!")
                CloseLog(False)
                Return False
            Else
                WriteLog("Update launched successfully, process complete.")
            End If

            CloseLog(True)

            Return True


        Catch ex As Exception

            WriteLog(ex.ToString)

            Return False

        End Try

    End Function

    Private Sub UpdateDownloadStatistics(ByRef downloadBatch As DownloadBatch, ByRef stopWatch As Stopwatch)

        Dim downloadBatchSampleSize As Integer = Globals.NetworkConnectionSampleSize

        downloadBatch.BatchTime = stopWatch.ElapsedMilliseconds

        'First , calculate that batches connection speed
        If (downloadBatch.ReadNumber Mod downloadBatchSampleSize) = 0 AndAlso downloadBatch.BatchTime > 0 Then

            Dim NetSpeed As Double = downloadBatch.BatchSize / downloadBatch.BatchTime

            ' Information is updated if we find a datum which is less than the previous minimum speed
            If NetSpeed < Globals.MinDownloadSpeed Or Globals.MinDownloadSpeed = 0 Then
                Globals.MinDownloadSpeed = NetSpeed
            End If

            ' Information is updated if we find a datum which is more than the previous maximum speed
            If NetSpeed > Globals.MaxDownloadSpeed Or Globals.MaxDownloadSpeed = 0 Then
                Globals.MaxDownloadSpeed = NetSpeed
            End If

        End If


        'Add batch time to total time (but leave batch time in summary so available to rest of world, thou reset when batch process done

        Globals.TotalDownloadTime = Globals.TotalDownloadTime + downloadBatch.BatchTime

    End Sub

    Private Sub ResetDownloadBatch(ByRef downloadBatch As DownloadBatch, ByRef stopwatch As Stopwatch)

        'Reset the batchtime, byte count and batchsize
        stopwatch.Reset()
        downloadBatch.BatchTime = 0
        downloadBatch.BatchSize = 0

    End Sub


#Region " Logging Methods "

    ''' <summary>
    ''' Opens an update log file if one is not existent adding header
    ''' </summary>
    ''' <remarks>This should always be closed by the CloseLog routine</remarks>
    Sub OpenLog()

        Dim lfstream As FileStream
        Dim lsw As StreamWriter

        lfstream = New FileStream(StartupPath & "\OTIISUpdate.log", FileMode.Append, FileAccess.Write, FileShare.ReadWrite)
        lsw = New StreamWriter(lfstream)

        lsw.WriteLine("      -= O.T.I.I.S Update Version " & ProductVersion & " =-" & vbCrLf)
        lsw.WriteLine("--------------------------------------------------------" & vbCrLf)
        lsw.WriteLine(" + Autoupdate started on " & Date.Now.ToString)

        lsw.Close()
        lfstream.Close()

    End Sub

    ''' <summary>
    ''' Writes a line to the log file, can be called repeatedly
    ''' </summary>
    ''' <param name="text">The text to be added to the log file</param>
    Sub WriteLog(ByVal text As String)

        Dim lfstream As FileStream
        Dim lsw As StreamWriter

        lfstream = New FileStream(StartupPath & "\OTIISUpdate.log", FileMode.Append, FileAccess.Write, FileShare.ReadWrite)
        lsw = New StreamWriter(lfstream)

        lsw.WriteLine("   - " & text)

        lsw.Close()
        lfstream.Close()

    End Sub

    ''' <summary>
    ''' Closes the log by adding a nice footer and closing the stream
    ''' </summary>
    ''' <remarks>Doesnt do much just declares a log file if doesnt exist, flexable code if closing in error or normal condition.</remarks>
    Sub CloseLog(ByVal UpdateOk As Boolean)

        Dim lfstream As FileStream
        Dim lsw As StreamWriter

        lfstream = New FileStream(StartupPath & "\OTIISUpdate.log", FileMode.Append, FileAccess.Write, FileShare.ReadWrite)
        lsw = New StreamWriter(lfstream)


        lsw.WriteLine("--------------------------------------------------------" & vbCrLf)
        If (UpdateOk) Then
            lsw.WriteLine("Update process completed at " & Date.Now.ToString)
        Else
            lsw.WriteLine("Update process failed at " & Date.Now.ToString)
        End If

        lsw.Close()
        lfstream.Close()

    End Sub


#End Region

#End Region

#End Region

End Class
