' Stand-in for SQL Server: sessions, statements run on SQLite (one file per database), value conversions.
Imports System.Data

Module Engine
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public ReadOnly DbLock As New Object
    Public ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("SQLSTANDIN_TRACE") <> ""

    Sub Init()
        SqliteFunction.RegisterFunction(GetType(TFn))
        If Not File.Exists(DbPath("master")) Then Using c = OpenDb("master", True) : End Using
    End Sub

    Function DbPath(name As String) As String
        Return Path.Combine(DataDir, name.ToLowerInvariant() & ".db")
    End Function

    Function ValidName(name As String) As Boolean
        Return name <> "" AndAlso name.All(Function(ch) Char.IsLetterOrDigit(ch) OrElse ch = "_"c)
    End Function

    Function DbList() As List(Of String)
        Dim r = Directory.GetFiles(DataDir).Where(Function(f) Path.GetExtension(f) = ".db").Select(Function(f) Path.GetFileNameWithoutExtension(f)).Where(Function(f) f <> "master").OrderBy(Function(f) f).ToList()
        r.Insert(0, "master")
        Return r
    End Function

    Function OpenDb(name As String, Optional create As Boolean = False) As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & DbPath(name) & ";Version=3;Journal Mode=WAL")
        c.Open()
        For Each p In {"PRAGMA busy_timeout=30000", "PRAGMA foreign_keys=ON", If(create, "PRAGMA user_version=1", "PRAGMA cache_size=-8000")}
            Using cm = c.CreateCommand() : cm.CommandText = p : cm.ExecuteNonQuery() : End Using
        Next
        Return c
    End Function

    Public ReadOnly Cp As Encoding = GetCp()

    Function GetCp() As Encoding
        Try
            Return Encoding.GetEncoding(1252)
        Catch
            Return Encoding.GetEncoding(28591)
        End Try
    End Function

    ' ---- conversions: SQLite or parameter value -> .NET value of T-SQL type t ----
    Function ToNet(v As Object, t As TType) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Select Case t.Fam()
            Case "i"c
                Dim x As Long
                If TypeOf v Is Long OrElse TypeOf v Is Integer Then
                    x = CLng(v)
                ElseIf TypeOf v Is Double OrElse TypeOf v Is Decimal Then
                    x = CLng(Math.Truncate(CDec(v)))
                ElseIf TypeOf v Is Boolean Then
                    x = If(CBool(v), 1, 0)
                ElseIf TypeOf v Is String Then
                    Dim s = CStr(v).Trim()
                    If t.N = "bit" AndAlso (s.ToLowerInvariant() = "true" OrElse s.ToLowerInvariant() = "false") Then
                        x = If(s.ToLowerInvariant() = "true", 1, 0)
                    ElseIf Not Long.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite, Inv, x) Then
                        Throw New SqlErr("Conversion failed when converting the varchar value '" & s & "' to data type " & t.N & ".", 245)
                    End If
                Else
                    Throw New SqlErr("Operand type clash: " & v.GetType().Name & " is incompatible with " & t.N, 206)
                End If
                If t.N = "bit" Then Return x <> 0
                Dim lim = If(t.N = "int", Integer.MaxValue, If(t.N = "smallint", Short.MaxValue, If(t.N = "tinyint", 255, Long.MaxValue)))
                If x > lim OrElse x < If(t.N = "tinyint", 0, -lim - 1) Then Throw New SqlErr("Arithmetic overflow error converting expression to data type " & t.N & ".", 8115)
                Return x
            Case "d"c, "f"c
                Dim d As Decimal, f As Double
                If TypeOf v Is String Then
                    If Not Double.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, f) Then Throw New SqlErr("Error converting data type varchar to " & If(t.N = "decimal", "numeric", t.N) & ".", 8114)
                    If t.N <> "decimal" Then Return f
                    If Not Decimal.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, d) Then d = CDec(f)
                    Return d
                ElseIf TypeOf v Is Byte() OrElse TypeOf v Is Date Then
                    Throw New SqlErr("Operand type clash: " & v.GetType().Name & " is incompatible with " & t.N, 206)
                End If
                If t.N <> "decimal" Then Return CDbl(v)
                Return If(TypeOf v Is Double, Convert.ToDecimal(CDbl(v)), CDec(v))
            Case "s"c
                Dim s As String
                If TypeOf v Is String Then
                    s = CStr(v)
                ElseIf TypeOf v Is Double Then
                    s = CDbl(v).ToString("0.###############", Inv)
                ElseIf TypeOf v Is Boolean Then
                    s = If(CBool(v), "1", "0")
                ElseIf TypeOf v Is Byte() Then
                    s = Cp.GetString(CType(v, Byte()))
                ElseIf TypeOf v Is Date Then
                    s = DateStr(CDate(v))
                ElseIf TypeOf v Is TimeSpan Then
                    s = TimeStr(CType(v, TimeSpan))
                Else
                    s = Convert.ToString(v, Inv)
                End If
                If t.N = "char" AndAlso t.L > s.Length Then s = s.PadRight(t.L)
                Return s
            Case "t"c
                Dim d = ParseDate(v)
                Select Case t.N
                    Case "time" : Return d.TimeOfDay
                    Case "date" : Return d.Date
                    Case "smalldatetime"
                        d = d.AddSeconds(30)
                        Return d.Date.AddMinutes(d.Hour * 60 + d.Minute)
                End Select
                Return d
            Case Else
                If TypeOf v Is Byte() Then Return v
                If TypeOf v Is String Then Return Cp.GetBytes(CStr(v))
                Throw New SqlErr("Implicit conversion from data type " & v.GetType().Name & " to varbinary is not allowed.", 257)
        End Select
    End Function

    ' the form SQLite keeps a value of T-SQL type t in; cast: CAST/CONVERT semantics (strings cut to length)
    Function ToStore(v As Object, t As TType, Optional cast As Boolean = False) As Object
        If t Is Nothing Then Return If(TypeOf v Is Boolean, If(CBool(v), 1L, 0L), v)
        Dim x = ToNet(v, t)
        If TypeOf x Is DBNull Then Return Nothing
        Select Case t.Fam()
            Case "i"c : Return If(TypeOf x Is Boolean, If(CBool(x), 1L, 0L), x)
            Case "d"c : Return CDbl(Decimal.Round(CDec(x), Math.Min(28, t.S), MidpointRounding.AwayFromZero))
            Case "s"c
                Dim s = CStr(x)
                If t.N = "char" Then s = s.TrimEnd(" "c)
                If cast AndAlso t.L > 0 AndAlso s.Length > t.L Then s = s.Substring(0, t.L)
                Return s
            Case "t"c : Return If(TypeOf x Is TimeSpan, TimeStr(CType(x, TimeSpan)), DateStr(CDate(x)))
        End Select
        Return x
    End Function

    Function DateStr(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Function TimeStr(t As TimeSpan) As String
        Return New Date(Math.Max(0, t.Ticks) Mod TimeSpan.TicksPerDay).ToString("HH:mm:ss.fffffff", Inv)
    End Function

    ReadOnly Fmts As String() = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss",
        "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm", "dd/MM/yyyy", "dd/MM/yyyy HH:mm:ss", "dd/MM/yyyy HH:mm", "d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm",
        "dd/MM/yy", "dd.MM.yyyy", "dd-MM-yyyy", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss", "HH:mm:ss.FFFFFFF", "HH:mm:ss", "HH:mm"}

    Function ParseDate(v As Object) As Date
        If TypeOf v Is Date Then Return CDate(v)
        If TypeOf v Is TimeSpan Then Return New Date(1900, 1, 1) + CType(v, TimeSpan)
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return New Date(1900, 1, 1).AddDays(CDbl(v))
        Dim d As Date
        If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return New Date(1900, 1, 1)
        If TypeOf v Is String AndAlso Date.TryParseExact(CStr(v).Trim(), Fmts, Inv, DateTimeStyles.NoCurrentDateDefault, d) Then
            Return If(d.Year = 1, New Date(1900, 1, 1) + d.TimeOfDay, d)
        End If
        Throw New SqlErr("Conversion failed when converting date and/or time from character string.", 241)
    End Function

    Function Part(p As String) As String
        Select Case p
            Case "yy", "yyyy" : Return "year"
            Case "mm", "m" : Return "month"
            Case "dd", "d" : Return "day"
            Case "hh" : Return "hour"
            Case "mi", "n" : Return "minute"
            Case "ss", "s" : Return "second"
            Case "ms" : Return "millisecond"
            Case "dw", "w" : Return "weekday"
            Case "dy", "y" : Return "dayofyear"
            Case "qq", "q" : Return "quarter"
            Case "wk", "ww" : Return "week"
        End Select
        Return p
    End Function

    Function DatePartOf(p As String, d As Date) As Long
        Select Case Part(p)
            Case "year" : Return d.Year
            Case "month" : Return d.Month
            Case "day" : Return d.Day
            Case "hour" : Return d.Hour
            Case "minute" : Return d.Minute
            Case "second" : Return d.Second
            Case "millisecond" : Return d.Millisecond
            Case "weekday" : Return d.DayOfWeek + 1
            Case "dayofyear" : Return d.DayOfYear
            Case "quarter" : Return (d.Month - 1) \ 3 + 1
            Case "week" : Return Inv.Calendar.GetWeekOfYear(d, CalendarWeekRule.FirstDay, DayOfWeek.Sunday)
        End Select
        Throw New SqlErr("'" & p & "' is not a recognized datepart option.", 155)
    End Function

    Function DateAddOf(p As String, n As Long, d As Date) As Date
        Select Case Part(p)
            Case "year" : Return d.AddYears(CInt(n))
            Case "quarter" : Return d.AddMonths(CInt(n) * 3)
            Case "month" : Return d.AddMonths(CInt(n))
            Case "day", "dayofyear", "weekday" : Return d.AddDays(n)
            Case "week" : Return d.AddDays(n * 7)
            Case "hour" : Return d.AddHours(n)
            Case "minute" : Return d.AddMinutes(n)
            Case "second" : Return d.AddSeconds(n)
            Case "millisecond" : Return d.AddMilliseconds(n)
        End Select
        Throw New SqlErr("'" & p & "' is not a recognized dateadd option.", 155)
    End Function

    Function DateDiffOf(p As String, a As Date, b As Date) As Long
        Select Case Part(p)
            Case "year" : Return b.Year - a.Year
            Case "quarter" : Return (b.Year - a.Year) * 4 + (b.Month - 1) \ 3 - (a.Month - 1) \ 3
            Case "month" : Return (b.Year - a.Year) * 12 + b.Month - a.Month
            Case "day", "dayofyear", "weekday" : Return (b.Date - a.Date).Days
            Case "week" : Return ((b.Date.AddDays(-b.DayOfWeek)) - a.Date.AddDays(-a.DayOfWeek)).Days \ 7
            Case "hour" : Return CLng(Math.Floor((b - a.Date).TotalHours) - Math.Floor((a - a.Date).TotalHours))
            Case "minute" : Return CLng(Math.Floor((b - a.Date).TotalMinutes) - Math.Floor((a - a.Date).TotalMinutes))
            Case "second" : Return CLng(Math.Floor((b - a.Date).TotalSeconds) - Math.Floor((a - a.Date).TotalSeconds))
            Case "millisecond" : Return CLng((b - a).TotalMilliseconds)
        End Select
        Throw New SqlErr("'" & p & "' is not a recognized datediff option.", 155)
    End Function

    Function Fmt(v As Object, style As Integer, t As TType) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        Dim s As String = Nothing, d As Date
        Try
            d = ParseDate(v)
            If TypeOf v Is Long OrElse TypeOf v Is Double Then Throw New SqlErr("")
            Dim f As String
            Select Case style
                Case 103 : f = "dd/MM/yyyy"
                Case 3 : f = "dd/MM/yy"
                Case 101 : f = "MM/dd/yyyy"
                Case 1 : f = "MM/dd/yy"
                Case 104 : f = "dd.MM.yyyy"
                Case 105 : f = "dd-MM-yyyy"
                Case 102 : f = "yyyy.MM.dd"
                Case 111 : f = "yyyy/MM/dd"
                Case 112 : f = "yyyyMMdd"
                Case 8, 108 : f = "HH:mm:ss"
                Case 114 : f = "HH:mm:ss:fff"
                Case 20, 120 : f = "yyyy-MM-dd HH:mm:ss"
                Case 21, 121 : f = "yyyy-MM-dd HH:mm:ss.fff"
                Case 23 : f = "yyyy-MM-dd"
                Case 126 : f = "yyyy-MM-ddTHH:mm:ss.fff"
                Case Else : f = "MMM d yyyy h:mmtt"
            End Select
            s = d.ToString(f, Inv)
        Catch ex As SqlErr
            s = CStr(ToNet(v, New TType("varchar", -1)))
        End Try
        Return ToStore(s, t, True)
    End Function
End Module

' The one SQLite function the translated SQL calls: t_fn('cv', x, type), t_fn('fmt', x, style, type), t_fn('dp'|'da'|'dd', part, ...)
<SqliteFunction(Name:="t_fn", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Public Class TFn
    Inherits SqliteFunction
    <ThreadStatic> Friend Shared Err As SqlErr

    Public Overrides Function Invoke(a As Object()) As Object
        Try
            If a.Skip(1).Take(If(CStr(a(0)) = "cv" OrElse CStr(a(0)) = "fmt", 1, a.Length)).Any(Function(x) x Is Nothing OrElse TypeOf x Is DBNull) Then Return Nothing
            Select Case CStr(a(0))
                Case "cv" : Return ToStore(a(1), TType.Parse(CStr(a(2))), True)
                Case "fmt" : Return Fmt(a(1), CInt(a(2)), TType.Parse(CStr(a(3))))
                Case "dp" : Return DatePartOf(CStr(a(1)), ParseDate(a(2)))
                Case "da" : Return DateStr(DateAddOf(CStr(a(1)), CLng(ToNet(a(2), New TType("bigint"))), ParseDate(a(3))))
                Case "dd" : Return DateDiffOf(CStr(a(1)), ParseDate(a(2)), ParseDate(a(3)))
            End Select
        Catch ex As SqlErr
            If Err Is Nothing Then Err = ex
        Catch ex As Exception
            If Err Is Nothing Then Err = New SqlErr(ex.Message)
        End Try
        Return Nothing
    End Function
End Class

' A result set read from SQLite, its values already in the .NET types of its T-SQL column types.
Class Rs
    Public Names As String(), Types As TType(), Rows As New List(Of Object())
End Class

' One client connection: its current database, its SQLite connections and its transaction.
Class Session
    Public Db As String, LoginDb As String, TranId As Long
    ReadOnly Cns As New Dictionary(Of String, SqliteConnection)
    ReadOnly Schemas As New Dictionary(Of String, Object())
    Dim TranCn As SqliteConnection
    Shared NextId As Long

    Function Open(db As String) As String
        db = db.ToLowerInvariant()
        If Not ValidName(db) OrElse Not File.Exists(DbPath(db)) Then Return "Cannot open database """ & db & """ requested by the login. The login failed."
        Me.Db = db : LoginDb = db
        SyncLock DbLock
            NextId += 1
            TranId = NextId << 32
        End SyncLock
        Cn()
        Return ""
    End Function

    Function Cn() As SqliteConnection
        If Not Cns.ContainsKey(Db) Then Cns(Db) = OpenDb(Db)
        Return Cns(Db)
    End Function

    Sub Reset()
        If TranCn IsNot Nothing Then Tran("rollback")
        Db = LoginDb
    End Sub

    Sub Close()
        If TranCn IsNot Nothing Then Tran("rollback")
        For Each c In Cns.Values : c.Dispose() : Next
        Cns.Clear()
    End Sub

    Function Tran(op As String) As String
        Try
            If op = "begin" Then
                If TranCn IsNot Nothing Then Return ""
                Exec("BEGIN IMMEDIATE")
                TranCn = Cn()
                TranId += 1
            Else
                If TranCn Is Nothing Then Return "The " & op.ToUpperInvariant() & " TRANSACTION request has no corresponding BEGIN TRANSACTION."
                Dim c = TranCn
                TranCn = Nothing
                Using cm = c.CreateCommand()
                    cm.CommandText = op.ToUpperInvariant()
                    Try
                        cm.ExecuteNonQuery()
                    Catch ex As SqliteException
                        If op = "rollback" Then Return ""
                        cm.CommandText = "ROLLBACK"
                        Try : cm.ExecuteNonQuery() : Catch : End Try
                        Throw
                    End Try
                End Using
            End If
            Return ""
        Catch ex As SqliteException
            Return Msg(ex)
        End Try
    End Function

    Shared Function Msg(ex As Exception) As String
        Dim m = ex.Message.Replace(vbCr, "").Trim(), nl = m.IndexOf(vbLf)
        Return If(nl > 0, m.Substring(nl + 1), m).Replace(vbLf, " ")
    End Function

    Sub Exec(sql As String, ParamArray p As Object())
        Using cm = Cn().CreateCommand()
            cm.CommandText = sql
            For i = 0 To p.Length - 1 : cm.Parameters.AddWithValue("@p" & i, p(i)) : Next
            cm.ExecuteNonQuery()
        End Using
    End Sub

    Function Scalar(sql As String, ParamArray p As Object()) As Object
        Using cm = Cn().CreateCommand()
            cm.CommandText = sql
            For i = 0 To p.Length - 1 : cm.Parameters.AddWithValue("@p" & i, p(i)) : Next
            Return cm.ExecuteScalar()
        End Using
    End Function

    ' tables of the current database: name -> {column, declared type}
    Function Schema() As Dictionary(Of String, List(Of String()))
        Dim ver = CLng(Scalar("PRAGMA schema_version")), s As Object() = Nothing
        If Schemas.TryGetValue(Db, s) AndAlso CLng(s(0)) = ver Then Return s(1)
        Dim d As New Dictionary(Of String, List(Of String()))(StringComparer.OrdinalIgnoreCase)
        Using cm = Cn().CreateCommand()
            cm.CommandText = "SELECT m.name, p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view') ORDER BY m.name, p.cid"
            Using r = cm.ExecuteReader()
                While r.Read()
                    Dim tn = r.GetString(0)
                    If Not d.ContainsKey(tn) Then d(tn) = New List(Of String())
                    d(tn).Add({r.GetString(1), If(r.IsDBNull(2), "", r.GetString(2))})
                End While
            End Using
        End Using
        Schemas(Db) = {ver, d}
        Return d
    End Function

    Function Translate(t As List(Of Tok), pars As Dictionary(Of String, Object())) As Translation
        Return New Translation(t, Schema(), pars) With {.DbName = Db}
    End Function

    Sub Execute(sql As String, pars As Dictionary(Of String, Object()), c As Conn)
        Dim failed = False
        Try
            Dim t = Lex(If(sql, "")), i = 0
            While i < t.Count
                i = Run(t, i, pars, c, True)
            End While
        Catch ex As SqlErr
            c.ErrorTok(ex.Num, ex.Message, 16) : failed = True
        Catch ex As SqliteException
            c.ErrorTok(50000, Msg(ex), 16) : failed = True
        Catch ex As Exception
            c.ErrorTok(50000, ex.Message, 16) : failed = True
        End Try
        c.EndRequest(failed)
    End Sub

    Shared Function WordAt(t As List(Of Tok), i As Integer) As String
        Return If(i < t.Count AndAlso t(i).K = "w"c, t(i).U, "")
    End Function

    ' runs (or, with go False, skips) the statement at i; returns the index after it
    Function Run(t As List(Of Tok), i As Integer, pars As Dictionary(Of String, Object()), c As Conn, go As Boolean) As Integer
        If t(i).T = ";" Then Return i + 1
        Dim u = WordAt(t, i)
        If u = "if" Then
            Dim e = StmtEnd(t, i), cond = False
            If e >= t.Count Then Throw New SqlErr("Incorrect syntax near 'IF'.", 102)
            If go Then
                Dim tr = Translate(t.GetRange(i + 1, e - i - 1), pars)
                cond = CLng(Query("SELECT CASE WHEN " & tr.Sql() & " THEN 1 ELSE 0 END", tr, pars).Rows(0)(0)) = 1
            End If
            Dim j = Run(t, e, pars, c, go AndAlso cond)
            While j < t.Count AndAlso t(j).T = ";" : j += 1 : End While
            If WordAt(t, j) = "else" Then j = Run(t, j + 1, pars, c, go AndAlso Not cond)
            Return j
        End If
        If u = "begin" AndAlso WordAt(t, i + 1) <> "tran" AndAlso WordAt(t, i + 1) <> "transaction" Then
            Dim j = i + 1
            While j < t.Count AndAlso WordAt(t, j) <> "end"
                j = Run(t, j, pars, c, go)
            End While
            Return j + 1
        End If
        Dim e2 = StmtEnd(t, i)
        If go Then Simple(t.GetRange(i, e2 - i), pars, c)
        Return e2
    End Function

    Shared Function StmtEnd(t As List(Of Tok), i As Integer) As Integer
        Dim n = t.Count, first = WordAt(t, i), d = 0, cs = 0, seenSet = False, seenSel = first = "select", seenVals = False
        If first = "create" AndAlso {"procedure", "proc", "trigger", "view", "function"}.Contains(WordAt(t, i + 1)) Then Return n
        For k = i + 1 To n - 1
            Dim tk = t(k), u = tk.U
            If tk.T = "(" Then d += 1
            If tk.T = ")" Then d -= 1
            If d > 0 OrElse tk.K = "o"c Then
                If tk.T = ";" AndAlso d = 0 Then Return k
                Continue For
            End If
            If tk.K <> "w"c Then Continue For
            If u = "case" Then cs += 1 : Continue For
            If u = "end" Then
                If cs = 0 Then Return k
                cs -= 1 : Continue For
            End If
            If cs > 0 Then Continue For
            Dim pv = t(k - 1).U
            Select Case u
                Case "else" : Return k
                Case "select"
                    If Not ({"union", "all", "except", "intersect"}.Contains(pv) OrElse (first = "insert" AndAlso Not seenSel AndAlso Not seenVals)) Then Return k
                    seenSel = True
                Case "values" : seenVals = True
                Case "insert", "delete", "update" : If pv <> "on" Then Return k
                Case "set"
                    If Not ((first = "update" AndAlso Not seenSet) OrElse pv = "delete" OrElse pv = "update") Then Return k
                    seenSet = True
                Case "create", "if", "begin", "declare", "exec", "execute", "use", "truncate", "print", "return", "commit", "rollback", "while"
                    Return k
                Case "alter", "drop"
                    If {"table", "index", "procedure", "proc", "view", "database", "trigger", "function"}.Contains(WordAt(t, k + 1)) Then Return k
            End Select
        Next
        Return n
    End Function

    Function Cmd(sql As String, tr As Translation, pars As Dictionary(Of String, Object())) As SqliteCommand
        Dim cm = Cn().CreateCommand()
        cm.CommandText = sql
        cm.CommandTimeout = 30
        For Each tk In tr.T
            If tk.K <> "p"c OrElse tk.U.StartsWith("@@") OrElse cm.Parameters.Contains(tk.U) Then Continue For
            Dim pv As Object() = Nothing
            If pars Is Nothing OrElse Not pars.TryGetValue(tk.U, pv) Then cm.Dispose() : Throw New SqlErr("Must declare the scalar variable """ & tk.T & """.", 137)
            cm.Parameters.AddWithValue(tk.U, If(ToStore(pv(0), TType.Parse(CStr(pv(1)))), DBNull.Value))
        Next
        TFn.Err = Nothing
        Return cm
    End Function

    Shared Sub CheckFn()
        Dim e = TFn.Err
        TFn.Err = Nothing
        If e IsNot Nothing Then Throw e
    End Sub

    ' runs a query and converts its rows to the T-SQL types: declared column type, else the expression's type, else one read from the values
    Function Query(sql As String, tr As Translation, pars As Dictionary(Of String, Object())) As Rs
        Dim rs As New Rs, decl As String()
        Using cm = Cmd(sql, tr, pars), r = cm.ExecuteReader()
            Dim n = r.FieldCount
            ReDim rs.Names(n - 1), rs.Types(n - 1), decl(n - 1)
            For i = 0 To n - 1 : rs.Names(i) = r.GetName(i) : decl(i) = r.GetDataTypeName(i) : Next
            While r.Read()
                Dim v(n - 1) As Object
                For i = 0 To n - 1 : v(i) = r.GetValue(i) : Next
                rs.Rows.Add(v)
            End While
        End Using
        CheckFn()
        Dim st = tr.ResultTypes()
        If Trace Then Console.Error.WriteLine("query: " & sql & " | types: " & If(st Is Nothing, "-", String.Join(";", st.Select(Function(x) If(x Is Nothing, "?", x.ToString())))))
        If st IsNot Nothing AndAlso st.Count <> rs.Names.Length Then st = Nothing
        If st IsNot Nothing Then
            For Each k In tr.Anon : rs.Names(k) = "" : Next
        End If
        For i = 0 To rs.Names.Length - 1
            Dim t = If(TType.Parse(decl(i)), If(st IsNot Nothing, st(i), Nothing)), fromDecl = TType.Parse(decl(i)) IsNot Nothing
            Dim conv As Object() = Nothing
            If t IsNot Nothing Then
                Try
                    conv = rs.Rows.Select(Function(rw) ToNet(rw(i), t)).ToArray()
                Catch ex As SqlErr
                    If fromDecl Then Throw
                    t = Nothing
                End Try
            End If
            If t Is Nothing Then
                t = ValType(rs.Rows, i)
                conv = rs.Rows.Select(Function(rw) ToNet(rw(i), t)).ToArray()
            End If
            rs.Types(i) = t
            For k = 0 To rs.Rows.Count - 1 : rs.Rows(k)(i) = conv(k) : Next
        Next
        Return rs
    End Function

    Shared Function ValType(rows As List(Of Object()), i As Integer) As TType
        Dim t As TType = Nothing, ml = 1
        For Each rw In rows
            Dim v = rw(i)
            If TypeOf v Is String Then
                ml = Math.Max(ml, CStr(v).Length)
                t = New TType("varchar", If(ml > 4000, -1, ml))
            ElseIf TypeOf v Is Byte() Then
                If t Is Nothing OrElse t.Fam() <> "s"c Then t = New TType("varbinary", -1)
            ElseIf TypeOf v Is Double Then
                If t Is Nothing OrElse t.Fam() = "i"c Then t = New TType("float")
            ElseIf TypeOf v Is Long Then
                If t Is Nothing OrElse (t.N = "int" AndAlso Math.Abs(CLng(v)) > Integer.MaxValue) Then t = New TType(If(Math.Abs(CLng(v)) > Integer.MaxValue, "bigint", "int"))
            End If
        Next
        Return If(t, New TType("int"))
    End Function

    Sub Send(rs As Rs, c As Conn)
        c.ColMeta(rs.Names, rs.Types)
        For Each rw In rs.Rows : c.Row(rw, rs.Types) : Next
        c.Done(&H11, &HC1, rs.Rows.Count)
    End Sub

    Function NonQuery(sql As String, tr As Translation, pars As Dictionary(Of String, Object())) As Integer
        If Trace Then Console.Error.WriteLine("exec: " & sql)
        Using cm = Cmd(sql, tr, pars)
            Dim n = cm.ExecuteNonQuery()
            CheckFn()
            Return n
        End Using
    End Function

    Sub Simple(t As List(Of Tok), pars As Dictionary(Of String, Object()), c As Conn)
        Dim tr = Translate(t, pars), u0 = WordAt(t, 0), u1 = WordAt(t, 1)
        Select Case u0
            Case "select", "with"
                Dim into = tr.Find(1, t.Count - 1, "into", "from")
                If into > 0 AndAlso WordAt(t, into) = "into" Then
                    SelectInto(tr, into, pars, c)
                Else
                    Send(Query(tr.Sql(), tr, pars), c)
                End If
            Case "insert", "update", "delete"
                tr.MarkAssignments()
                c.Done(&H11, If(u0 = "insert", &HC3, If(u0 = "update", &HC5, &HC4)), NonQuery(tr.Sql(), tr, pars))
            Case "create"
                Dim k = 1
                While {"unique", "clustered", "nonclustered"}.Contains(WordAt(t, k)) : k += 1 : End While
                Select Case WordAt(t, k)
                    Case "table" : NonQuery(tr.CreateTable(), tr, pars)
                    Case "database" : CreateDb(t(2).U)
                    Case "index"
                        Dim o = tr.Find(k, t.Count - 1, "on"), p = o + 1
                        While p < t.Count AndAlso tr.Skip(p) : p += 1 : End While
                        If o < 0 OrElse p + 1 >= t.Count OrElse t(p + 1).T <> "(" Then Throw New SqlErr("Incorrect syntax near 'INDEX'.", 102)
                        Exec("CREATE " & If(k > 1 AndAlso WordAt(t, 1) = "unique", "UNIQUE ", "") & "INDEX [" & t(p).U & "__" & t(k + 1).U & "] ON " & tr.Sql(p, tr.Match(p + 1)))
                    Case "procedure", "proc" : Proc(tr, False)
                    Case "view" : NonQuery(tr.Sql(), tr, pars)
                    Case Else : Throw New SqlErr("Incorrect syntax near '" & t(k).T & "'.", 102)
                End Select
                c.Done(1, 0, 0)
            Case "alter"
                Select Case u1
                    Case "table" : AlterTable(tr)
                    Case "index"
                        Dim o = tr.Find(2, t.Count - 1, "on")
                        If o < 0 OrElse Not Schema().ContainsKey(t(o + 1).U) Then Throw New SqlErr("Cannot find the object because it does not exist.", 1088)
                    Case "procedure", "proc" : Proc(tr, True)
                    Case "database"
                    Case Else : Throw New SqlErr("Incorrect syntax near '" & t(1).T & "'.", 102)
                End Select
                c.Done(1, 0, 0)
            Case "drop"
                Select Case u1
                    Case "table", "view" : NonQuery(tr.Sql(), tr, pars)
                    Case "index"
                        If t.Count > 4 AndAlso t(3).T = "." Then Exec("DROP INDEX [" & t(2).U & "__" & t(4).U & "]") Else Exec("DROP INDEX [" & WordAt(t, 4) & "__" & t(2).U & "]")
                    Case "procedure", "proc"
                        Dim nm = t.Last().U
                        If Not Schema().ContainsKey("__procs") OrElse CLng(Scalar("SELECT count(*) FROM __procs WHERE name=@p0", nm)) = 0 Then Throw New SqlErr("Cannot drop the procedure '" & nm & "', because it does not exist.", 3701)
                        Exec("DELETE FROM __procs WHERE name=@p0", nm)
                    Case "database"
                        Dim nm = t(2).U
                        If nm = "master" OrElse Not File.Exists(DbPath(nm)) OrElse Db = nm Then Throw New SqlErr("Cannot drop the database '" & nm & "'.", 3701)
                        SqliteConnection.ClearAllPools()
                        For Each f In {"", "-wal", "-shm"} : File.Delete(DbPath(nm) & f) : Next
                    Case Else : Throw New SqlErr("Incorrect syntax near '" & t(1).T & "'.", 102)
                End Select
                c.Done(1, 0, 0)
            Case "use"
                Dim nm = t(1).U
                If Not ValidName(nm) OrElse Not File.Exists(DbPath(nm)) Then Throw New SqlErr("Database '" & t(1).T & "' does not exist. Make sure that the name is entered correctly.", 911)
                Dim old = Db
                Db = nm
                Cn()
                c.EnvChange(1, nm, old)
                c.Done(1, 0, 0)
            Case "exec", "execute"
                Dim q As List(Of Tok), np = pars, i = 0
                If t(1).T = "(" Then
                    ' EXEC ('text') runs the text the expression gives.
                    Dim tx = Translate(t.GetRange(2, t.Count - 3), pars)
                    q = Lex(CStr(Query("SELECT " & tx.Sql(), tx, pars).Rows(0)(0)))
                Else
                    ' EXEC name args: the stored body runs with the procedure's parameters bound in order.
                    Dim k = 1
                    While k + 2 < t.Count AndAlso t(k + 1).T = "." : k += 2 : End While
                    Dim body = If(Schema().ContainsKey("__procs"), Scalar("SELECT body FROM __procs WHERE name=@p0", t(k).U), Nothing)
                    If body Is Nothing Then Throw New SqlErr("Could not find stored procedure '" & t(k).T & "'.", 2812)
                    q = Lex(CStr(body))
                    i = q.FindIndex(Function(x) x.U = "as") + 1
                    Dim ps = q.Take(i).Where(Function(x) x.K = "p"c).ToList(), a = Translate(t.GetRange(k + 1, t.Count - k - 1), pars)
                    np = New Dictionary(Of String, Object())(StringComparer.OrdinalIgnoreCase)
                    For Each it In If(a.T.Count = 0, New List(Of Integer()), a.Split(0, a.T.Count - 1)).Select(Function(r, j) {r(0), r(1), j})
                        Dim v = Translate(a.T.GetRange(it(0), it(1) - it(0) + 1), pars)
                        np(ps(it(2)).U) = {Query("SELECT " & v.Sql(), v, pars).Rows(0)(0), q(q.IndexOf(ps(it(2))) + 1).U}
                    Next
                End If
                While i < q.Count : i = Run(q, i, np, c, True) : End While
                c.Done(1, 0, 0)
            Case "backup"
                ' BACKUP DATABASE name TO DISK = 'file': a copy of the database in that file.
                Dim f = t.First(Function(x) x.K = "s"c).T
                Dim tmp = Path.Combine(DataDir, Guid.NewGuid().ToString("N"))
                Using x = OpenDb(t(2).U), cm = x.CreateCommand()
                    cm.CommandText = "VACUUM INTO @f"
                    cm.Parameters.AddWithValue("@f", tmp)
                    cm.ExecuteNonQuery()
                End Using
                ' The file name is the client's (Windows) path, which the framework maps under MONO_IOMAP.
                File.Copy(tmp, f.Substring(1, f.Length - 2).Replace("''", "'"), True)
                File.Delete(tmp)
                c.Done(1, 0, 0)
            Case "set", "print"
                c.Done(1, 0, 0)
            Case "truncate"
                NonQuery("DELETE FROM " & tr.Sql(2, t.Count - 1), tr, pars)
                c.Done(1, 0, 0)
            Case "begin", "commit", "rollback"
                Dim id = TranId, err = Tran(u0)
                If err <> "" Then Throw New SqlErr(err, 3902)
                If u0 = "begin" Then c.EnvBytes(8, BitConverter.GetBytes(TranId), {}) Else c.EnvBytes(If(u0 = "commit", 9, 10), {}, BitConverter.GetBytes(id))
                c.Done(1, 0, 0)
            Case Else
                Throw New SqlErr("Incorrect syntax near '" & t(0).T & "'.", 102)
        End Select
    End Sub

    Sub SelectInto(tr As Translation, into As Integer, pars As Dictionary(Of String, Object()), c As Conn)
        Dim nm = tr.T(into + 1).T
        tr.Skip(into) = True : tr.Skip(into + 1) = True
        Dim rs = Query(tr.Sql(), tr, pars)
        Exec("CREATE TABLE " & nm & " (" & String.Join(", ", rs.Names.Select(Function(x, i) "[" & x & "] t_" & rs.Types(i).ToString().Replace("(max)", "_max") & If(rs.Types(i).Fam() = "s"c, " COLLATE NOCASE", ""))) & ")")
        Dim ins = "INSERT INTO " & nm & " VALUES (" & String.Join(",", rs.Names.Select(Function(x, i) "@p" & i)) & ")"
        For Each rw In rs.Rows
            Exec(ins, rw.Select(Function(v, i) ToStore(v, rs.Types(i))).ToArray())
        Next
        c.Done(&H11, &HC3, rs.Rows.Count)
    End Sub

    Sub CreateDb(nm As String)
        If Not ValidName(nm) Then Throw New SqlErr("Incorrect database name '" & nm & "'.", 102)
        SyncLock DbLock
            If File.Exists(DbPath(nm)) Then Throw New SqlErr("Database '" & nm & "' already exists. Choose a different database name.", 1801)
            Using x = OpenDb(nm, True) : End Using
        End SyncLock
    End Sub

    Sub Proc(tr As Translation, alter As Boolean)
        Dim k = 2
        While k < tr.T.Count AndAlso tr.Skip(k) : k += 1 : End While
        Dim nm = tr.T(k).U, body = String.Join(" ", tr.T.Select(Function(x) x.T))
        Exec("CREATE TABLE IF NOT EXISTS __procs (name TEXT PRIMARY KEY COLLATE NOCASE, body TEXT)")
        Dim has = CLng(Scalar("SELECT count(*) FROM __procs WHERE name=@p0", nm)) > 0
        If has <> alter Then Throw New SqlErr(If(alter, "Could not find stored procedure '" & nm & "'.", "There is already an object named '" & nm & "' in the database."), If(alter, 2812, 2714))
        Exec("INSERT OR REPLACE INTO __procs VALUES (@p0, @p1)", nm, body)
    End Sub

    Sub AlterTable(tr As Translation)
        Dim t = tr.T, k = 2
        While k < t.Count AndAlso tr.Skip(k) : k += 1 : End While
        Dim tb = t(k).U, nm = t(k).T
        If Not Schema().ContainsKey(tb) Then Throw New SqlErr("Cannot find the object """ & nm & """ because it does not exist or you do not have permissions.", 4902)
        Dim act = WordAt(t, k + 1), last = t.Count - 1
        If act = "add" Then
            For Each it In tr.Split(k + 2, last)
                Dim a = it(0)
                If tr.IsWord(a, "constraint") Then a += 2
                If tr.IsWord(a, "default") Then
                    Dim f = tr.Find(a + 1, it(1), "for")
                    If f < 0 Then Throw New SqlErr("Incorrect syntax near 'DEFAULT'.", 102)
                    SetCol(tb, t(f + 1).U, Nothing, tr.Sql(a + 1, f - 1))
                ElseIf tr.IsWord(a, "unique") Then
                    Exec("CREATE UNIQUE INDEX [" & tb & "__" & If(a > it(0), t(it(0) + 1).U, "uq" & Environment.TickCount) & "] ON " & nm & " " & tr.Sql(a + 1, it(1)))
                ElseIf tr.IsWord(a, "primary", "foreign", "check") Then
                    Throw New SqlErr("ALTER TABLE ADD " & t(a).T.ToUpperInvariant() & " is not supported by this SQL Server stand-in.", 50000)
                Else
                    Dim dflt As String = Nothing, def = tr.ColDef(a, it(1), True, False, dflt)
                    Exec("ALTER TABLE " & nm & " ADD COLUMN " & def)
                    If dflt IsNot Nothing Then SetCol(tb, t(a).U, Nothing, dflt)
                End If
            Next
        ElseIf act = "drop" Then
            If WordAt(t, k + 2) = "constraint" Then Return
            For Each it In tr.Split(If(WordAt(t, k + 2) = "column", k + 3, k + 2), last)
                Exec("ALTER TABLE " & nm & " DROP COLUMN " & t(it(0)).T)
            Next
        ElseIf act = "alter" AndAlso WordAt(t, k + 2) = "column" Then
            Dim e = k + 4
            If e + 1 <= last AndAlso t(e + 1).T = "(" Then e = tr.Match(e + 1)
            SetCol(tb, t(k + 3).U, tr.Txt(k + 4, e).ToLowerInvariant(), Nothing, tr.IsWord(last, "null") AndAlso tr.IsWord(last - 1, "not"))
        Else
            Throw New SqlErr("Incorrect syntax near '" & If(k + 1 <= last, t(k + 1).T, nm) & "'.", 102)
        End If
    End Sub

    ' changes a column's declared type or default in the table's stored CREATE TABLE text (SQLite keeps no other record of either)
    Sub SetCol(tb As String, col As String, ty As String, dflt As String, Optional notNull As Boolean = False)
        Dim sql = CStr(Scalar("SELECT sql FROM sqlite_master WHERE type='table' AND name=@p0 COLLATE NOCASE", tb))
        Dim tr As New Translation(Lex(sql), New Dictionary(Of String, List(Of String())), Nothing)
        Dim t = tr.T, o = 0
        While t(o).T <> "(" : o += 1 : End While
        Dim parts As New List(Of String), found = False
        For Each d In tr.Split(o + 1, tr.Match(o) - 1)
            Dim raw = sql.Substring(t(d(0)).P, t(d(1)).E - t(d(0)).P)
            If t(d(0)).U = col.ToLowerInvariant() AndAlso (t(d(0)).K = "w"c OrElse t(d(0)).K = "q"c) Then
                found = True
                If d(1) > d(0) AndAlso t(d(0) + 1).T = "INTEGER" AndAlso ty IsNot Nothing Then Throw New SqlErr("Cannot alter column '" & col & "' because it is an IDENTITY column.", 4928)
                Dim s = "", k = d(0) + 1
                If k <= d(1) AndAlso t(k).U.StartsWith("t_") Then
                    Dim e = k
                    If e + 1 <= d(1) AndAlso t(e + 1).T = "(" Then e = tr.Match(e + 1)
                    s = If(ty IsNot Nothing, "t_" & ty.Replace("(max)", "_max"), sql.Substring(t(k).P, t(e).E - t(k).P))
                    k = e + 1
                End If
                While k <= d(1)
                    Dim u = t(k).U
                    If u = "default" AndAlso dflt IsNot Nothing Then
                        k = If(t(k + 1).T = "(", tr.Match(k + 1), k + 1)
                    ElseIf ty IsNot Nothing AndAlso (u = "collate" OrElse (u = "not" AndAlso tr.IsWord(k + 1, "null"))) Then
                        k += 1
                    ElseIf Not (ty IsNot Nothing AndAlso u = "null") Then
                        s &= " " & sql.Substring(t(k).P, t(k).E - t(k).P)
                    End If
                    k += 1
                End While
                If ty IsNot Nothing Then
                    If notNull Then s &= " NOT NULL"
                    If TType.Parse(ty) IsNot Nothing AndAlso TType.Parse(ty).Fam() = "s"c Then s &= " COLLATE NOCASE"
                End If
                If dflt IsNot Nothing Then s &= " DEFAULT (" & dflt & ")"
                parts.Add(t(d(0)).T & " " & s)
            Else
                parts.Add(raw)
            End If
        Next
        If Not found Then Throw New SqlErr("Invalid column name '" & col & "'.", 207)
        Dim ns = sql.Substring(0, t(o).P) & "(" & String.Join(", ", parts) & ")"
        If dflt IsNot Nothing Then Exec("UPDATE [" & tb & "] SET [" & col & "]=[" & col & "]")
        Dim ver = CLng(Scalar("PRAGMA schema_version"))
        Exec("PRAGMA writable_schema=ON")
        Try
            Exec("UPDATE sqlite_master SET sql=@p0 WHERE type='table' AND name=@p1 COLLATE NOCASE", ns, tb)
            Exec("PRAGMA schema_version=" & (ver + 1))
        Finally
            Exec("PRAGMA writable_schema=OFF")
        End Try
    End Sub
End Class
