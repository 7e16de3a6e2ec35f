' Part of the SQL Server stand-in for PrinoRa: translates the T-SQL the program sends to SQLite and
' runs it (statement splitting, DECLARE/SET variables, TOP, ISNULL, DATEADD, CONVERT, CAST,
' CHARINDEX, string +, ...), and creates the database from the T-SQL schema.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Class Tk
    Public K As Char, T As String, P As Integer, E As Integer ' K: w word, q [quoted], s 'string', n number, v @var, p punctuation; P..E: place in the batch
    Sub New(k As Char, t As String)
        Me.K = k : Me.T = t
    End Sub
End Class

' One statement's outcome: rows (Names not Nothing), a row count (Count >= 0) or an error.
Public Class StmtResult
    Public Cmd As Integer, Count As Long = -1, Names As String(), Decl As String(), Rows As List(Of Object()), Err As String
End Class

Public Class TSql
    Shared ConnStr As String
    Shared ReadOnly TextCols As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const DateFmt = "yyyy-MM-dd HH:mm:ss.fff"
    Const NowSql = "strftime('%Y-%m-%d %H:%M:%f', 'now'"
    Public Db As SqliteConnection, Id As Integer, Src As String
    Public Vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    ' Opens dbPath, creating it from the T-SQL schema when the file is new.
    Public Shared Sub Init(dbPath As String, schemaPath As String)
        Dim isNew = Not File.Exists(dbPath)
        ConnStr = New SqliteConnectionStringBuilder With {.DataSource = dbPath, .DefaultTimeout = 30}.ToString
        Dim b As New TSql(0)
        If isNew AndAlso File.Exists(schemaPath) Then
            b.Src = Regex.Replace(File.ReadAllText(schemaPath), "(?im)^\s*GO\s*$", ";")
            For Each st In SplitStmts(Tokens(b.Src))
                b.RunStmt(st, New StmtResult)
            Next
        ElseIf isNew Then
            Console.WriteLine("SQL: no schema file '" & schemaPath & "', database left empty")
        End If
        Using c = b.Db.CreateCommand
            c.CommandText = "SELECT p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table'"
            Using r = c.ExecuteReader
                While r.Read
                    If TypeOf r.GetValue(1) Is String AndAlso Regex.IsMatch(r.GetString(1), "(?i)char|text") Then TextCols.Add(r.GetString(0))
                End While
            End Using
        End Using
        b.Db.Dispose()
    End Sub

    Sub New(id As Integer)
        Me.Id = id
        Db = New SqliteConnection(ConnStr)
        Db.Open()
        Db.CreateFunction(Of Object, Object, Object, Object)("dateadd", AddressOf DateAddF)
        Db.CreateFunction(Of Object, Object, Object, Object)("charindex", AddressOf CharIndexF)
        Db.CreateFunction(Of Object, Object)("fmt0", AddressOf Fmt0)
        Db.CreateFunction(Of Object)("many", AddressOf Many)
    End Sub

    ' ---- SQLite functions for what SQLite lacks ----
    Shared Function Nul(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Public Shared Function ParseDate(v As Object, ByRef d As DateTime) As Boolean
        Return TypeOf v Is String AndAlso Regex.IsMatch(v, "^\d{4}-\d\d-\d\d") AndAlso DateTime.TryParse(v, Inv, DateTimeStyles.None, d)
    End Function

    Shared Function DateAddF(p As Object, n As Object, v As Object) As Object
        Dim d As DateTime
        If Nul(n) OrElse Not ParseDate(v, d) Then Return DBNull.Value
        Dim k = CInt(Math.Truncate(Convert.ToDouble(n, Inv)))
        Select Case LCase(p)
            Case "year", "yy", "yyyy" : d = d.AddYears(k)
            Case "quarter", "qq", "q" : d = d.AddMonths(3 * k)
            Case "month", "mm", "m" : d = d.AddMonths(k)
            Case "week", "wk", "ww" : d = d.AddDays(7 * k)
            Case "hour", "hh" : d = d.AddHours(k)
            Case "minute", "mi", "n" : d = d.AddMinutes(k)
            Case "second", "ss", "s" : d = d.AddSeconds(k)
            Case "millisecond", "ms" : d = d.AddMilliseconds(k)
            ' An unrecognised datepart falls through to adding days here, unlike SQL Server, which
            ' rejects a datepart it does not recognise with an error.
            Case Else : d = d.AddDays(k)
        End Select
        Return d.ToString(DateFmt, Inv)
    End Function

    Shared Function CharIndexF(a As Object, b As Object, s As Object) As Object
        If Nul(a) OrElse Nul(b) Then Return DBNull.Value
        Dim x As String = Convert.ToString(a, Inv), y As String = Convert.ToString(b, Inv)
        Dim i = Math.Max(1, If(Nul(s), 1, CInt(s))) - 1
        If x = "" OrElse i >= y.Length Then Return 0L
        ' Matching here is always ordinal and case-insensitive, unlike SQL Server's CHARINDEX,
        ' which compares by the collation of its inputs, so under a case-sensitive collation it
        ' would not find text that differs only in case.
        Return CLng(y.IndexOf(x, i, StringComparison.OrdinalIgnoreCase) + 1)
    End Function

    ' CONVERT(varchar, date, 0): "Dec 15 2026 11:30AM", day and hour padded with a space.
    Shared Function Fmt0(v As Object) As Object
        Dim d As DateTime
        If Not ParseDate(v, d) Then Return If(Nul(v), DBNull.Value, Convert.ToString(v, Inv))
        Dim h = (d.Hour + 11) Mod 12 + 1
        Return d.ToString("MMM", Inv) & " " & d.Day.ToString.PadLeft(2) & " " & d.Year & " " & h.ToString.PadLeft(2) & ":" & d.ToString("mm") & If(d.Hour < 12, "AM", "PM")
    End Function

    ' ---- Tokens and statements ----
    Shared Function Tokens(sql As String) As List(Of Tk)
        Dim r As New List(Of Tk), i = 0, n = sql.Length
        While i < n
            Dim i0 = i, cnt = r.Count
            Dim c = sql(i), j = i + 1, nx = If(j < n, sql(j), " "c)
            If Char.IsWhiteSpace(c) Then
            ElseIf c = "-"c AndAlso nx = "-"c Then
                j = sql.IndexOf(vbLf, i) : If j < 0 Then j = n
            ElseIf c = "/"c AndAlso nx = "*"c Then
                j = sql.IndexOf("*/", i + 2) : j = If(j < 0, n, j + 2)
            ElseIf c = "'"c OrElse (Char.ToUpper(c) = "N"c AndAlso nx = "'"c) Then
                If c <> "'"c Then i += 1 : j += 1
                Do
                    j = sql.IndexOf("'"c, j)
                    If j < 0 Then Throw New Exception("Unclosed quotation mark after the character string '" & sql.Substring(i) & "'.")
                    j += 1
                    If j < n AndAlso sql(j) = "'"c Then j += 1 Else Exit Do
                Loop
                r.Add(New Tk("s"c, sql.Substring(i, j - i)))
            ElseIf c = "["c OrElse c = """"c Then
                j = sql.IndexOf(If(c = "["c, "]"c, c), j)
                If j < 0 Then Throw New Exception("Unclosed identifier " & sql.Substring(i))
                r.Add(New Tk("q"c, sql.Substring(i + 1, j - i - 1)))
                j += 1
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".Contains(sql(j)))
                    j += 1
                End While
                r.Add(New Tk(If(c = "@"c, "v"c, "w"c), sql.Substring(i, j - i)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "."c)
                    j += 1
                End While
                r.Add(New Tk("n"c, sql.Substring(i, j - i)))
            Else
                If {"<>", "<=", ">=", "!=", "||"}.Contains(c & nx) Then j += 1
                r.Add(New Tk("p"c, sql.Substring(i, j - i)))
            End If
            If r.Count > cnt Then r(cnt).P = i0 : r(cnt).E = j
            i = j
        End While
        Return r
    End Function

    Shared Function Up(t As Tk) As String
        Return If(t.K = "w"c, t.T.ToUpperInvariant, t.T)
    End Function

    ' Splits on ';' and on statement keywords outside parentheses (T-SQL needs no separator).
    Shared Function SplitStmts(tk As List(Of Tk)) As List(Of List(Of Tk))
        Dim res As New List(Of List(Of Tk)), cur As New List(Of Tk), depth = 0, values = False
        For Each t In tk
            Dim u = Up(t)
            If depth = 0 AndAlso (t.T = ";" OrElse {"INSERT", "UPDATE", "DELETE", "DECLARE", "CREATE", "DROP", "ALTER"}.Contains(u) _
                OrElse (u = "SELECT" AndAlso cur.Count > 0 AndAlso (Up(cur(0)) <> "INSERT" OrElse values) AndAlso Not {"UNION", "ALL", "EXCEPT", "INTERSECT"}.Contains(Up(cur.Last))) _
                OrElse (u = "SET" AndAlso cur.Count > 0 AndAlso Up(cur(0)) <> "UPDATE")) Then
                If cur.Count > 0 Then res.Add(cur)
                cur = New List(Of Tk) : values = False
                If t.T = ";" Then Continue For
            End If
            If t.T = "(" Then depth += 1
            If t.T = ")" Then depth -= 1
            If u = "VALUES" Then values = True
            cur.Add(t)
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Shared Function Close(tk As List(Of Tk), i As Integer, b As Integer) As Integer
        Dim d = 0
        For j = i To b - 1
            If tk(j).T = "(" AndAlso tk(j).K = "p"c Then d += 1
            If tk(j).T = ")" AndAlso tk(j).K = "p"c Then d -= 1
            If d = 0 Then Return j
        Next
        Throw New Exception("Incorrect syntax near '('.")
    End Function

    ' Ranges of the comma-separated parts of tokens a..b-1.
    Shared Function Parts(tk As List(Of Tk), a As Integer, b As Integer) As List(Of Integer())
        Dim r As New List(Of Integer()), s = a, d = 0
        For j = a To b - 1
            If tk(j).T = "(" Then d += 1
            If tk(j).T = ")" Then d -= 1
            If d = 0 AndAlso tk(j).T = "," AndAlso tk(j).K = "p"c Then r.Add({s, j}) : s = j + 1
        Next
        If b > a Then r.Add({s, b})
        Return r
    End Function

    ' ---- Translation ----
    ' Translates tokens a..b-1 (a statement, sub-query or argument); str tells if it is text.
    Function Tr(tk As List(Of Tk), a As Integer, b As Integer, ByRef str As Boolean) As String
        Dim o As New List(Of String), s As New List(Of Boolean), limit = "", i = a
        While i < b
            Dim t = tk(i), u = Up(t), x = t.T, st = False
            If t.T.ToUpperInvariant = "DBO" AndAlso t.K <> "s"c AndAlso i + 1 < b AndAlso tk(i + 1).T = "." Then i += 2 : Continue While
            If u = "TOP" AndAlso i > a AndAlso {"SELECT", "DISTINCT", "ALL"}.Contains(Up(tk(i - 1))) Then
                If tk(i + 1).T = "(" Then
                    Dim e = Close(tk, i + 1, b)
                    limit = Tr(tk, i + 2, e, Nothing) : i = e + 1
                Else
                    limit = tk(i + 1).T : i += 2
                End If
                Continue While
            End If
            If t.K = "w"c AndAlso i + 2 < b AndAlso tk(i + 1).T = "(" AndAlso Up(tk(i + 2)) <> "SELECT" Then
                Dim e = Close(tk, i + 1, b)
                x = Fn(t.T, tk, Parts(tk, i + 2, e), st) : i = e
            ElseIf t.T = "(" AndAlso t.K = "p"c Then
                Dim e = Close(tk, i, b)
                x = "(" & Subquery(tk, i + 1, e, If(i > a, Up(tk(i - 1)), ""), st) & ")" : i = e
            ElseIf t.K = "s"c Then
                x = x.Substring(x.IndexOf("'"c)) : st = True
            ElseIf t.K = "q"c Then
                x = """" & x.Replace("""", """""") & """" : st = TextCols.Contains(t.T)
            ElseIf t.K = "v"c Then
                x = If(u.ToUpperInvariant = "@@IDENTITY", "last_insert_rowid()", x.ToLowerInvariant)
                st = Vars.ContainsKey(x) AndAlso TypeOf Vars(x) Is String
            ElseIf u = "CURRENT_TIMESTAMP" Then
                x = NowSql & ", 'localtime')"
            ElseIf t.K = "w"c Then
                st = TextCols.Contains(t.T)
            End If
            o.Add(x) : s.Add(st) : i += 1
        End While
        For k = 1 To o.Count - 2 ' '+' next to text joins strings
            If o(k) = "+" AndAlso (s(k - 1) OrElse s(k + 1)) Then o(k) = "||" : s(k + 1) = True
        Next
        str = (o.Count = 1 AndAlso s(0)) OrElse o.Contains("||")
        Return String.Join(" ", o) & If(limit = "", "", " LIMIT " & limit)
    End Function

    ' A scalar sub-query that returns more than one row fails, as in SQL Server.
    Function Subquery(tk As List(Of Tk), a As Integer, b As Integer, prev As String, ByRef st As Boolean) As String
        Dim f = -1, d = 0
        If a < b AndAlso Up(tk(a)) = "SELECT" AndAlso Not {"IN", "EXISTS", "FROM", "JOIN"}.Contains(prev) Then
            For j = a + 1 To b - 1
                Dim u = Up(tk(j))
                If u = "(" Then d += 1
                If u = ")" Then d -= 1
                If d = 0 AndAlso u = "FROM" AndAlso f < 0 Then f = j
                If (d = 0 AndAlso {"TOP", "DISTINCT", "GROUP", "ORDER", "UNION", ","}.Contains(u)) OrElse (f < 0 AndAlso {"COUNT", "SUM", "MIN", "MAX", "AVG"}.Contains(u)) Then Return Tr(tk, a, b, st)
            Next
        End If
        If f < 0 Then Return Tr(tk, a, b, st)
        Return "SELECT CASE WHEN count(*) > 1 THEN many() ELSE " & Tr(tk, a + 1, f, st) & " END " & Tr(tk, f, b, Nothing)
    End Function

    Shared Function Many() As Object
        Throw New Exception("Subquery returned more than 1 value. This is not permitted when the subquery follows =, !=, <, <= , >, >= or when the subquery is used as an expression.")
    End Function

    Function Fn(name As String, tk As List(Of Tk), rg As List(Of Integer()), ByRef st As Boolean) As String
        Dim u = name.ToUpperInvariant
        If u = "CAST" Then ' CAST(x AS type)
            Dim a = rg(0)(0), k = a, d = 0
            Do Until k >= rg(0)(1) OrElse (d = 0 AndAlso Up(tk(k)) = "AS")
                If tk(k).T = "(" Then d += 1
                If tk(k).T = ")" Then d -= 1
                k += 1
            Loop
            If k + 1 >= rg(0)(1) Then Throw New Exception("Incorrect syntax near 'CAST'.")
            Return Conv(tk(k + 1).T, Tr(tk, a, k, Nothing), Nothing, st)
        End If
        Dim n = rg.Count, v(n) As String, sf(n) As Boolean
        For k = 0 To n - 1
            v(k) = Tr(tk, rg(k)(0), rg(k)(1), sf(k))
        Next
        Dim all = String.Join(", ", v.Take(n))
        Select Case u
            Case "ISNULL" : st = sf(0) OrElse sf(1) : Return "ifnull(" & all & ")"
            Case "LEN" : Return "length(rtrim(" & all & "))"
            Case "SUBSTRING" : st = True : Return "substr(" & all & ")"
            Case "CHARINDEX" : Return "charindex(" & all & If(n < 3, ", 1)", ")")
            Case "GETDATE", "NOW", "SYSDATETIME" : Return NowSql & ", 'localtime')"
            Case "GETUTCDATE", "SYSUTCDATETIME" : Return NowSql & ")"
            Case "DATEADD" : Return "dateadd('" & tk(rg(0)(0)).T & "', " & v(1) & ", " & v(2) & ")"
            Case "YEAR", "MONTH", "DAY" : Return "CAST(strftime('%" & "Ymd"("YMD".IndexOf(u(0))) & "', " & all & ") AS INTEGER)"
            Case "CONVERT" : Return Conv(tk(rg(0)(0)).T, v(1), If(n > 2, v(2), Nothing), st)
            ' The table argument of IDENT_CURRENT is ignored, and both names give the connection's
            ' last inserted rowid, unlike SQL Server, where IDENT_CURRENT returns the last
            ' identity value of the named table from any session and SCOPE_IDENTITY keeps to the
            ' current scope.
            Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return "last_insert_rowid()"
            Case "UPPER", "LOWER", "LTRIM", "RTRIM", "REPLACE" : st = True
        End Select
        If n = 1 AndAlso v(0).ToUpperInvariant = "MAX" Then Return name ' nvarchar(max) in a schema
        Return name & "(" & all & ")"
    End Function

    Shared Function Conv(type As String, x As String, style As String, ByRef st As Boolean) As String
        Select Case LCase(type)
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext"
                st = True
                ' Any style argument, not only 0, yields the style-0 text from fmt0, unlike SQL
                ' Server, where the style number picks the format, e.g. style 120 gives
                ' "2026-12-15 11:30:00" rather than "Dec 15 2026 11:30AM".
                Return If(style Is Nothing, "CAST(" & x & " AS TEXT)", "fmt0(" & x & ")")
            Case "varbinary", "binary", "image" : Return "CAST(" & x & " AS BLOB)"
            Case "int", "bigint", "smallint", "tinyint", "bit" : Return "CAST(" & x & " AS INTEGER)"
            Case "float", "real", "decimal", "numeric", "money" : Return "CAST(" & x & " AS REAL)"
        End Select
        ' Other target types, such as datetime, give back the expression unchanged, unlike SQL
        ' Server, which converts the value to the named type or raises a conversion error.
        Return x
    End Function

    ' CREATE TABLE: IDENTITY column to INTEGER PRIMARY KEY AUTOINCREMENT, text columns
    ' case-insensitive like SQL Server, DEFAULT expressions in parentheses.
    Function CreateTable(tk As List(Of Tk)) As String
        Dim p = tk.FindIndex(Function(t) t.T = "(")
        Dim cols As New List(Of String)
        For Each r In Parts(tk, p + 1, Close(tk, p, tk.Count))
            Dim a = r(0), b = r(1), seg = tk.GetRange(a, b - a)
            If seg.Any(Function(t) Up(t) = "IDENTITY") Then
                ' Any seed and increment given to IDENTITY are dropped, so keys start at 1 and
                ' step by 1, unlike SQL Server, where IDENTITY(100, 5) starts at 100 and steps by
                ' 5.
                cols.Add(Tr(tk, a, a + 1, Nothing) & " INTEGER PRIMARY KEY AUTOINCREMENT")
                Continue For
            End If
            Dim k = seg.FindIndex(Function(t) Up(t) = "DEFAULT") + a, e = b
            If k >= a Then
                e = k + 1
                If tk(e).T = "(" Then
                    e = Close(tk, e, b) + 1
                ElseIf e + 1 < b AndAlso tk(e + 1).T = "(" Then
                    e = Close(tk, e + 1, b) + 1
                Else
                    e += If(tk(e).T = "-", 2, 1)
                End If
            Else
                k = b
            End If
            Dim c = Tr(tk, a, k, Nothing)
            ' SQLite's NOCASE folds only ASCII letters, so non-ASCII text still compares
            ' case-sensitively, unlike SQL Server's case-insensitive collations, which also treat
            ' pairs such as É and é as equal.
            If Regex.IsMatch(tk(a + 1).T, "(?i)char|text") Then c &= " COLLATE NOCASE"
            If k < b Then c &= " DEFAULT (" & Tr(tk, k + 1, e, Nothing) & ") " & Tr(tk, e, b, Nothing)
            cols.Add(Regex.Replace(c, "(?i)\b(NON)?CLUSTERED\b", ""))
        Next
        Return "CREATE TABLE " & Tr(tk, 2, p, Nothing) & " (" & String.Join(", ", cols) & ")"
    End Function

    ' ---- Execution ----
    Function Cmd(sql As String) As SqliteCommand
        Dim c = Db.CreateCommand()
        c.CommandText = sql
        For Each kv In Vars
            Dim k = kv.Key.ToLowerInvariant
            If sql.Contains(k) Then c.Parameters.AddWithValue(k, kv.Value)
        Next
        Return c
    End Function

    Function Eval(tk As List(Of Tk), a As Integer, b As Integer) As Object
        Using c = Cmd("SELECT " & Tr(tk, a, b, Nothing))
            Dim v = c.ExecuteScalar()
            Return If(v, DBNull.Value)
        End Using
    End Function

    ' Runs a batch; stops at the first failing statement, whose result carries the error.
    Public Function Run(sql As String) As List(Of StmtResult)
        Dim res As New List(Of StmtResult)
        Try
            Src = Regex.Replace(sql, "\{\s*fn\s+([^{}]*)\}", "$1")
            For Each st In SplitStmts(Tokens(Src))
                Dim r As New StmtResult
                res.Add(r)
                If Not RunStmt(st, r) Then Exit For
            Next
        Catch ex As Exception
            res.Add(New StmtResult With {.Err = ex.Message})
            Console.WriteLine("[" & Id & "] ERROR: " & ex.Message)
        End Try
        Return res
    End Function

    Function RunStmt(st As List(Of Tk), r As StmtResult) As Boolean
        Dim txt = Regex.Replace(Src.Substring(st(0).P, st.Last.E - st(0).P), "\s+", " ")
        Console.WriteLine("[" & Id & "] " & If(txt.Length > 300, txt.Substring(0, 300) & "...", txt))
        Try
            Dim u = Up(st(0))
            Select Case u
                Case "DECLARE" ' DECLARE @a type [= expr], ...
                    For Each p In Parts(st, 1, st.Count)
                        Dim k = st.FindIndex(p(0), p(1) - p(0), Function(t) t.T = "=")
                        Vars(st(p(0)).T) = If(k < 0, DBNull.Value, Eval(st, k + 1, p(1)))
                    Next
                Case "SET" ' SET @v = expr; other SET options are ignored
                    If st.Count > 2 AndAlso st(1).K = "v"c AndAlso st(2).T = "=" Then Vars(st(1).T) = Eval(st, 3, st.Count)
                Case "USE", "PRINT"
                Case "SELECT"
                    r.Cmd = &HC1
                    Using c = Cmd(Tr(st, 0, st.Count, Nothing)), rd = c.ExecuteReader()
                        Dim n = rd.FieldCount
                        r.Names = New String(n - 1) {} : r.Decl = New String(n - 1) {} : r.Rows = New List(Of Object())
                        For i = 0 To n - 1
                            r.Names(i) = rd.GetName(i)
                            Try
                                r.Decl(i) = rd.GetDataTypeName(i)
                            Catch
                                r.Decl(i) = ""
                            End Try
                        Next
                        While rd.Read()
                            Dim a(n - 1) As Object
                            rd.GetValues(a)
                            r.Rows.Add(a)
                        End While
                        r.Count = r.Rows.Count
                    End Using
                Case Else
                    If u = "INSERT" AndAlso Up(st(1)) <> "INTO" Then st.Insert(1, New Tk("w"c, "INTO"))
                    If u = "DELETE" AndAlso Up(st(1)) <> "FROM" Then st.Insert(1, New Tk("w"c, "FROM"))
                    Dim sql = If(u = "CREATE" AndAlso Up(st(1)) = "TABLE", CreateTable(st), Tr(st, 0, st.Count, Nothing))
                    Using c = Cmd(sql)
                        Dim n = c.ExecuteNonQuery()
                        Dim k = Array.IndexOf({"INSERT", "DELETE", "UPDATE"}, u)
                        If k >= 0 Then r.Cmd = &HC3 + k : r.Count = n
                    End Using
            End Select
            Return True
        Catch ex As Exception
            r.Err = ex.Message
            Console.WriteLine("[" & Id & "] ERROR: " & ex.Message)
            Return False
        End Try
    End Function
End Class
