' A stand-in for SQL Server: turns the T-SQL that the project sends into MariaDB statements, one per statement.
' Handled: [names] and "names" -> `names`; dbo. dropped (also db.dbo.t and db..t); N'..' -> '..';
' ISNULL -> IFNULL, GETDATE -> NOW, GETUTCDATE, SCOPE_IDENTITY() and @@IDENTITY -> LAST_INSERT_ID(), @@ROWCOUNT,
' LEN, DATALENGTH, CHARINDEX, NEWID, REPLICATE, IIF; CONVERT(type, x[, style]) and CAST(x AS type) with T-SQL types
' and date styles (DATE_FORMAT / STR_TO_DATE); DATEADD, DATEDIFF, DATEPART, DATENAME; TOP n -> LIMIT n;
' '+' next to a string -> CONCAT; backslashes in strings kept plain; WITH (NOLOCK) dropped; SET NOCOUNT/ANSI_... dropped; BEGIN/COMMIT/ROLLBACK TRAN;
' DECLARE @v type = x -> SET @v = x; statements run on without ';' split; 0WHERE -> 0 WHERE; DELETE t -> DELETE FROM t;
' names MariaDB reserves (Terminated, OffSet) quoted;
' in CREATE/ALTER TABLE: IDENTITY(s,i), nvarchar/ntext/money/bit/datetime/uniqueidentifier/image types, CLUSTERED.
Imports System.Text.RegularExpressions

