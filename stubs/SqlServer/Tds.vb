' A stand-in for SQL Server: the pieces of the TDS 7.4 wire format that the listener reads and writes
' (packets, tokens, TYPE_INFO and values of the types SqlClient sends and reads).
Imports System.Data.Common
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Text

' Packets: a message is one or more packets of up to PacketSize bytes, the last one flagged end-of-message.
Friend Class TdsIO
    ReadOnly st As Stream
    Public PacketSize As Integer = 4096
    Dim pid As Integer = 1

    Sub New(s As Stream)
        st = s
    End Sub

    Function Read(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream, h(7) As Byte
        status = 0
        Do
            If Not Fill(h) Then Return Nothing
            type = h(0) : status = status Or h(1)
            Dim body(h(2) * 256 + h(3) - 9) As Byte
            If Not Fill(body) Then Return Nothing
            ms.Write(body, 0, body.Length)
        Loop Until (h(1) And 1) = 1
        If Trace Then Console.Error.WriteLine("IN " & type & " " & BitConverter.ToString(ms.ToArray()))
        Return ms.ToArray()
    End Function
    Shared ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("STANDIN_TRACE") = "1"

    Function Fill(b As Byte()) As Boolean
        Dim n = 0
        While n < b.Length
            Dim k = st.Read(b, n, b.Length - n)
            If k <= 0 Then Return False
            n += k
        End While
        Return True
    End Function

    Sub Send(w As TdsBuf)
        Dim data = w.S.ToArray(), off = 0
        If Trace Then Console.Error.WriteLine("OUT " & BitConverter.ToString(data))
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - off), last = off + n >= data.Length
            Dim p(n + 7) As Byte
            ' Bytes 4 and 5, the SPID, stay zero here, whereas SQL Server puts the session's
            ' process ID there.
            p(0) = 4 : p(1) = CByte(If(last, 1, 0)) : p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255)
            p(6) = CByte(pid And 255) : pid += 1
            Array.Copy(data, off, p, 8, n)
            st.Write(p, 0, p.Length)
            off += n
        Loop Until off >= data.Length
        st.Flush()
    End Sub
End Class

