' A stand-in for SQL Server: a small TDS 7.4 listener on 127.0.0.1 that System.Data.SqlClient logs in to
' (pre-login without encryption, login7 with SQL authentication). Each SQL batch and RPC (sp_executesql, or a
' procedure by name) is handed on to MariaDB through MySqlConnector, the T-SQL translated by TSql.vb; the
' answers go back as typed columns and rows, output parameters, return status, transactions and errors.
' Column types as the client sees them: TINYINT(1) -> bit (Boolean), TINYINT UNSIGNED -> tinyint, DECIMAL(19,4) for
' money, DATETIME(3) -> datetime, CHAR(36) -> uniqueidentifier (Guid), text -> nvarchar, blobs -> varbinary.
' Usage: dotnet SqlServerStandIn.dll [--port 14330] [--mariadb "Server=127.0.0.1;Port=3307;User ID=root"]
'        [--user otiis] [--password otiis] [--database TELTELIN_OTIIS]   (started by start.sh)
'        dotnet SqlServerStandIn.dll --translate "T-SQL"   (shows the MariaDB statements it becomes)
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Public Port As Integer = 14330, MariaDb As String = "Server=127.0.0.1;Port=3307;User ID=root;Password=",
        LoginUser As String = "otiis", LoginPassword As String = "otiis", DefaultDb As String = "TELTELIN_OTIIS"

    Sub Main(args As String())
        ' --translate "T-SQL": prints the MariaDB statements the text becomes.
        If args.Length = 2 AndAlso args(0) = "--translate" Then Console.WriteLine(String.Join(";" & vbLf, TSql.Translate(args(1), Function(n) False))) : Return
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : Port = CInt(args(i + 1))
                Case "--mariadb" : MariaDb = args(i + 1)
                Case "--user" : LoginUser = args(i + 1)
                Case "--password" : LoginPassword = args(i + 1)
                Case "--database" : DefaultDb = args(i + 1)
            End Select
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, Port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & Port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New Session(client).Run()) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module