Friend Module TSql
    Class Tok
        Public K As Char, T As String  ' K: w word, q quoted name, s string, n number, v @variable, p punctuation, space
    End Class
    Class Unit
        Public S As String, K As Char, Str As Boolean  ' K: o operand, k keyword, + plus, p other
    End Class

    ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "ON", "AS", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER", "FULL", "CROSS",
        "IN", "IS", "NULL", "LIKE", "BETWEEN", "CASE", "WHEN", "THEN", "ELSE", "END", "ORDER", "BY", "GROUP", "HAVING", "UNION",
        "ALL", "DISTINCT", "INSERT", "INTO", "VALUES", "UPDATE", "SET", "DELETE", "EXISTS", "ASC", "DESC", "WITH", "TOP",
        "CREATE", "TABLE", "ALTER", "DROP", "ADD", "PRIMARY", "KEY", "DEFAULT", "CONSTRAINT", "REFERENCES", "FOREIGN",
        "UNIQUE", "INDEX", "VIEW", "PROCEDURE", "USE", "IF", "RETURN", "PERCENT", "COLLATE", "ESCAPE", "TRUNCATE", "COLUMN",
        "ANY", "SOME"}
    ReadOnly Reserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "TERMINATED", "OFFSET", "USAGE", "CONDITION", "RELEASE", "INTERVAL", "RANGE", "LINES", "STARTING", "SEPARATOR",
        "CHANGE", "RLIKE", "REGEXP", "DIV", "MOD", "LIMIT", "OPTIMIZE", "ZEROFILL", "SPATIAL", "ACCESSIBLE", "RETURNING"}
    ReadOnly Hints As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "NOLOCK", "READUNCOMMITTED", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "PAGLOCK", "XLOCK", "READCOMMITTED"}
    ReadOnly SetOptions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "NOCOUNT", "ANSI_NULLS", "ANSI_WARNINGS", "ANSI_PADDING", "ANSI_NULL_DFLT_ON", "QUOTED_IDENTIFIER", "ARITHABORT",
        "CONCAT_NULL_YIELDS_NULL", "NUMERIC_ROUNDABORT", "XACT_ABORT", "IMPLICIT_TRANSACTIONS", "DATEFORMAT", "DATEFIRST",
        "LANGUAGE", "DEADLOCK_PRIORITY", "LOCK_TIMEOUT", "TEXTSIZE", "FMTONLY", "NO_BROWSETABLE"}
    ''' <summary>
    ''' LEN becomes CHAR_LENGTH, which counts trailing spaces that SQL Server's LEN leaves out.
    ''' SCOPE_IDENTITY becomes LAST_INSERT_ID(), which keeps an earlier id after an insert that
    ''' generates none, where SQL Server gives NULL.
    ''' </summary>
    ReadOnly Renames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"ISNULL", "IFNULL"}, {"LEN", "CHAR_LENGTH"}, {"DATALENGTH", "LENGTH"}, {"CHARINDEX", "LOCATE"}, {"REPLICATE", "REPEAT"},
        {"IIF", "IF"}, {"GETDATE", "NOW()"}, {"SYSDATETIME", "NOW(6)"}, {"GETUTCDATE", "UTC_TIMESTAMP()"},
        {"SCOPE_IDENTITY", "LAST_INSERT_ID()"}, {"NEWID", "UUID()"}}
    ReadOnly StringFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTRING", "LEFT", "RIGHT", "REPLACE", "REPLICATE", "STR", "SPACE", "CHAR", "NCHAR", "DATENAME"}
    ReadOnly Parts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"YEAR", "YEAR"}, {"YY", "YEAR"}, {"YYYY", "YEAR"}, {"QUARTER", "QUARTER"}, {"QQ", "QUARTER"}, {"Q", "QUARTER"},
        {"MONTH", "MONTH"}, {"MM", "MONTH"}, {"M", "MONTH"}, {"DAYOFYEAR", "DAYOFYEAR"}, {"DY", "DAYOFYEAR"}, {"Y", "DAYOFYEAR"},
        {"DAY", "DAY"}, {"DD", "DAY"}, {"D", "DAY"}, {"WEEK", "WEEK"}, {"WK", "WEEK"}, {"WW", "WEEK"}, {"WEEKDAY", "WEEKDAY"},
        {"DW", "WEEKDAY"}, {"W", "WEEKDAY"}, {"HOUR", "HOUR"}, {"HH", "HOUR"}, {"MINUTE", "MINUTE"}, {"MI", "MINUTE"}, {"N", "MINUTE"},
        {"SECOND", "SECOND"}, {"SS", "SECOND"}, {"S", "SECOND"}, {"MILLISECOND", "MILLISECOND"}, {"MS", "MILLISECOND"}}
    ' CONVERT styles for dates, as DATE_FORMAT / STR_TO_DATE formats.
    ReadOnly Styles As New Dictionary(Of String, String) From {
        {"1", "%m/%d/%y"}, {"101", "%m/%d/%Y"}, {"2", "%y.%m.%d"}, {"102", "%Y.%m.%d"}, {"3", "%d/%m/%y"}, {"103", "%d/%m/%Y"},
        {"4", "%d.%m.%y"}, {"104", "%d.%m.%Y"}, {"5", "%d-%m-%y"}, {"105", "%d-%m-%Y"}, {"6", "%d %b %y"}, {"106", "%d %b %Y"},
        {"7", "%b %d, %y"}, {"107", "%b %d, %Y"}, {"8", "%H:%i:%s"}, {"108", "%H:%i:%s"}, {"10", "%m-%d-%y"}, {"110", "%m-%d-%Y"},
        {"11", "%y/%m/%d"}, {"111", "%Y/%m/%d"}, {"12", "%y%m%d"}, {"112", "%Y%m%d"}, {"23", "%Y-%m-%d"}, {"120", "%Y-%m-%d %H:%i:%s"},
        {"121", "%Y-%m-%d %H:%i:%s.%f"}, {"126", "%Y-%m-%dT%H:%i:%s.%f"}}

    Dim tk As List(Of Tok), isStringParam As Func(Of String, Boolean), ddl As Boolean

    Function Translate(text As String, stringParam As Func(Of String, Boolean)) As List(Of String)
        SyncLock Keywords
            tk = Tokenize(text) : isStringParam = stringParam
            Dim result As New List(Of String), start = 0, depth = 0
            For i = 0 To tk.Count
                ' SET NOCOUNT ON and the like end a statement, with or without a semicolon; SET FMTONLY is kept as a mark.
                Dim o = NextSig(i + 1, tk.Count), v = NextSig(o + 1, tk.Count)
                Dim opt = If(depth = 0 AndAlso Word(i, tk.Count) = "SET" AndAlso SetOptions.Contains(Word(o, tk.Count)) AndAlso
                    (Word(v, tk.Count) = "ON" OrElse Word(v, tk.Count) = "OFF"), Word(o, tk.Count), "")
                Dim nextStmt = depth = 0 AndAlso i < tk.Count AndAlso StartsNext(start, i)
                If i = tk.Count OrElse (depth = 0 AndAlso tk(i).T = ";") OrElse opt <> "" OrElse nextStmt Then
                    Dim s = Statement(start, i)
                    If s <> "" Then result.Add(s)
                    start = If(nextStmt, i, i + 1)
                    If opt <> "" Then
                        If opt = "FMTONLY" Then result.Add("SET FMTONLY " & Word(v, tk.Count))
                        start = v + 1 : i = v
                    End If
                ElseIf tk(i).T = "(" Then
                    depth += 1
                ElseIf tk(i).T = ")" Then
                    depth -= 1
                End If
            Next
            Return result
        End SyncLock
    End Function

    Function Tokenize(s As String) As List(Of Tok)
        Dim r As New List(Of Tok), i = 0
        Dim add = Sub(k As Char, t As String) r.Add(New Tok With {.K = k, .T = t})
        While i < s.Length
            Dim c = s(i), nx = If(i + 1 < s.Length, s(i + 1), ChrW(0)), j = i + 1
            If Char.IsWhiteSpace(c) Then
                While j < s.Length AndAlso Char.IsWhiteSpace(s(j)) : j += 1 : End While
                add(" "c, " ")
            ElseIf c = "-"c AndAlso nx = "-"c Then
                j = s.IndexOf(vbLf, i) : If j < 0 Then j = s.Length
                add(" "c, " ")
            ElseIf c = "/"c AndAlso nx = "*"c Then
                j = s.IndexOf("*/", i + 2) : j = If(j < 0, s.Length, j + 2)
                add(" "c, " ")
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                j = s.IndexOf("'"c, i) + 1
                Do
                    Dim e = s.IndexOf("'"c, j)
                    If e < 0 Then j = s.Length : Exit Do
                    j = e + 1
                    If j < s.Length AndAlso s(j) = "'"c Then j += 1 Else Exit Do
                Loop
                add("s"c, s.Substring(s.IndexOf("'"c, i), j - s.IndexOf("'"c, i)))
            ElseIf c = "["c OrElse c = """"c OrElse c = "`"c Then
                Dim close = If(c = "["c, "]"c, c), name = ""
                Do
                    Dim e = s.IndexOf(close, j)
                    If e < 0 Then e = s.Length
                    name &= s.Substring(j, e - j) : j = e + 1
                    If j < s.Length AndAlso s(j) = close Then name &= close : j += 1 Else Exit Do
                Loop
                add("q"c, name)
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse "_@#$".Contains(s(j))) : j += 1 : End While
                add(If(c = "@"c, "v"c, "w"c), s.Substring(i, j - i))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                ' 0x.. hex and 1e5 exponents; other letters start a new word, as in 1=0WHERE
                Dim hex = c = "0"c AndAlso (nx = "x"c OrElse nx = "X"c)
                If hex Then j += 1
                While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c OrElse (hex AndAlso Uri.IsHexDigit(s(j))) OrElse
                    ((s(j) = "e"c OrElse s(j) = "E"c) AndAlso j + 1 < s.Length AndAlso (Char.IsDigit(s(j + 1)) OrElse "+-".Contains(s(j + 1))))) : j += If(Char.IsDigit(s(j)) OrElse s(j) = "."c OrElse hex, 1, 2) : End While
                add("n"c, s.Substring(i, j - i))
            Else
                If "<>!".Contains(c) AndAlso "=>".Contains(nx) Then j += 1
                add("p"c, s.Substring(i, j - i))
            End If
            i = Math.Min(j, s.Length)
        End While
        Return r
    End Function

    Function NextSig(i As Integer, b As Integer) As Integer
        While i < b AndAlso tk(i).K = " "c : i += 1 : End While
        Return i
    End Function
    Function Word(i As Integer, b As Integer) As String
        Return If(i < b AndAlso tk(i).K = "w"c, tk(i).T.ToUpperInvariant(), "")
    End Function
    Function Close(i As Integer, b As Integer) As Integer
        Dim depth = 0
        For j = i To b - 1
            If tk(j).T = "(" Then depth += 1
            If tk(j).T = ")" Then depth -= 1 : If depth = 0 Then Return j
        Next
        Return b
    End Function
    ' The comma-separated arguments between the parentheses at i and c.
    Function Args(i As Integer, c As Integer) As List(Of (A As Integer, B As Integer))
        Dim r As New List(Of (A As Integer, B As Integer)), start = i + 1, j = i + 1
        While j < c
            If tk(j).T = "(" Then j = Close(j, c)
            If tk(j).T = "," Then r.Add((start, j)) : start = j + 1
            j += 1
        End While
        r.Add((start, c))
        Return r
    End Function
    ' T-SQL runs statements on without a semicolon: "DECLARE @p int SET @p = (...) SELECT ...", "UPDATE ... SELECT ...".
    ' True when the word at i (depth 0) begins a new statement after the one begun at a.
    Function StartsNext(a As Integer, i As Integer) As Boolean
        Dim w = Word(i, tk.Count), f = NextSig(a, i), w0 = Word(f, i)
        If f >= i OrElse Not {"SELECT", "INSERT", "UPDATE", "DELETE", "DECLARE", "SET", "IF", "EXEC", "EXECUTE"}.Contains(w) Then Return False
        Dim prev = i - 1
        While prev > f AndAlso tk(prev).K = " "c : prev -= 1 : End While
        Dim pw = Word(prev, i), vars = tk(NextSig(f + 1, i)).K = "v"c
        If w = "DECLARE" Then Return True
        If w0 = "DECLARE" OrElse (w0 = "SET" AndAlso vars) Then Return True
        If w = "SET" Then Return tk(NextSig(i + 1, tk.Count)).K = "v"c AndAlso w0 <> "UPDATE"
        If w0 = "UPDATE" OrElse w0 = "DELETE" Then Return w <> "SET" AndAlso w <> "IF"
        If w0 = "INSERT" Then Return Enumerable.Range(f, i - f).Any(Function(k) Word(k, i) = "VALUES") AndAlso w <> "IF"
        If w0 = "SELECT" Then Return w <> "IF" AndAlso Not {"UNION", "ALL", "EXCEPT", "INTERSECT"}.Contains(pw)
        Return False
    End Function

    Function Plain(a As Integer, b As Integer) As String
        Return String.Join("", tk.Skip(a).Take(b - a).Select(Function(t) t.T)).Trim()
    End Function

    Function Statement(a As Integer, b As Integer) As String
        a = NextSig(a, b)
        Dim w0 = Word(a, b), i1 = NextSig(a + 1, b), w1 = Word(i1, b)
        ' PRINT is dropped, so no message reaches the client as one would from SQL Server. The
        ' listed SET options are also dropped rather than applied, so SET DATEFIRST, for one,
        ' leaves DATEPART(weekday) counting from Sunday.
        If a >= b OrElse w0 = "PRINT" OrElse (w0 = "SET" AndAlso SetOptions.Contains(w1)) Then Return ""
        If w0 = "BEGIN" AndAlso (w1 = "TRAN" OrElse w1 = "TRANSACTION") Then Return "START TRANSACTION"
        If w0 = "COMMIT" OrElse w0 = "ROLLBACK" Then Return w0
        Dim m = Regex.Match(Plain(a, b), "^IF\s+@@TRANCOUNT\s*>\s*0\s+(COMMIT|ROLLBACK)\b", RegexOptions.IgnoreCase)
        If m.Success Then Return m.Groups(1).Value.ToUpperInvariant()
        ddl = (w0 = "CREATE" OrElse w0 = "ALTER") AndAlso w1 = "TABLE"
        If w0 = "DECLARE" Then
            Dim eq = Enumerable.Range(i1, b - i1).FirstOrDefault(Function(k) tk(k).T = "=")
            ' A DECLARE without '=' yields no statement, so the variable keeps any value it had
            ' earlier in the MariaDB session, where SQL Server starts it at NULL; the declared
            ' type is dropped in either case.
            Return If(eq > 0, "SET " & tk(i1).T & " = " & Emit(eq + 1, b), "")
        End If
        If w0 = "DELETE" AndAlso w1 <> "FROM" AndAlso Not Enumerable.Range(i1, b - i1).Any(Function(k) Word(k, b) = "FROM") Then
            Return "DELETE FROM " & Emit(i1, b)
        End If
        Return Emit(a, b)
    End Function

    ' Emits tokens a..b-1: names, functions and groups become units, then '+' chains with a string become CONCAT.
    Function Emit(a As Integer, b As Integer) As String
        Dim u As New List(Of Unit), limit As String = Nothing, i = a
        Dim add = Sub(s As String, kind As Char, str As Boolean) u.Add(New Unit With {.S = s, .K = kind, .Str = str})
        While i < b
            Dim t = tk(i)
            If t.K = " "c Then i += 1 : Continue While
            If t.T = "(" Then
                Dim c = Close(i, b), inner = NextSig(i + 1, c)
                If Hints.Contains(Word(inner, c)) Then
                    If u.Count > 0 AndAlso u.Last().S.Equals("WITH", StringComparison.OrdinalIgnoreCase) Then u.RemoveAt(u.Count - 1)
                Else
                    add("(" & Emit(i + 1, c) & ")", "o"c, False)
                End If
                i = c + 1
            ElseIf t.K = "p"c Then
                add(t.T, If(t.T = "+", "+"c, "p"c), False) : i += 1
            ElseIf t.K = "s"c Then
                add(If(t.T.StartsWith("'"), t.T, t.T.Substring(1)).Replace("\", "\\"), "o"c, True) : i += 1  ' a backslash is plain text in T-SQL
            ElseIf t.K = "n"c Then
                add(t.T, "o"c, False) : i += 1
            ElseIf t.K = "v"c Then
                Select Case t.T.ToUpperInvariant()
                    Case "@@IDENTITY" : add("LAST_INSERT_ID()", "o"c, False)
                    ' MariaDB's ROW_COUNT() is -1 after a SELECT, whereas SQL Server's @@ROWCOUNT
                    ' after a SELECT gives the number of rows it returned.
                    Case "@@ROWCOUNT" : add("ROW_COUNT()", "o"c, False)
                    Case "@@VERSION" : add("VERSION()", "o"c, True)
                    Case Else : add(t.T, "o"c, isStringParam(t.T))
                End Select
                i += 1
            Else
                i = Name(i, b, u, limit)
            End If
        End While
        ' a + 'x' + b  ->  CONCAT(a, 'x', b)
        Dim k = 0
        While k < u.Count
            Dim e = k
            While e + 2 < u.Count AndAlso u(e).K = "o"c AndAlso u(e + 1).K = "+"c AndAlso u(e + 2).K = "o"c : e += 2 : End While
            If e > k AndAlso Enumerable.Range(k, e - k + 1).Any(Function(x) u(x).Str) Then
                Dim s = "CONCAT(" & String.Join(", ", Enumerable.Range(k, e - k + 1).Where(Function(x) u(x).K = "o"c).Select(Function(x) u(x).S)) & ")"
                u.RemoveRange(k, e - k + 1)
                u.Insert(k, New Unit With {.S = s, .K = "o"c, .Str = True})
            End If
            k += 1
        End While
        Dim out = String.Join(" ", u.Select(Function(x) x.S))
        Return If(limit Is Nothing, out, out & " LIMIT " & limit)
    End Function

    Function Q(t As Tok) As String
        If t.K = "q"c OrElse Reserved.Contains(t.T) OrElse t.T.Contains("#") Then Return "`" & t.T.Replace("`", "``") & "`"
        Return t.T
    End Function

    ' A name (a.b.c, dbo dropped), a keyword, TOP n, a type in a table definition, or a function call.
    Function Name(i As Integer, b As Integer, u As List(Of Unit), ByRef limit As String) As Integer
        Dim chain As New List(Of Tok) From {tk(i)}, j = i + 1
        While True
            Dim d = NextSig(j, b)
            If d >= b OrElse tk(d).T <> "." Then Exit While
            j = NextSig(d + 1, b)
            If j < b AndAlso tk(j).T = "." Then Continue While
            If j >= b OrElse Not (tk(j).K = "w"c OrElse tk(j).K = "q"c OrElse tk(j).T = "*") Then Exit While
            chain.Add(tk(j)) : j += 1
        End While
        Dim add = Sub(s As String, k As Char, str As Boolean) u.Add(New Unit With {.S = s, .K = k, .Str = str})
        If chain.Count > 1 Then
            add(String.Join(".", chain.Where(Function(t) Not t.T.Equals("dbo", StringComparison.OrdinalIgnoreCase)).Select(Function(t) Q(t))), "o"c, False)
            Return j
        End If
        Dim t0 = tk(i), w = t0.T.ToUpperInvariant(), nx = NextSig(i + 1, b), prev = If(u.Count > 0, u.Last(), Nothing)
        If t0.K = "q"c Then
            If ddl AndAlso w = "PRIMARY" AndAlso prev IsNot Nothing AndAlso prev.S.Equals("ON", StringComparison.OrdinalIgnoreCase) Then u.Remove(prev) : Return i + 1
            add(Q(t0), "o"c, False) : Return i + 1
        End If
        If w = "TOP" AndAlso prev IsNot Nothing AndAlso prev.K = "k"c Then
            If nx < b AndAlso tk(nx).T = "(" Then
                Dim c = Close(nx, b) : limit = Emit(nx + 1, c) : nx = c + 1
            Else
                limit = tk(nx).T : nx += 1
            End If
            Dim pc = NextSig(nx, b)
            ' PERCENT is skipped, so TOP 10 PERCENT limits the result to 10 rows rather than to a
            ' tenth of the rows as SQL Server would.
            Return If(Word(pc, b) = "PERCENT", pc + 1, nx)
        End If
        If ddl AndAlso (w = "CLUSTERED" OrElse w = "NONCLUSTERED") Then Return i + 1
        If ddl AndAlso prev IsNot Nothing AndAlso prev.K = "o"c Then
            Dim size = "", e = i + 1
            If nx < b AndAlso tk(nx).T = "(" Then e = Close(nx, b) + 1 : size = Plain(nx + 1, e - 1)
            If w = "IDENTITY" Then add("AUTO_INCREMENT", "k"c, False) : Return e
            Dim m = TableType(w, size)
            If m IsNot Nothing Then add(m, "k"c, False) : Return e
        End If
        If nx < b AndAlso tk(nx).T = "(" AndAlso (Not Keywords.Contains(w) OrElse w = "LEFT" OrElse w = "RIGHT") Then Return Func(w, t0.T, nx, b, u)
        If Keywords.Contains(w) Then add(t0.T, "k"c, False) : Return i + 1
        add(Q(t0), "o"c, False)
        Return i + 1
    End Function

    Function Func(w As String, original As String, open As Integer, b As Integer, u As List(Of Unit)) As Integer
        Dim c = Close(open, b), ar = Args(open, c)
        Dim arg = Function(n As Integer) Emit(ar(n).A, ar(n).B)
        Dim part = If(ar.Count > 1, Plain(ar(0).A, ar(0).B).Trim("["c, "]"c, "'"c), "")
        Dim unitOf = If(Parts.ContainsKey(part), Parts(part), part.ToUpperInvariant())
        Dim s As String = Nothing, str = StringFunctions.Contains(w)
        Select Case w
            Case "CONVERT"
                Dim ty = TypeAt(ar(0).A, ar(0).B), style = If(ar.Count > 2, Plain(ar(2).A, ar(2).B), "")
                Dim x = arg(1)
                str = IsChar(ty.Name)
                If str AndAlso Styles.ContainsKey(style) Then
                    s = "DATE_FORMAT(" & x & ", '" & Styles(style) & "')"
                    If IsNumeric(ty.Size) Then s = "LEFT(" & s & ", " & ty.Size & ")"
                ElseIf (ty.Name.Contains("DATE") OrElse ty.Name = "TIME") AndAlso Styles.ContainsKey(style) AndAlso
                        Not {"23", "112", "120", "121", "126"}.Contains(style) Then
                    s = "STR_TO_DATE(" & x & ", '" & Styles(style) & "')"
                Else
                    ' A style missing from Styles is ignored here and the value is only cast,
                    ' while SQL Server applies that style.
                    s = "CAST(" & x & " AS " & CastType(ty.Name, ty.Size) & ")"
                End If
            Case "CAST"
                Dim asAt = Enumerable.Range(ar(0).A, ar(0).B - ar(0).A).Where(Function(k) Word(k, c) = "AS").DefaultIfEmpty(-1).Last()
                If asAt > 0 Then
                    Dim ty = TypeAt(asAt + 1, ar(0).B)
                    str = IsChar(ty.Name)
                    s = "CAST(" & Emit(ar(0).A, asAt) & " AS " & CastType(ty.Name, ty.Size) & ")"
                End If
            Case "DATEADD"
                s = If(unitOf = "MILLISECOND", "TIMESTAMPADD(MICROSECOND, 1000 * (" & arg(1) & "), " & arg(2) & ")",
                    "TIMESTAMPADD(" & If(unitOf = "WEEKDAY" OrElse unitOf = "DAYOFYEAR", "DAY", unitOf) & ", " & arg(1) & ", " & arg(2) & ")")
            Case "DATEDIFF"
                Select Case unitOf
                    Case "DAY", "DAYOFYEAR", "WEEKDAY" : s = "DATEDIFF(" & arg(2) & ", " & arg(1) & ")"
                    Case "MONTH" : s = "PERIOD_DIFF(DATE_FORMAT(" & arg(2) & ", '%Y%m'), DATE_FORMAT(" & arg(1) & ", '%Y%m'))"
                    Case "YEAR" : s = "(YEAR(" & arg(2) & ") - YEAR(" & arg(1) & "))"
                    Case "MILLISECOND" : s = "(TIMESTAMPDIFF(MICROSECOND, " & arg(1) & ", " & arg(2) & ") DIV 1000)"
                    ' TIMESTAMPDIFF counts whole units elapsed, while SQL Server's DATEDIFF counts
                    ' boundaries crossed: from 10:59 to 11:01, DATEDIFF(hour, ...) gives 1 in SQL
                    ' Server but 0 here.
                    Case Else : s = "TIMESTAMPDIFF(" & unitOf & ", " & arg(1) & ", " & arg(2) & ")"
                End Select
            Case "DATEPART"
                s = If(unitOf = "WEEKDAY", "DAYOFWEEK", If(unitOf = "MILLISECOND", "MICROSECOND", unitOf)) & "(" & arg(1) & ")"
            Case "DATENAME"
                s = If(unitOf = "MONTH", "MONTHNAME", If(unitOf = "WEEKDAY", "DAYNAME", unitOf)) & "(" & arg(1) & ")"
            Case "ISNULL", "COALESCE"
                Dim all = Enumerable.Range(0, ar.Count).Select(Function(n) arg(n)).ToList()
                str = all.Any(Function(x) x.Contains("'"))
                s = Renames.GetValueOrDefault(w, w) & "(" & String.Join(", ", all) & ")"
        End Select
        If s Is Nothing Then
            Dim r = Renames.GetValueOrDefault(w, original)
            s = If(r.EndsWith(")"), r, r & "(" & Emit(open + 1, c) & ")")
        End If
        u.Add(New Unit With {.S = s, .K = "o"c, .Str = str})
        Return c + 1
    End Function

    Function TypeAt(a As Integer, b As Integer) As (Name As String, Size As String)
        a = NextSig(a, b)
        Dim nx = NextSig(a + 1, b), size = ""
        If nx < b AndAlso tk(nx).T = "(" Then size = Plain(nx + 1, Close(nx, b))
        Return (tk(a).T.ToUpperInvariant(), size.ToUpperInvariant())
    End Function
    Function IsChar(t As String) As Boolean
        Return {"CHAR", "VARCHAR", "NCHAR", "NVARCHAR", "TEXT", "NTEXT", "SYSNAME"}.Contains(t)
    End Function

    Function CastType(t As String, size As String) As String
        ' A char type with no size becomes CHAR with no length, so nothing is cut, while SQL
        ' Server's CAST and CONVERT to varchar with no length keep only 30 characters.
        If IsChar(t) Then Return If(IsNumeric(size), "CHAR(" & size & ")", "CHAR")
        Select Case t
            Case "INT", "INTEGER", "BIGINT", "SMALLINT", "TINYINT", "BIT" : Return "SIGNED"
            Case "DECIMAL", "NUMERIC" : Return "DECIMAL(" & If(size = "", "18,0", size) & ")"
            Case "MONEY" : Return "DECIMAL(19,4)"
            Case "SMALLMONEY" : Return "DECIMAL(10,4)"
            Case "FLOAT", "REAL" : Return "DOUBLE"
            Case "DATETIME", "SMALLDATETIME", "DATETIME2" : Return "DATETIME(3)"
            Case "UNIQUEIDENTIFIER" : Return "CHAR(36)"
            Case "BINARY", "VARBINARY", "IMAGE" : Return "BINARY"
            Case Else : Return t
        End Select
    End Function

    ' Column types in CREATE/ALTER TABLE; Nothing where MariaDB takes the T-SQL name as it is.
    Function TableType(t As String, size As String) As String
        Dim max = size.Equals("MAX", StringComparison.OrdinalIgnoreCase), sized = If(size = "", "", "(" & size & ")")
        Select Case t
            Case "NVARCHAR", "VARCHAR" : Return If(max, "LONGTEXT", "VARCHAR" & sized)
            Case "NCHAR", "CHAR" : Return "CHAR" & sized
            Case "NTEXT", "TEXT" : Return "LONGTEXT"
            Case "VARBINARY" : Return If(max, "LONGBLOB", "VARBINARY" & sized)
            Case "IMAGE" : Return "LONGBLOB"
            Case "MONEY" : Return "DECIMAL(19,4)"
            Case "SMALLMONEY" : Return "DECIMAL(10,4)"
            Case "BIT" : Return "TINYINT(1)"
            Case "TINYINT" : Return "TINYINT UNSIGNED"
            Case "DATETIME", "DATETIME2" : Return "DATETIME(3)"
            Case "SMALLDATETIME" : Return "DATETIME"
            Case "UNIQUEIDENTIFIER" : Return "CHAR(36)"
            Case "FLOAT" : Return "DOUBLE"
            Case "REAL" : Return "FLOAT"
            Case Else : Return Nothing
        End Select
    End Function
End Module