' The reply being built: tokens in little-endian order.
Friend Class TdsBuf
    Public ReadOnly S As New MemoryStream()
    Dim lastDone As Integer = -1

    Sub B(v As Integer)
        S.WriteByte(CByte(v And 255))
    End Sub
    Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Sub I32(v As Integer)
        S.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Sub I64(v As Long)
        S.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Sub Bytes(a As Byte())
        S.Write(a, 0, a.Length)
    End Sub
    Sub BStr(t As String)
        B(t.Length) : Bytes(Encoding.Unicode.GetBytes(t))
    End Sub

    ' DONE (FD), DONEPROC (FE), DONEINPROC (FF); status 1 = more, 2 = error, &H10 = count, &H20 = attention ack.
    Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : lastDone = CInt(S.Position) : U16(status) : U16(curCmd) : I64(count)
    End Sub
    ' The last DONE of a reply says no more follows.
    Sub EndReply()
        If lastDone >= 0 Then S.GetBuffer()(lastDone) = CByte(S.GetBuffer()(lastDone) And &HFE)
    End Sub

    Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        B(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length)) : B(type) : BStr(newValue) : BStr(oldValue)
    End Sub
    Sub EnvChange(type As Integer, newValue As Byte(), oldValue As Byte())
        B(&HE3) : U16(3 + newValue.Length + oldValue.Length) : B(type)
        B(newValue.Length) : Bytes(newValue) : B(oldValue.Length) : Bytes(oldValue)
    End Sub

    Sub ErrorToken(number As Integer, cls As Integer, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        ' The server name is fixed, the state is always 1 and the line number always 1, and no
        ' procedure name is sent; SQL Server sends its own name, the real state and the line of
        ' the statement that failed.
        Const server = "OTIIS"
        B(&HAA) : U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        I32(number) : B(1) : B(cls) : U16(message.Length) : Bytes(Encoding.Unicode.GetBytes(message))
        BStr(server) : BStr("") : I32(1)
    End Sub

    Sub LoginAck(name As String)
        B(&HAD) : U16(1 + 4 + 1 + name.Length * 2 + 4) : B(1) : Bytes({&H74, 0, 0, 4}) : BStr(name) : Bytes({11, 0, 0, 0})
    End Sub

    Sub ReturnValue(ordinal As Integer, p As RpcParam)
        B(&HAC) : U16(ordinal) : BStr(p.Name) : B(1) : I32(0) : U16(0)
        p.Type.WriteInfo(Me) : p.Type.WriteValue(Me, p.Value)
    End Sub

    ' COLMETADATA and one ROW per row.
    Sub Rows(cols As IList(Of DbColumn), rows As List(Of Object()))
        Dim types(cols.Count - 1) As TdsType
        B(&H81) : U16(cols.Count)
        For i = 0 To cols.Count - 1
            types(i) = TdsType.ForColumn(cols(i), rows, i)
            ' Flagged nullable always: SqlClient reads a column not so flagged as a fixed-length type.
            I32(0) : U16(1 Or If(cols(i).IsAutoIncrement = True, &H10, 0) Or 8)
            types(i).WriteInfo(Me)
            Dim name = If(cols(i).ColumnName, "")
            BStr(If(name.Length > 128, name.Substring(0, 128), name))
        Next
        For Each row In rows
            B(&HD1)
            For i = 0 To cols.Count - 1 : types(i).WriteValue(Me, row(i)) : Next
        Next
    End Sub
End Class

Friend Class TdsReader
    ReadOnly d As Byte()
    Public P As Integer

    Sub New(data As Byte())
        d = data
    End Sub
    ReadOnly Property Eof As Boolean
        Get
            Return P >= d.Length
        End Get
    End Property
    Function Peek() As Integer
        Return d(P)
    End Function
    Function B() As Integer
        P += 1 : Return d(P - 1)
    End Function
    Function U16() As Integer
        P += 2 : Return BitConverter.ToUInt16(d, P - 2)
    End Function
    Function I32() As Integer
        P += 4 : Return BitConverter.ToInt32(d, P - 4)
    End Function
    Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(d, P, r, 0, n) : P += n
        Return r
    End Function
    Function Str(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function
    Function Rest() As String
        Return Str((d.Length - P) \ 2)
    End Function
    ' ALL_HEADERS (transaction descriptor and the rest) lead every batch, RPC and transaction request.
    Sub SkipHeaders()
        P += BitConverter.ToInt32(d, P)
    End Sub
    ' Partially length-prefixed value: total length, then chunks up to a zero-length one.
    Function Plp() As Byte()
        P += 8
        If BitConverter.ToInt64(d, P - 8) = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(Bytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function
End Class

' A TYPE_INFO: T is the (nullable) type byte; Len the max length; Prec and Scale for decimal and time types.
Friend Class TdsType
    Public T, Len, Prec, Scale As Integer, Fixed As Boolean
    Public Coll As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' Latin1_General, CI: varchar text is code page 1252
    Shared ReadOnly Ansi As Encoding = CodePagesEncodingProvider.Instance.GetEncoding(1252)
    Shared ReadOnly FixedTypes As New Dictionary(Of Integer, Integer()) From {
        {&H30, {&H26, 1}}, {&H32, {&H68, 1}}, {&H34, {&H26, 2}}, {&H38, {&H26, 4}}, {&H7F, {&H26, 8}}, {&H3B, {&H6D, 4}},
        {&H3E, {&H6D, 8}}, {&H3C, {&H6E, 8}}, {&H7A, {&H6E, 4}}, {&H3D, {&H6F, 8}}, {&H3A, {&H6F, 4}}, {&H1F, {&H26, 0}}}

    Sub New(type As Integer, Optional length As Integer = 0)
        T = type : Len = length
    End Sub

    ReadOnly Property Plp As Boolean
        Get
            Return Len = &HFFFF AndAlso (T = &HE7 OrElse T = &HA7 OrElse T = &HEF OrElse T = &HAF OrElse T = &HA5 OrElse T = &HAD)
        End Get
    End Property

    Shared Function Read(r As TdsReader) As TdsType
        Dim x As New TdsType(r.B())
        If FixedTypes.ContainsKey(x.T) Then
            Dim f = FixedTypes(x.T)
            x.T = f(0) : x.Len = f(1) : x.Fixed = True
            Return x
        End If
        Select Case x.T
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : x.Len = r.B()
            Case &H6A, &H6C : x.Len = r.B() : x.Prec = r.B() : x.Scale = r.B()
            Case &H29, &H2A, &H2B : x.Scale = r.B()
            Case &H28
            Case &HA7, &HAF, &HE7, &HEF : x.Len = r.U16() : x.Coll = r.Bytes(5)
            Case &HA5, &HAD : x.Len = r.U16()
            Case &H23, &H63 : x.Len = r.I32() : x.Coll = r.Bytes(5)
            Case &H22 : x.Len = r.I32()
            ' Types outside this list are refused with an error, while SQL Server accepts
            ' parameters of further TDS types such as xml and sql_variant.
            Case Else : Throw New SqlError(8016, "The stand-in does not take parameters of TDS type 0x" & x.T.ToString("X2") & ".")
        End Select
        Return x
    End Function

    Function ReadValue(r As TdsReader) As Object
        Dim n As Integer
        If Fixed Then
            If Len = 0 Then Return DBNull.Value
            n = Len
        ElseIf Plp Then
            Dim b = r.Plp()
            Return If(b Is Nothing, DBNull.Value, Decode(b))
        Else
            Select Case T
                Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                    n = r.U16() : If n = &HFFFF Then Return DBNull.Value
                Case &H23, &H63, &H22
                    n = r.I32() : If n = -1 Then Return DBNull.Value
                Case Else
                    n = r.B() : If n = 0 Then Return DBNull.Value
            End Select
        End If
        Return Decode(r.Bytes(n))
    End Function

    Shared Function IntN(b As Byte(), at As Integer, n As Integer) As Long
        Dim v As Long = 0
        For k = n - 1 To 0 Step -1 : v = (v << 8) Or b(at + k) : Next
        Return v
    End Function

    Function Decode(b As Byte()) As Object
        Dim n = b.Length, ticks = CLng(Math.Pow(10, 7 - Scale))
        Select Case T
            Case &H26
                Select Case n
                    Case 1 : Return b(0)
                    Case 2 : Return BitConverter.ToInt16(b, 0)
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H68 : Return b(0) <> 0
            Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H6E
                If n = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case &H6F
                If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return New SqlDateTime(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4)).Value
            Case &H6A, &H6C
                Dim m(15) As Byte, parts(3) As Integer
                Array.Copy(b, 1, m, 0, n - 1)
                For k = 0 To 3 : parts(k) = BitConverter.ToInt32(m, k * 4) : Next
                Return New SqlDecimal(CByte(Prec), CByte(Scale), b(0) = 1, parts).Value
            Case &H24 : Return New Guid(b)
            Case &H28 : Return New DateTime(1, 1, 1).AddDays(IntN(b, 0, 3))
            Case &H29 : Return TimeSpan.FromTicks(IntN(b, 0, n) * ticks)
            Case &H2A : Return New DateTime(1, 1, 1).AddDays(IntN(b, n - 3, 3)).AddTicks(IntN(b, 0, n - 3) * ticks)
            Case &H2B
                Return New DateTime(1, 1, 1).AddDays(IntN(b, n - 5, 3)).AddTicks(IntN(b, 0, n - 5) * ticks).AddMinutes(BitConverter.ToInt16(b, n - 2))
            Case &HA7, &HAF, &H23 : Return Ansi.GetString(b)
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(b)
            Case Else : Return b
        End Select
    End Function

    Sub WriteInfo(w As TdsBuf)
        w.B(T)
        Select Case T
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : w.B(Len)
            ' The length byte is always 17 here, whereas SQL Server sends 5, 9, 13 or 17 according
            ' to the precision.
            Case &H6A, &H6C : w.B(17) : w.B(Prec) : w.B(Scale)
            Case &H29, &H2A, &H2B : w.B(Scale)
            Case &HA7, &HAF, &HE7, &HEF : w.U16(Len) : w.Bytes(Coll)
            Case &HA5, &HAD : w.U16(Len)
        End Select
    End Sub

    Function ToBytes(v As Object) As Byte()
        If TypeOf v Is Byte() Then Return DirectCast(v, Byte())
        Dim s = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        Select Case T
            Case &HA7, &HAF : Return Ansi.GetBytes(s)
            Case &HA5, &HAD : Return Encoding.UTF8.GetBytes(s)
            Case Else : Return Encoding.Unicode.GetBytes(s)
        End Select
    End Function

    Sub WriteValue(w As TdsBuf, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        If Plp Then
            If isNull Then w.I64(-1) : Return
            Dim b = ToBytes(v)
            w.I64(b.Length)
            If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
            w.I32(0)
            Return
        End If
        Select Case T
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                If isNull Then w.U16(&HFFFF) : Return
                Dim b = ToBytes(v)
                w.U16(b.Length) : w.Bytes(b)
                Return
        End Select
        If isNull Then w.B(0) : Return
        Dim ticks = CLng(Math.Pow(10, 7 - Scale))
        Select Case T
            Case &H26
                w.B(Len)
                Dim bytes = BitConverter.GetBytes(Convert.ToInt64(v))
                w.S.Write(bytes, 0, Len)
            Case &H68 : w.B(1) : w.B(If(Convert.ToBoolean(v), 1, 0))
            Case &H6D
                w.B(Len)
                w.Bytes(If(Len = 4, BitConverter.GetBytes(Convert.ToSingle(v)), BitConverter.GetBytes(Convert.ToDouble(v))))
            Case &H6E
                Dim m = BitConverter.GetBytes(CLng(Decimal.Round(Convert.ToDecimal(v) * 10000D)))
                w.B(Len)
                If Len = 4 Then w.S.Write(m, 0, 4) Else w.S.Write(m, 4, 4) : w.S.Write(m, 0, 4)
            Case &H6F
                Dim dt = Convert.ToDateTime(v)
                ' Earlier dates are moved up to 1753-01-01, the first day SQL Server's datetime
                ' can hold, so the value sent differs from the one MariaDB returned.
                If dt < New DateTime(1753, 1, 1) Then dt = New DateTime(1753, 1, 1)
                If Len = 4 Then
                    w.B(4) : w.U16(CInt((dt.Date - New DateTime(1900, 1, 1)).TotalDays)) : w.U16(CInt(dt.TimeOfDay.TotalMinutes))
                Else
                    Dim sd As New SqlDateTime(dt)
                    w.B(8) : w.I32(sd.DayTicks) : w.I32(sd.TimeTicks)
                End If
            Case &H6A, &H6C
                Dim sd As New SqlDecimal(Convert.ToDecimal(v))
                sd = SqlDecimal.AdjustScale(sd, Scale - sd.Scale, True)
                w.B(17) : w.B(If(sd.IsPositive, 1, 0))
                For Each x In sd.Data : w.I32(x) : Next
            Case &H24 : w.B(16) : w.Bytes(If(TypeOf v Is Guid, DirectCast(v, Guid), Guid.Parse(v.ToString())).ToByteArray())
            Case &H28 : w.B(3) : w.S.Write(BitConverter.GetBytes(CInt((Convert.ToDateTime(v).Date - New DateTime(1, 1, 1)).TotalDays)), 0, 3)
            Case &H29, &H2A
                Dim tl = If(Scale <= 2, 3, If(Scale <= 4, 4, 5))
                Dim dt = If(TypeOf v Is TimeSpan, New DateTime(1, 1, 1) + DirectCast(v, TimeSpan), Convert.ToDateTime(v))
                w.B(If(T = &H29, tl, tl + 3))
                w.S.Write(BitConverter.GetBytes(dt.TimeOfDay.Ticks \ ticks), 0, tl)
                If T = &H2A Then w.S.Write(BitConverter.GetBytes(CInt((dt.Date - New DateTime(1, 1, 1)).TotalDays)), 0, 3)
            Case Else : Throw New SqlError(8016, "The stand-in cannot send values of TDS type 0x" & T.ToString("X2") & ".")
        End Select
    End Sub

    ' The type a result column is sent as, from MariaDB's column description.
    Shared Function ForColumn(c As DbColumn, rows As List(Of Object()), i As Integer) As TdsType
        Dim t = c.DataType, size = If(c.ColumnSize, 0)
        If t Is GetType(Boolean) Then Return New TdsType(&H68, 1)
        If t Is GetType(Byte) Then Return New TdsType(&H26, 1)
        If t Is GetType(SByte) OrElse t Is GetType(Int16) Then Return New TdsType(&H26, 2)
        If t Is GetType(UInt16) OrElse t Is GetType(Int32) Then Return New TdsType(&H26, 4)
        ' A count or other computed bigint goes as int, as SQL Server's COUNT(*) does, when every value fits.
        If t Is GetType(Int64) AndAlso String.IsNullOrEmpty(c.BaseTableName) AndAlso
            rows.All(Function(r) TypeOf r(i) Is DBNull OrElse Math.Abs(CLng(r(i))) <= Integer.MaxValue) Then Return New TdsType(&H26, 4)
        If t Is GetType(Int64) OrElse t Is GetType(UInt32) OrElse t Is GetType(UInt64) Then Return New TdsType(&H26, 8)
        If t Is GetType(Single) Then Return New TdsType(&H6D, 4)
        If t Is GetType(Double) Then Return New TdsType(&H6D, 8)
        If t Is GetType(Decimal) Then
            Dim p = Math.Min(38, Math.Max(1, If(c.NumericPrecision, 18)))
            Return New TdsType(&H6A, 17) With {.Prec = p, .Scale = Math.Min(p, Math.Max(0, If(c.NumericScale, 0)))}
        End If
        If t Is GetType(DateTime) OrElse t Is GetType(DateTimeOffset) Then Return New TdsType(&H6F, 8)
        If t Is GetType(TimeSpan) Then Return New TdsType(&H29) With {.Scale = 7}
        If t Is GetType(Guid) Then Return New TdsType(&H24, 16)
        If t Is GetType(Byte()) Then Return New TdsType(&HA5, If(size > 0 AndAlso size <= 8000, size, &HFFFF))
        Return New TdsType(&HE7, If(size > 0 AndAlso size <= 4000, size * 2, &HFFFF))
    End Function
End Class
