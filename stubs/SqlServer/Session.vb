' A stand-in for SQL Server: one client connection of the TDS listener, with its own MariaDB connection.
' Procedures called by name are MariaDB procedures: RPC parameters go to the procedure's parameters of the
' same name (without @, or with a p_ prefix); OUT/INOUT ones come back as output parameters, and an OUT
' parameter named RETURN_VALUE gives the return status (0 without one).
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports MySqlConnector

Friend Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer
    Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Class RpcParam
    Public Name As String, Status As Integer, Type As TdsType, Value As Object
End Class

Friend Class Session
    ReadOnly client As TcpClient, io As TdsIO
    Dim my As MySqlConnection, loginDb As String, inTran, fmtOnly As Boolean, tranId As Long
    ReadOnly savepoints As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    ' MariaDB error numbers -> the SQL Server numbers that callers test (2627 duplicate key, 547 foreign key, ...).
    Shared ReadOnly ErrorMap As New Dictionary(Of Integer, Integer) From {
        {1062, 2627}, {1451, 547}, {1452, 547}, {1048, 515}, {1406, 8152}, {1146, 208}, {1054, 207}, {1064, 102},
        {1305, 2812}, {1213, 1205}, {1205, 1222}, {1644, 50000}, {1366, 245}, {1292, 241}, {1049, 911}}

    Sub New(c As TcpClient)
        client = c
        io = New TdsIO(c.GetStream())
    End Sub

    Sub Run()
        Try
            Do
                Dim type, status As Integer
                Dim msg = io.Read(type, status)
                If msg Is Nothing Then Exit Do
                ' A pooled connection taken again: roll back what the last user left open, back to the login database.
                If (status And &H18) <> 0 AndAlso my IsNot Nothing Then
                    ' A reset requested by the client only rolls back an open transaction and
                    ' switches back to the login database. SQL Server also resets session state
                    ' such as SET options and temporary tables. Here those stay as they were, and
                    ' so do the FMTONLY flag and the savepoint names.
                    If inTran AndAlso (status And &H10) = 0 Then Exec("ROLLBACK") : inTran = False
                    Exec("USE `" & loginDb & "`")
                End If
                Dim w As New TdsBuf
                Select Case type
                    Case &H12 : PreLogin(w)
                    Case &H10
                        If Not Login(msg, w) Then io.Send(w) : Exit Do
                    Case &H1, &H3, &HE
                        Dim r As New TdsReader(msg)
                        r.SkipHeaders()
                        Try
                            If type = 1 Then RunText(w, r.Rest(), Nothing, &HFD) Else If type = 3 Then Rpc(r, w) Else TranRequest(r, w)
                        Catch ex As Exception
                            WriteError(w, ex) : w.Done(If(type = 3, &HFE, &HFD), 2, 0, 0)
                        End Try
                        w.EndReply()
                    Case &H6 : w.Done(&HFD, &H20, 0, 0)
                    ' Any other message type, bulk load data for example, ends the connection
                    ' without an answer. SQL Server would process it.
                    Case Else : Exit Do
                End Select
                io.Send(w)
            Loop
        Catch ex As Exception
            Console.Error.WriteLine("connection ended: " & ex.Message)
        Finally
            my?.Dispose()
            client.Close()
        End Try
    End Sub

    ' Options VERSION, ENCRYPTION (2: not supported), INSTOPT, THREADID, MARS; offsets and lengths big-endian.
    Sub PreLogin(w As TdsBuf)
        Dim opts = {New Byte() {11, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim off = opts.Length * 5 + 1
        For k = 0 To opts.Length - 1
            w.B(k) : w.B(off >> 8) : w.B(off) : w.B(0) : w.B(opts(k).Length)
            off += opts(k).Length
        Next
        w.B(&HFF)
        For Each o In opts : w.Bytes(o) : Next
    End Sub

    Function Login(d As Byte(), w As TdsBuf) As Boolean
        Dim field = Function(at As Integer) Text.Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, at), BitConverter.ToUInt16(d, at + 2) * 2)
        Dim pw = CType(d.Clone(), Byte())
        For i As Integer = BitConverter.ToUInt16(d, 44) To BitConverter.ToUInt16(d, 44) + BitConverter.ToUInt16(d, 46) * 2 - 1
            Dim b = d(i) Xor &HA5
            pw(i) = CByte(((b << 4) And &HF0) Or (b >> 4))
        Next
        Dim user = field(40), password = Text.Encoding.Unicode.GetString(pw, BitConverter.ToUInt16(d, 44), BitConverter.ToUInt16(d, 46) * 2)
        Dim db = field(68)
        If db = "" Then db = DefaultDb
        ' Only the single login given on the command line is accepted, and its user name is
        ' compared without regard to case. SQL Server checks its own logins.
        If Not String.Equals(user, LoginUser, StringComparison.OrdinalIgnoreCase) OrElse password <> LoginPassword Then
            w.ErrorToken(18456, 14, "Login failed for user '" & user & "'.") : w.Done(&HFD, 2, 0, 0)
            Return False
        End If
        Try
            my = New MySqlConnection(MariaDb & ";Database=" & db & ";AllowUserVariables=True;UseAffectedRows=False;" &
                "ConvertZeroDateTime=True;Pooling=False;CharacterSet=utf8mb4;IgnoreCommandTransaction=True;DefaultCommandTimeout=0;SslMode=None")
            my.Open()
        Catch ex As MySqlException
            w.ErrorToken(4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed. (" & ex.Message & ")")
            w.Done(&HFD, 2, 0, 0)
            Return False
        End Try
        loginDb = db
        Dim size = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(d, 8)))
        w.EnvChange(1, db, "master")
        w.EnvChange(7, New TdsType(0).Coll, {})
        w.EnvChange(2, "us_english", "")
        w.LoginAck("SQL Server stand-in")
        w.EnvChange(4, size.ToString(), io.PacketSize.ToString())
        w.Done(&HFD, 0, 0, 0)
        io.PacketSize = size
        Return True
    End Function

    Sub Exec(sql As String, Optional value As Object = Nothing)
        Using cmd As New MySqlCommand(sql, my)
            If value IsNot Nothing Then cmd.Parameters.AddWithValue("@__v", value)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Sub WriteError(w As TdsBuf, ex As Exception)
        Dim number = 50000
        If TypeOf ex Is SqlError Then number = DirectCast(ex, SqlError).Number
        If TypeOf ex Is MySqlException Then
            number = DirectCast(ex, MySqlException).Number
            If ErrorMap.ContainsKey(number) Then number = ErrorMap(number)
        End If
        If TypeOf ex IsNot SqlError AndAlso TypeOf ex IsNot MySqlException Then Console.Error.WriteLine(ex.ToString())
        ' Every error goes out with severity 16. MariaDB numbers outside the map keep their
        ' MariaDB value, and other exceptions become 50000. SQL Server reports each error with its
        ' own severity.
        w.ErrorToken(number, 16, ex.Message)
    End Sub

    ' A T-SQL text: each translated statement runs in turn; rows go back as COLMETADATA/ROW, then a DONE with the count.
    Sub RunText(w As TdsBuf, text As String, ps As List(Of RpcParam), token As Integer)
        Dim stringParams = If(ps, New List(Of RpcParam)).Where(Function(p) TypeOf p.Value Is String).Select(Function(p) p.Name.ToUpperInvariant()).ToList()
        Dim stmts = TSql.Translate(text, Function(n) stringParams.Contains(n.ToUpperInvariant()))
        For Each s In stmts
            Dim u = s.ToUpperInvariant()
            If u.StartsWith("SET FMTONLY ") Then fmtOnly = u.EndsWith(" ON") : Continue For
            If fmtOnly AndAlso Not u.StartsWith("SELECT") Then Continue For
            If u.StartsWith("USE ") Then
                Dim old = my.Database
                Exec(s) : w.EnvChange(1, s.Substring(4).Trim("`"c, " "c), old) : w.Done(token, 1, 0, 0)
                Continue For
            End If
            RunStatement(w, s, ps, token)
            If u.StartsWith("START TRANSACTION") Then inTran = True
            If u = "COMMIT" OrElse u = "ROLLBACK" Then inTran = False
        Next
        If Not stmts.Any(Function(x) Not x.StartsWith("SET FMTONLY ")) Then w.Done(token, 1, 0, 0)
    End Sub

    Sub RunStatement(w As TdsBuf, sql As String, ps As List(Of RpcParam), token As Integer)
        Using cmd As New MySqlCommand(sql, my)
            If ps IsNot Nothing Then
                For Each p In ps : cmd.Parameters.AddWithValue(p.Name, If(p.Value, DBNull.Value)) : Next
            End If
            Using rd = cmd.ExecuteReader()
                Dim results = 0
                Do
                    If rd.FieldCount > 0 Then
                        Dim cols = rd.GetColumnSchema(), rows As New List(Of Object())
                        While Not fmtOnly AndAlso rd.Read()
                            Dim v(rd.FieldCount - 1) As Object
                            rd.GetValues(v)
                            rows.Add(v)
                        End While
                        w.Rows(cols, rows)
                        w.Done(token, &H11, &HC1, rows.Count)
                        results += 1
                    End If
                Loop While rd.NextResult()
                Dim verb = Regex.Match(sql, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
                Dim cur = If(verb = "INSERT" OrElse verb = "REPLACE", &HC3, If(verb = "DELETE", &HC4, If(verb = "UPDATE", &HC5, If(verb = "CALL", &HE0, 0))))
                If cur <> 0 AndAlso rd.RecordsAffected >= 0 Then
                    w.Done(token, &H11, cur, rd.RecordsAffected)
                ElseIf results = 0 Then
                    w.Done(token, 1, 0, 0)
                End If
            End Using
        End Using
    End Sub

    Sub Rpc(r As TdsReader, w As TdsBuf)
        Do
            Dim nameLength = r.U16(), name As String = Nothing, procId = 0
            If nameLength = &HFFFF Then procId = r.U16() Else name = r.Str(nameLength)
            r.U16()
            Dim ps As New List(Of RpcParam)
            While Not r.Eof AndAlso r.Peek() < &H80
                Dim p As New RpcParam With {.Name = r.Str(r.B()), .Status = r.B()}
                p.Type = TdsType.Read(r)
                p.Value = p.Type.ReadValue(r)
                ps.Add(p)
            End While
            Try
                If procId = 10 OrElse String.Equals(name, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                    ExecuteSql(w, ps)
                ElseIf procId <> 0 Then
                    ' Of the system procedures sent by number, only sp_executesql (10) is taken.
                    ' SQL Server also takes others, such as sp_prepare and sp_execute, which fail
                    ' here with error 2812.
                    Throw New SqlError(2812, "The stand-in does not take system procedure " & procId & ".")
                Else
                    CallProcedure(w, name, ps)
                End If
            Catch ex As Exception
                WriteError(w, ex) : w.Done(&HFE, 2, 0, 0)
            End Try
            If r.Eof Then Exit Do
            r.B()
        Loop
    End Sub

    ' sp_executesql: @stmt, @params, then the values. Output parameters that the text assigns (SET @x = ...)
    ' live as MariaDB user variables; the others come back as they were sent.
    Sub ExecuteSql(w As TdsBuf, ps As List(Of RpcParam))
        Dim text = CStr(ps(0).Value)
        Dim args = ps.Skip(2).ToList()
        Dim assigned = args.Where(Function(p) (p.Status And 1) = 1 AndAlso
            Regex.IsMatch(text, "\b(SET|SELECT)\s+" & Regex.Escape(p.Name) & "\s*=", RegexOptions.IgnoreCase)).ToList()
        For Each p In assigned : Exec("SET " & p.Name & " = @__v", If(p.Value, DBNull.Value)) : Next
        RunText(w, text, args.Except(assigned).ToList(), &HFF)
        If assigned.Count > 0 Then ReadVariables(assigned.Select(Function(p) p.Name).ToList(), assigned.Select(Function(p) CType(Sub(v As Object) p.Value = v, Action(Of Object))).ToList())
        w.B(&H79) : w.I32(0)
        For i = 0 To ps.Count - 1
            If (ps(i).Status And 1) = 1 Then w.ReturnValue(i, ps(i))
        Next
        w.Done(&HFE, 0, 0, 0)
    End Sub

    Sub ReadVariables(names As List(Of String), setters As List(Of Action(Of Object)))
        Using cmd As New MySqlCommand("SELECT " & String.Join(", ", names), my), rd = cmd.ExecuteReader()
            rd.Read()
            For k = 0 To names.Count - 1 : setters(k)(rd.GetValue(k)) : Next
        End Using
    End Sub

    Sub CallProcedure(w As TdsBuf, name As String, ps As List(Of RpcParam))
        Dim parts = name.Split("."c).Select(Function(x) x.Trim("["c, "]"c, " "c)).Where(Function(x) x <> "" AndAlso Not x.Equals("dbo", StringComparison.OrdinalIgnoreCase)).ToList()
        Dim proc = parts.Last(), db = If(parts.Count > 1, parts(0), Nothing)
        Dim found = False, plist As New List(Of (Name As String, Mode As String))
        Using cmd As New MySqlCommand("SELECT p.PARAMETER_NAME, p.PARAMETER_MODE FROM information_schema.ROUTINES r " &
            "LEFT JOIN information_schema.PARAMETERS p ON p.SPECIFIC_SCHEMA = r.ROUTINE_SCHEMA AND p.SPECIFIC_NAME = r.ROUTINE_NAME AND p.ROUTINE_TYPE = 'PROCEDURE' " &
            "WHERE r.ROUTINE_SCHEMA = IFNULL(@db, DATABASE()) AND r.ROUTINE_NAME = @n AND r.ROUTINE_TYPE = 'PROCEDURE' ORDER BY p.ORDINAL_POSITION", my)
            cmd.Parameters.AddWithValue("@db", If(db, DBNull.Value))
            cmd.Parameters.AddWithValue("@n", proc)
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    found = True
                    If Not rd.IsDBNull(0) Then plist.Add((rd.GetString(0), rd.GetString(1)))
                End While
            End Using
        End Using
        If Not found Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
        Dim args As New List(Of String), pre As New List(Of String), values As New List(Of RpcParam)
        Dim outs As New List(Of (Var As String, Target As RpcParam, Name As String)), used As New HashSet(Of RpcParam)
        For i = 0 To plist.Count - 1
            Dim pn = plist(i).Name
            Dim m = ps.FirstOrDefault(Function(p) pn.Equals(p.Name.TrimStart("@"c), StringComparison.OrdinalIgnoreCase) OrElse
                                                  pn.Equals("p_" & p.Name.TrimStart("@"c), StringComparison.OrdinalIgnoreCase))
            If m IsNot Nothing Then used.Add(m)
            ' A procedure parameter the client did not send is passed as NULL. SQL Server would
            ' use the parameter's declared default or fail with error 201.
            values.Add(New RpcParam With {.Name = "@__p" & i, .Value = If(m Is Nothing, DBNull.Value, m.Value)})
            If plist(i).Mode = "IN" Then
                args.Add("@__p" & i)
            Else
                pre.Add("SET @__o" & i & " = @__p" & i) : args.Add("@__o" & i) : outs.Add(("@__o" & i, m, pn))
            End If
        Next
        Dim extra = ps.FirstOrDefault(Function(p) Not used.Contains(p))
        If extra IsNot Nothing Then Throw New SqlError(8145, extra.Name & " is not a parameter for procedure " & proc & ".")
        If pre.Count > 0 Then
            Using cmd As New MySqlCommand(String.Join("; ", pre), my)
                For Each v In values : cmd.Parameters.AddWithValue(v.Name, v.Value) : Next
                cmd.ExecuteNonQuery()
            End Using
        End If
        RunStatement(w, "CALL " & If(db Is Nothing, "", "`" & db & "`.") & "`" & proc & "`(" & String.Join(", ", args) & ")", values, &HFF)
        Dim status = 0
        If outs.Count > 0 Then
            ReadVariables(outs.Select(Function(o) o.Var).ToList(), outs.Select(Function(o) CType(
                Sub(v As Object)
                    If o.Name.Equals("RETURN_VALUE", StringComparison.OrdinalIgnoreCase) AndAlso Not TypeOf v Is DBNull Then status = Convert.ToInt32(v)
                    If o.Target IsNot Nothing Then o.Target.Value = v
                End Sub, Action(Of Object))).ToList())
        End If
        w.B(&H79) : w.I32(status)
        For i = 0 To ps.Count - 1
            If (ps(i).Status And 1) = 1 Then w.ReturnValue(i, ps(i))
        Next
        w.Done(&HFE, 0, 0, 0)
    End Sub

    ' Transaction manager requests as SqlTransaction sends them: 5 begin, 7 commit, 8 rollback, 9 save.
    Sub TranRequest(r As TdsReader, w As TdsBuf)
        Dim kind = r.U16()
        Select Case kind
            Case 5
                BeginTran(r, w)
            Case 7, 8
                Dim name = r.Str(r.B())
                If kind = 8 AndAlso savepoints.Contains(name) Then
                    Exec("ROLLBACK TO SAVEPOINT `" & name & "`")
                Else
                    Exec(If(kind = 7, "COMMIT", "ROLLBACK")) : inTran = False : savepoints.Clear()
                    w.EnvChange(If(kind = 7, 9, 10), {}, BitConverter.GetBytes(tranId))
                    If Not r.Eof AndAlso r.B() = 1 Then BeginTran(r, w)
                End If
            Case 9
                Dim name = r.Str(r.B())
                Exec("SAVEPOINT `" & name & "`") : savepoints.Add(name)
            Case Else
                ' Other request types, such as those for distributed transactions, fail here with
                ' error 8509, whereas SQL Server answers them.
                Throw New SqlError(8509, "The stand-in does not take transaction request " & kind & ".")
        End Select
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Sub BeginTran(r As TdsReader, w As TdsBuf)
        ' Level 5, snapshot isolation in the request, becomes REPEATABLE READ, so the transaction
        ' does not get SQL Server's snapshot behaviour. Level 0 leaves the current level
        ' unchanged.
        Dim level = {"", "READ UNCOMMITTED", "READ COMMITTED", "REPEATABLE READ", "SERIALIZABLE", "REPEATABLE READ"}(Math.Min(5, r.B()))
        If level <> "" Then Exec("SET TRANSACTION ISOLATION LEVEL " & level)
        Exec("START TRANSACTION")
        inTran = True : tranId += 1
        w.EnvChange(8, BitConverter.GetBytes(tranId), {})
    End Sub
End Class
