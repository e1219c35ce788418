' Stand-in for SQL Server: T-SQL tokens, types, and their translation to SQLite.

' A T-SQL type: N is the base name (int, decimal, varchar, char, date, varbinary ...), L the length or precision (-1 = max), S the scale.
Class TType
    Public N As String, L As Integer, S As Integer

    Sub New(n As String, Optional l As Integer = 0, Optional s As Integer = 0)
        Me.N = n : Me.L = l : Me.S = s
    End Sub

    Shared Function Parse(t As String) As TType
        If t Is Nothing Then Return Nothing
        t = t.ToLowerInvariant().Replace(" ", "")
        If t.StartsWith("t_") Then t = t.Substring(2)
        t = t.Replace("_max", "(max)")
        Dim n = t, a As String() = {}
        Dim p = t.IndexOf("("c)
        If p > 0 Then n = t.Substring(0, p) : a = t.Substring(p + 1).TrimEnd(")"c).Split(","c)
        Dim l = If(a.Length > 0, If(a(0) = "max", -1, Val(a(0))), 0), s = If(a.Length > 1, Val(a(1)), 0)
        Select Case n
            Case "int", "integer" : Return New TType("int")
            Case "bigint", "smallint", "tinyint", "bit", "date", "time", "datetime", "smalldatetime", "datetime2", "float", "real"
                Return New TType(n)
            Case "datetimeoffset" : Return New TType("datetime2")
            Case "double" : Return New TType("float")
            Case "decimal", "numeric" : Return New TType("decimal", If(l = 0, 18, l), s)
            Case "money" : Return New TType("decimal", 19, 4)
            Case "smallmoney" : Return New TType("decimal", 10, 4)
            Case "char", "nchar" : Return New TType("char", If(l = 0, 1, l))
            Case "varchar", "nvarchar" : Return New TType("varchar", If(l = 0, 30, l))
            Case "text", "ntext", "xml", "sysname" : Return New TType("varchar", -1)
            Case "uniqueidentifier" : Return New TType("varchar", 36)
            Case "binary", "varbinary" : Return New TType("varbinary", If(l = 0, 30, l))
            Case "image", "timestamp", "rowversion" : Return New TType("varbinary", -1)
        End Select
        If n.Contains("int") Then Return New TType("bigint")
        If n.Contains("char") OrElse n.Contains("text") OrElse n.Contains("clob") Then Return New TType("varchar", -1)
        If n.Contains("real") OrElse n.Contains("floa") OrElse n.Contains("doub") Then Return New TType("float")
        Return Nothing
    End Function

    ' i integer or bit, d decimal, f float, s string, t date/time, x binary
    Function Fam() As Char
        Select Case N
            Case "decimal" : Return "d"c
            Case "float", "real" : Return "f"c
            Case "char", "varchar" : Return "s"c
            Case "date", "time", "datetime", "smalldatetime", "datetime2" : Return "t"c
            Case "varbinary" : Return "x"c
        End Select
        Return "i"c
    End Function

    Function Rank() As Integer
        Return Array.IndexOf({"bit", "tinyint", "smallint", "int", "bigint", "decimal", "real", "float", "time", "date", "smalldatetime", "datetime", "datetime2"}, N)
    End Function

    Public Overrides Function ToString() As String
        If N = "decimal" Then Return "decimal(" & L & "," & S & ")"
        If N = "char" OrElse N = "varchar" OrElse N = "varbinary" Then Return N & "(" & If(L < 0, "max", CStr(L)) & ")"
        Return N
    End Function
End Class

' K: w word, q quoted name, s string, n number, p @parameter, o operator
Class Tok
    Public K As Char, T As String, U As String, P As Integer, E As Integer
    Sub New(k As Char, t As String, Optional u As String = Nothing)
        Me.K = k : Me.T = t : Me.U = If(u, t.ToLowerInvariant())
    End Sub
End Class

Module Lexer
    Function Lex(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok), i = 0, n = sql.Length
        While i < n
            Dim c = sql(i), nx = If(i + 1 < n, sql(i + 1), ChrW(0)), j = i + 1
            If Char.IsWhiteSpace(c) Then
                i += 1 : Continue While
            ElseIf c = "-"c AndAlso nx = "-"c Then
                While j < n AndAlso sql(j) <> vbLf : j += 1 : End While
            ElseIf c = "/"c AndAlso nx = "*"c Then
                j = sql.IndexOf("*/", i + 2)
                j = If(j < 0, n, j + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                Dim st = If(c = "'"c, i, i + 1)
                j = st + 1
                Do
                    While j < n AndAlso sql(j) <> "'"c : j += 1 : End While
                    If j + 1 < n AndAlso sql(j + 1) = "'"c Then j += 2 Else Exit Do
                Loop
                j = Math.Min(j + 1, n)
                r.Add(New Tok("s"c, sql.Substring(st, j - st)))
            ElseIf c = "["c OrElse c = """"c Then
                Dim cl = If(c = "["c, "]"c, """"c)
                While j < n AndAlso sql(j) <> cl : j += 1 : End While
                Dim nm = sql.Substring(i + 1, Math.Max(0, Math.Min(j, n) - i - 1))
                j = Math.Min(j + 1, n)
                r.Add(New Tok("q"c, "[" & nm & "]", nm.ToLowerInvariant()))
            ElseIf c = "0"c AndAlso (nx = "x"c OrElse nx = "X"c) Then
                j = i + 2
                While j < n AndAlso Uri.IsHexDigit(sql(j)) : j += 1 : End While
                Dim h = sql.Substring(i + 2, j - i - 2)
                r.Add(New Tok("n"c, "X'" & If(h.Length Mod 2 = 1, "0", "") & h & "'"))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c OrElse ((sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c)))
                    If sql(j) = "e"c OrElse sql(j) = "E"c Then j += 1
                    j += 1
                End While
                r.Add(New Tok("n"c, sql.Substring(i, j - i)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c OrElse sql(j) = "@"c) : j += 1 : End While
                r.Add(New Tok(If(c = "@"c, "p"c, "w"c), sql.Substring(i, j - i)))
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If {"<=", ">=", "<>", "!=", "!<", "!>", "||"}.Contains(two) Then j = i + 2
                r.Add(New Tok("o"c, sql.Substring(i, j - i)))
            End If
            If r.Count > 0 AndAlso r(r.Count - 1).E = 0 Then r(r.Count - 1).P = i : r(r.Count - 1).E = j
            i = j
        End While
        Return r
    End Function
End Module

' One statement's tokens, with the marks that turn them into SQLite text and the types of its expressions.
Class Translation
    Public T As List(Of Tok)
    Public Match As Integer()
    Public Skip As Boolean(), Pre As String(), Post As String(), Rep As String(), Jmp As Integer()
    ReadOnly Lim As New Dictionary(Of Integer, List(Of Integer()))
    Public Scope As New List(Of Object())
    ReadOnly Sch As Dictionary(Of String, List(Of String()))
    ReadOnly Pars As Dictionary(Of String, Object())
    Public Const NowSql = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"
    Shared ReadOnly Kw As New HashSet(Of String)({"where", "inner", "left", "right", "full", "outer", "cross", "join", "on", "group", "order", "having", "union", "set", "values", "select", "from", "with", "as", "and", "or", "not", "into", "except", "intersect", "default", "output", "end", "else", "when", "then", "limit", "is", "in", "like", "between", "exists", "case", "null", "by", "asc", "desc", "top", "distinct", "all"})

    Sub New(toks As List(Of Tok), sch As Dictionary(Of String, List(Of String())), pars As Dictionary(Of String, Object()))
        T = toks : Me.Sch = sch : Me.Pars = pars
        Dim n = T.Count
        ReDim Match(n - 1), Skip(n - 1), Pre(n - 1), Post(n - 1), Rep(n - 1), Jmp(n - 1)
        Dim st As New Stack(Of Integer)
        For i = 0 To n - 1
            Match(i) = -1
            Dim u = T(i).U
            If T(i).T = "(" OrElse (T(i).K = "w"c AndAlso u = "case") Then
                st.Push(i)
            ElseIf (T(i).T = ")" OrElse (T(i).K = "w"c AndAlso u = "end")) AndAlso st.Count > 0 AndAlso (T(st.Peek()).T = "(") = (T(i).T = ")") Then
                Match(i) = st.Peek() : Match(st.Pop()) = i
            End If
        Next
        Dim lastKw = "", depth = 0
        For i = 0 To n - 1
            Dim tk = T(i), u = tk.U, nx = If(i + 1 < n, T(i + 1).U, "")
            If tk.T = "(" Then depth += 1
            If tk.T = ")" Then depth -= 1
            If u = "dbo" AndAlso nx = "." AndAlso (tk.K = "w"c OrElse tk.K = "q"c) Then
                Skip(i) = True : Skip(i + 1) = True
                If i >= 2 AndAlso T(i - 1).T = "." AndAlso T(i - 2).K <> "o"c Then Skip(i - 1) = True : Skip(i - 2) = True
            End If
            If tk.K = "w"c Then
                If {"from", "where", "select", "on", "group", "order", "set", "values", "having"}.Contains(u) Then lastKw = u
                If nx = "." AndAlso i + 2 < n AndAlso T(i + 2).T = "." Then
                    Skip(i) = True : Skip(i + 1) = True : Skip(i + 2) = True
                ElseIf u = "collate" AndAlso i + 1 < n Then
                    Skip(i) = True : Skip(i + 1) = True
                ElseIf u = "select" AndAlso i + 1 < n Then
                    Dim j = i + 1
                    If T(j).U = "distinct" OrElse T(j).U = "all" Then j += 1
                    If j < n - 1 AndAlso T(j).U = "top" Then
                        Dim a = j + 1, b = j + 1
                        Jmp(j) = b
                        If T(a).T = "(" Then Jmp(j) = Match(a) : b = Match(a) - 1 : a += 1
                        If IsWord(Jmp(j) + 1, "percent") Then Jmp(j) += 1
                        Dim e = i, d = 0
                        While e + 1 < n AndAlso Not (T(e + 1).T = ")" AndAlso d = 0) AndAlso T(e + 1).T <> ";"
                            e += 1
                            If T(e).T = "(" Then d += 1
                            If T(e).T = ")" Then d -= 1
                        End While
                        If Not Lim.ContainsKey(e) Then Lim(e) = New List(Of Integer())
                        Lim(e).Add({a, b})
                    End If
                    ' a select item alias = expression is the expression AS alias
                    For Each it In Items(i)
                        If it(1) > it(0) + 1 AndAlso T(it(0) + 1).T = "=" AndAlso (T(it(0)).K = "w"c OrElse T(it(0)).K = "q"c) Then
                            Skip(it(0)) = True : Skip(it(0) + 1) = True : Post(it(1)) &= "AS " & T(it(0)).T
                        End If
                    Next
                ElseIf u = "order" AndAlso nx = "by" Then
                    OrderBy(i)
                ElseIf (u = "sys" AndAlso nx = ".") OrElse u = "sysobjects" Then
                    Dim what = If(u = "sys", If(i + 2 < n, T(i + 2).U, ""), "objects")
                    If u = "sys" Then Skip(i + 1) = True : Skip(i + 2) = True
                    If what = "databases" Then
                        Rep(i) = "(" & String.Join(" UNION ALL ", DbList().Select(Function(x, k) "SELECT '" & x & "' COLLATE NOCASE AS name, " & (k + 1) & " AS database_id")) & ")"
                    Else
                        Rep(i) = "(SELECT name COLLATE NOCASE AS name, 'U' AS xtype, 'U' AS type, rootpage AS id FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite%' AND name NOT LIKE '\_\_%' ESCAPE '\')"
                    End If
                End If
            End If
            Dim pv = If(i > 0, T(i - 1).U, "")
            If (tk.K = "w"c OrElse tk.K = "q"c) AndAlso Sch.ContainsKey(u) AndAlso (nx <> "(" OrElse pv = "into") AndAlso nx <> "." AndAlso
                    ({"from", "join", "into", "update", "table"}.Contains(pv) OrElse ((pv = "," OrElse pv = "(") AndAlso lastKw = "from")) Then
                Dim al = u
                If nx = "as" AndAlso i + 2 < n Then al = T(i + 2).U Else If i + 1 < n AndAlso (T(i + 1).K = "w"c OrElse T(i + 1).K = "q"c) AndAlso Not Kw.Contains(nx) AndAlso pv <> "table" Then al = nx
                Scope.Add({al, u, depth, True})
                If al <> u Then Scope.Add({u, u, depth, False})
                ' a table hint, with (updlock, holdlock), only locks: SQLite's one writer needs none
                If nx = "with" AndAlso i + 2 < n AndAlso T(i + 2).T = "(" AndAlso Match(i + 2) > 0 Then
                    For k = i + 1 To Match(i + 2) : Skip(k) = True : Next
                End If
            End If
        Next
        If Scope.Count > 0 Then MarkComparisons()
    End Sub

    ' a string compared with a date/time or a number is read as that type, as SQL Server converts it
    Sub MarkComparisons()
        For i = 1 To T.Count - 2
            If T(i).K = "o"c AndAlso Not Skip(i) AndAlso {"=", "<>", "!=", "<", ">", "<=", ">="}.Contains(T(i).T) Then
                Dim a = OpStart(i - 1), b = OpEnd(i + 1)
                If T(i).T = "=" AndAlso IsWord(0, "update") AndAlso a > 0 AndAlso (T(a - 1).T = "," OrElse IsWord(a - 1, "set")) Then Continue For
                DateSide(a, i - 1, i + 1, b)
                DateSide(i + 1, b, a, i - 1)
            ElseIf IsWord(i, "between") Then
                Dim a = OpStart(i - 1), e1 = OpEnd(i + 1)
                If Not IsWord(e1 + 1, "and") Then Continue For
                DateSide(a, i - 1, i + 1, e1)
                DateSide(a, i - 1, e1 + 2, OpEnd(e1 + 2))
            End If
        Next
    End Sub

    Sub DateSide(a As Integer, b As Integer, c As Integer, d As Integer)
        Dim x = TypeOf_(a, b)
        If x Is Nothing OrElse x.Fam() = "s"c OrElse x.Fam() = "x"c Then Return
        Dim y = TypeOf_(c, d)
        If y IsNot Nothing AndAlso y.Fam() = "s"c Then Wrap(c, d, x)
    End Sub

    ' ORDER BY name, where name is the implicit name of a select item t.name: SQL Server takes the item, SQLite would find the name ambiguous
    Sub OrderBy(o As Integer)
        Dim s = o - 1, d = 0
        While s >= 0 AndAlso Not (d = 0 AndAlso IsWord(s, "select"))
            If T(s).T = ")" Then d += 1
            If T(s).T = "(" Then d -= 1
            If d < 0 Then Return
            s -= 1
        End While
        If s < 0 Then Return
        Dim its = Items(s), k = o + 2
        While k < T.Count AndAlso (T(k).K = "w"c OrElse T(k).K = "q"c) AndAlso Not Kw.Contains(T(k).U)
            If k + 1 >= T.Count OrElse T(k + 1).T <> "." Then
                For Each it In its
                    If it(1) = it(0) + 2 AndAlso T(it(0) + 1).T = "." AndAlso T(it(1)).U = T(k).U Then Rep(k) = T(it(0)).T & "." & T(it(1)).T
                Next
            End If
            While k < T.Count AndAlso T(k).T <> "," AndAlso T(k).T <> ")" : k += 1 : End While
            If k >= T.Count OrElse T(k).T = ")" Then Return
            k += 1
        End While
    End Sub

    Function IsWord(i As Integer, ParamArray w As String()) As Boolean
        Return i >= 0 AndAlso i < T.Count AndAlso T(i).K = "w"c AndAlso w.Contains(T(i).U)
    End Function

    ' indexes of the commas at depth 0 that split [a..b]
    Function Split(a As Integer, b As Integer, Optional sep As String = ",") As List(Of Integer())
        Dim r As New List(Of Integer()), s = a, i = a
        While i <= b
            If Match(i) > i Then
                i = Match(i)
            ElseIf T(i).T = sep OrElse (T(i).K = "w"c AndAlso T(i).U = sep) Then
                r.Add({s, i - 1}) : s = i + 1
            End If
            i += 1
        End While
        r.Add({s, b})
        Return r
    End Function

    Function Find(a As Integer, b As Integer, ParamArray w As String()) As Integer
        Dim i = a
        While i <= b
            If Match(i) > i Then i = Match(i) Else If T(i).K = "w"c AndAlso w.Contains(T(i).U) Then Return i
            i += 1
        End While
        Return -1
    End Function

    Function Txt(a As Integer, b As Integer) As String
        Dim s As New StringBuilder
        For i = a To b : s.Append(T(i).T) : Next
        Return s.ToString()
    End Function

    Function Sql() As String
        Return Sql(0, T.Count - 1)
    End Function

    ' the SQLite text of tokens a..b
    Function Sql(a As Integer, b As Integer) As String
        Dim s As New StringBuilder, i = a, dot = True
        While i <= b
            Dim tk = T(i), txt As String = Nothing, last = i
            If Jmp(i) > 0 Then
                last = Jmp(i)
            ElseIf Rep(i) IsNot Nothing Then
                txt = Rep(i)
            ElseIf Not Skip(i) Then
                txt = tk.T
                If tk.K = "p"c Then txt = If(tk.U = "@@identity", "last_insert_rowid()", tk.U)
                If tk.K = "w"c AndAlso i + 1 <= b AndAlso T(i + 1).T = "(" AndAlso Match(i + 1) > 0 Then
                    Dim e = Match(i + 1), ar = Split(i + 2, e - 1), f = Fn(tk.U, ar, i + 1)
                    If f IsNot Nothing Then txt = f : last = e
                ElseIf tk.K = "w"c AndAlso (tk.U = "current_timestamp" OrElse tk.U = "getdate") Then
                    txt = NowSql
                ElseIf tk.T = "+" AndAlso i > a AndAlso Concat(i) Then
                    txt = "||"
                End If
            End If
            If Pre(i) IsNot Nothing Then s.Append(" ").Append(Pre(i))
            If txt IsNot Nothing Then
                If Not dot AndAlso tk.T <> "." Then s.Append(" ")
                s.Append(txt)
                dot = tk.T = "."
            End If
            For k = i To last
                If Post(k) IsNot Nothing Then s.Append(" ").Append(Post(k))
                If Lim.ContainsKey(k) Then
                    For Each l In Lim(k) : s.Append(" LIMIT (").Append(Sql(l(0), l(1))).Append(")") : Next
                End If
            Next
            i = last + 1
        End While
        Return s.ToString()
    End Function

    Function Arg(ar As List(Of Integer()), k As Integer) As String
        Return If(k < ar.Count AndAlso ar(k)(0) <= ar(k)(1), Sql(ar(k)(0), ar(k)(1)), "NULL")
    End Function

    Function Fn(name As String, ar As List(Of Integer()), p As Integer) As String
        Select Case name
            Case "isnull" : Return "ifnull(" & Arg(ar, 0) & "," & Arg(ar, 1) & ")"
            Case "getdate", "sysdatetime", "getutcdate" : Return NowSql
            Case "len" : Return "length(rtrim(" & Arg(ar, 0) & "))"
            Case "substring" : Return "substr(" & Arg(ar, 0) & "," & Arg(ar, 1) & "," & Arg(ar, 2) & ")"
            Case "charindex" : Return "instr(" & Arg(ar, 1) & "," & Arg(ar, 0) & ")"
            Case "left" : Return "substr(" & Arg(ar, 0) & ",1," & Arg(ar, 1) & ")"
            Case "right" : Return "substr(" & Arg(ar, 0) & ",-(" & Arg(ar, 1) & "))"
            Case "year", "month", "day" : Return "t_fn('dp','" & name & "'," & Arg(ar, 0) & ")"
            Case "datepart" : Return "t_fn('dp','" & T(ar(0)(0)).U & "'," & Arg(ar, 1) & ")"
            Case "dateadd" : Return "t_fn('da','" & T(ar(0)(0)).U & "'," & Arg(ar, 1) & "," & Arg(ar, 2) & ")"
            Case "datediff" : Return "t_fn('dd','" & T(ar(0)(0)).U & "'," & Arg(ar, 1) & "," & Arg(ar, 2) & ")"
            Case "count_big" : Return "count(" & Arg(ar, 0) & ")"
            Case "scope_identity" : Return "last_insert_rowid()"
            Case "newid" : Return "upper(hex(randomblob(16)))"
            Case "db_name" : Return "'" & DbName & "'"
            Case "cast"
                Dim x = Find(ar(0)(0), ar(0)(1), "as")
                If x < 0 Then Return Nothing
                Return "t_fn('cv'," & Sql(ar(0)(0), x - 1) & ",'" & Txt(x + 1, ar(0)(1)) & "')"
            Case "convert"
                Dim ty = Txt(ar(0)(0), ar(0)(1))
                If ar.Count > 2 AndAlso TType.Parse(ty) IsNot Nothing AndAlso TType.Parse(ty).Fam() = "s"c Then Return "t_fn('fmt'," & Arg(ar, 1) & "," & Arg(ar, 2) & ",'" & ty & "')"
                Return "t_fn('cv'," & Arg(ar, 1) & ",'" & ty & "')"
        End Select
        Return Nothing
    End Function

    ' the operand that ends at i (start index) or starts at i (end index)
    Function OpStart(i As Integer) As Integer
        If i < 0 Then Return 0
        If Match(i) >= 0 AndAlso Match(i) < i Then
            i = Match(i)
            If T(i).T = "(" AndAlso i > 0 AndAlso T(i - 1).K = "w"c AndAlso (Not Kw.Contains(T(i - 1).U) OrElse IsWord(i - 1, "left", "right")) Then i -= 1
            Return i
        End If
        While i >= 2 AndAlso T(i - 1).T = "." : i -= 2 : End While
        Return i
    End Function

    Function OpEnd(i As Integer) As Integer
        If i >= T.Count Then Return T.Count - 1
        If T(i).T = "-" OrElse T(i).T = "+" Then i += 1
        If i + 1 < T.Count AndAlso T(i + 1).T = "(" AndAlso T(i).K = "w"c AndAlso Match(i + 1) > 0 Then Return Match(i + 1)
        If Match(i) > i Then Return Match(i)
        While i + 2 < T.Count AndAlso T(i + 1).T = "." : i += 2 : End While
        Return i
    End Function

    Function Concat(i As Integer) As Boolean
        Dim p = T(i - 1)
        If p.K = "o"c AndAlso p.T <> ")" Then Return False
        If p.K = "w"c AndAlso Kw.Contains(p.U) AndAlso p.U <> "end" AndAlso p.U <> "null" Then Return False
        Dim l = TypeOf_(OpStart(i - 1), i - 1), r = TypeOf_(i + 1, OpEnd(i + 1))
        Dim ls = l IsNot Nothing AndAlso l.Fam() = "s"c, rs = r IsNot Nothing AndAlso r.Fam() = "s"c
        Return (ls AndAlso (r Is Nothing OrElse rs)) OrElse (rs AndAlso l Is Nothing)
    End Function

    Function ColType(q As String, c As String) As TType
        For Each sc In Scope
            If q IsNot Nothing AndAlso sc(0) <> q Then Continue For
            Dim cols As List(Of String()) = Nothing
            If Sch.TryGetValue(sc(1), cols) Then
                For Each col In cols
                    If String.Equals(col(0), c, StringComparison.OrdinalIgnoreCase) Then Return TType.Parse(col(1))
                Next
            End If
        Next
        Return Nothing
    End Function

    Shared Function Higher(a As TType, b As TType) As TType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        Return If(b.Rank() > a.Rank(), b, a)
    End Function

    ' the T-SQL type of the expression in tokens a..b, Nothing when unknown
    Function TypeOf_(a As Integer, b As Integer) As TType
        If a > b OrElse a < 0 OrElse b >= T.Count Then Return Nothing
        While T(a).T = "(" AndAlso Match(a) = b
            a += 1 : b -= 1
            If IsWord(a, "select") Then Return SelType(a, 0)
        End While
        Dim parts As New List(Of Integer()), ops As New List(Of String), s = a, i = a
        While i <= b
            If Match(i) > i Then
                i = Match(i)
            ElseIf i > s AndAlso {"+", "-", "*", "/", "%", "||"}.Contains(T(i).T) AndAlso Not (T(i - 1).K = "o"c AndAlso T(i - 1).T <> ")") Then
                parts.Add({s, i - 1}) : ops.Add(T(i).T) : s = i + 1
            End If
            i += 1
        End While
        If parts.Count > 0 Then
            parts.Add({s, b})
            Dim ts = parts.Select(Function(p) TypeOf_(p(0), p(1))).ToList()
            If ops.Contains("||") OrElse (ops.Contains("+") AndAlso ts.Any(Function(x) x IsNot Nothing AndAlso x.Fam() = "s"c) AndAlso ts.All(Function(x) x Is Nothing OrElse x.Fam() = "s"c)) Then Return New TType("varchar", 8000)
            If ops.Contains("%") Then Return New TType("int")
            Dim r As TType = Nothing
            For k = 0 To ts.Count - 1
                If ts(k) Is Nothing Then Return Nothing
                If ts(k).Fam() = "s"c Then Return Nothing
                If r IsNot Nothing AndAlso r.N = "decimal" AndAlso ts(k).N = "decimal" Then
                    r = New TType("decimal", 38, Math.Min(12, If(ops(k - 1) = "*", r.S + ts(k).S, If(ops(k - 1) = "/", Math.Max(6, r.S + ts(k).L + 1), Math.Max(r.S, ts(k).S)))))
                Else
                    r = Higher(r, ts(k))
                    If r.N = "decimal" AndAlso k > 0 AndAlso ops(k - 1) = "/" Then r = New TType("decimal", 38, Math.Max(6, r.S))
                End If
            Next
            If r IsNot Nothing AndAlso r.Fam() = "t"c AndAlso r.N <> "time" Then r = New TType("datetime")
            Return r
        End If
        Dim tk = T(a)
        If tk.T = "-" OrElse tk.T = "+" Then Return TypeOf_(a + 1, b)
        If a = b Then
            Select Case tk.K
                Case "n"c
                    If tk.T.StartsWith("X'") Then Return New TType("varbinary", -1)
                    If tk.U.Contains("e") Then Return New TType("float")
                    If tk.T.Contains(".") Then Return New TType("decimal", Math.Max(tk.T.Length - tk.T.IndexOf("."c), tk.T.Replace(".", "").TrimStart("0"c).Length), tk.T.Length - tk.T.IndexOf("."c) - 1)
                    Dim v As Long
                    If Long.TryParse(tk.T, v) Then Return New TType(If(v > Integer.MaxValue, "bigint", "int"))
                    Return New TType("decimal", 38, 0)
                Case "s"c : Return New TType("varchar", Math.Max(1, tk.T.Length - 2))
                Case "p"c
                    Dim pv As Object() = Nothing
                    If Pars IsNot Nothing AndAlso Pars.TryGetValue(tk.U, pv) Then Return TType.Parse(CStr(pv(1)))
                    Return If(tk.U = "@@identity", New TType("decimal", 38, 0), Nothing)
                Case "w"c, "q"c
                    If tk.U = "current_timestamp" Then Return New TType("datetime")
                    Return ColType(Nothing, tk.U)
            End Select
            Return Nothing
        End If
        If (tk.K = "w"c OrElse tk.K = "q"c) AndAlso b = a + 2 AndAlso T(a + 1).T = "." Then Return ColType(tk.U, T(b).U)
        If tk.K = "w"c AndAlso tk.U = "case" AndAlso Match(a) = b Then
            Dim r As TType = Nothing, k = a + 1
            While k < b
                If Match(k) > k Then
                    k = Match(k)
                ElseIf IsWord(k, "then", "else") Then
                    Dim e = k + 1
                    While e < b AndAlso Not IsWord(e, "when", "else") : e = If(Match(e) > e, Match(e), e) + 1 : End While
                    r = Higher(r, TypeOf_(k + 1, e - 1))
                    k = e - 1
                End If
                k += 1
            End While
            Return r
        End If
        If tk.K = "w"c AndAlso T(a + 1).T = "(" AndAlso Match(a + 1) = b Then
            Dim ar = Split(a + 2, b - 1), a0 = TypeOf_(ar(0)(0), ar(0)(1))
            Select Case tk.U
                Case "count", "year", "month", "day", "datepart", "len", "charindex", "datediff" : Return New TType("int")
                Case "count_big", "row_number", "rank", "dense_rank", "ntile" : Return New TType("bigint")
                Case "sum", "avg"
                    If a0 Is Nothing Then Return Nothing
                    If a0.N = "decimal" Then Return New TType("decimal", 38, If(tk.U = "avg", Math.Max(6, a0.S), a0.S))
                    If a0.Fam() = "i"c AndAlso a0.N <> "bigint" Then Return New TType("int")
                    Return a0
                Case "min", "max", "abs", "round", "ceiling", "floor", "nullif", "isnull", "coalesce", "ifnull"
                    Return If(a0, If(ar.Count > 1, TypeOf_(ar(1)(0), ar(1)(1)), Nothing))
                Case "iif"
                    If ar.Count < 3 Then Return Nothing
                    Return Higher(TypeOf_(ar(1)(0), ar(1)(1)), TypeOf_(ar(2)(0), ar(2)(1)))
                Case "cast"
                    Dim x = Find(a + 2, b - 1, "as")
                    Return If(x < 0, Nothing, TType.Parse(Txt(x + 1, b - 1)))
                Case "convert" : Return TType.Parse(Txt(ar(0)(0), ar(0)(1)))
                Case "getdate", "sysdatetime", "getutcdate" : Return New TType("datetime")
                Case "dateadd"
                    Dim x = If(ar.Count > 2, TypeOf_(ar(2)(0), ar(2)(1)), Nothing)
                    Return If(x IsNot Nothing AndAlso x.Fam() = "t"c, x, New TType("datetime"))
                Case "upper", "lower", "ltrim", "rtrim", "trim", "substring", "left", "right", "replace", "replicate", "reverse"
                    Return If(a0 IsNot Nothing AndAlso a0.Fam() = "s"c, a0, New TType("varchar", 4000))
                Case "str", "space", "concat", "newid", "db_name" : Return New TType("varchar", 128)
                Case "scope_identity" : Return New TType("decimal", 38, 0)
            End Select
            Return Nothing
        End If
        If tk.K = "w"c AndAlso b > a AndAlso IsWord(a + 1, "over") Then Return TypeOf_(a, a + 2)
        If tk.K = "w"c AndAlso T(a + 1).T = "(" AndAlso Match(a + 1) < b AndAlso IsWord(Match(a + 1) + 1, "over") Then Return TypeOf_(a, Match(a + 1))
        Return Nothing
    End Function

    ' select-list items of the SELECT at index s: {start, end}
    Function Items(s As Integer) As List(Of Integer())
        Dim a = s + 1
        While a < T.Count AndAlso (Jmp(a) > 0 OrElse IsWord(a, "distinct", "all")) : a = Math.Max(a, Jmp(a)) + 1 : End While
        Dim b = a
        While b < T.Count AndAlso Not (T(b).T = ")" AndAlso Match(b) < a) AndAlso Not IsWord(b, "from", "into", "union", "where", "group", "order", "having", "except", "intersect") AndAlso T(b).T <> ";"
            b = If(Match(b) > b, Match(b), b) + 1
        End While
        Return If(b > a, Split(a, b - 1), New List(Of Integer()))
    End Function

    ' the expression part of a select item (without its alias)
    Function ItemExpr(it As Integer()) As Integer()
        Dim a = it(0), b = it(1)
        If b > a + 1 AndAlso T(a + 1).T = "=" AndAlso (T(a).K = "w"c OrElse T(a).K = "q"c) Then Return {a + 2, b}
        If b > a AndAlso IsWord(b - 1, "as") Then Return {a, b - 2}
        If b > a AndAlso (T(b).K = "w"c OrElse T(b).K = "q"c OrElse T(b).K = "s"c) AndAlso T(b - 1).T <> "." AndAlso T(b).U <> "end" AndAlso
                (T(b - 1).K <> "o"c OrElse T(b - 1).T = ")") AndAlso Not (T(b - 1).K = "w"c AndAlso Kw.Contains(T(b - 1).U) AndAlso T(b - 1).U <> "end" AndAlso T(b - 1).U <> "null") Then Return {a, b - 1}
        Return {a, b}
    End Function

    ' the type of the first column (k = 0) of the SELECT at index s
    Function SelType(s As Integer, k As Integer) As TType
        Dim its = Items(s)
        If k >= its.Count Then Return Nothing
        Dim e = ItemExpr(its(k))
        Return TypeOf_(e(0), e(1))
    End Function

    ' the static types of the result columns of this SELECT statement (Nothing for unknown ones), or Nothing when they can't be lined up
    Public Anon As New List(Of Integer), DbName As String

    Function ResultTypes() As List(Of TType)
        Dim s = 0
        While s < T.Count AndAlso Not IsWord(s, "select") : s += 1 : End While
        If s >= T.Count Then Return Nothing
        Dim r As New List(Of TType)
        For Each it In Items(s)
            If T(it(1)).T = "*" Then
                Dim q = If(it(1) > it(0), T(it(0)).U, Nothing)
                For Each sc In Scope
                    If CInt(sc(2)) <> 0 OrElse Not CBool(sc(3)) OrElse (q IsNot Nothing AndAlso sc(0) <> q) Then Continue For
                    For Each c In Sch(sc(1)) : r.Add(TType.Parse(c(1))) : Next
                Next
            Else
                Dim e = ItemExpr(it)
                r.Add(TypeOf_(e(0), e(1)))
                Dim colRef = (e(0) = e(1) AndAlso (T(e(0)).K = "w"c OrElse T(e(0)).K = "q"c) AndAlso T(e(0)).U <> "null") OrElse (e(1) = e(0) + 2 AndAlso T(e(0) + 1).T = ".")
                If e(0) = it(0) AndAlso e(1) = it(1) AndAlso Not colRef Then Anon.Add(r.Count - 1)
            End If
        Next
        Return r
    End Function

    ' wrap the expression a..b so that SQLite stores it as T-SQL type ty would hold it
    Sub Wrap(a As Integer, b As Integer, ty As TType)
        If ty Is Nothing OrElse a > b OrElse ty.Fam() = "s"c OrElse ty.Fam() = "x"c OrElse T(b).T = "*" Then Return
        Pre(a) = "t_fn('cv'," & Pre(a)
        Post(b) = Post(b) & ",'" & ty.ToString() & "')"
    End Sub

    ' INSERT ... VALUES/SELECT and UPDATE ... SET: convert the values to the target columns' types; give INSERT without columns its column list
    Sub MarkAssignments()
        If T.Count < 3 Then Return
        If IsWord(0, "insert") Then
            Dim i = If(IsWord(1, "into"), 2, 1), tb = T(i).U, cols As New List(Of String)
            If Not Sch.ContainsKey(tb) Then Return
            i += 1
            If T(i).T = "(" AndAlso Not IsWord(i + 1, "select") Then
                For Each c In Split(i + 1, Match(i) - 1) : cols.Add(T(c(0)).U) : Next
                i = Match(i) + 1
            Else
                cols = Sch(tb).Where(Function(c) c(1) <> "INTEGER").Select(Function(c) c(0)).ToList()
                Pre(i) = "(" & String.Join(",", cols.Select(Function(c) "[" & c & "]")) & ")"
            End If
            Dim rows As New List(Of List(Of Integer()))
            If IsWord(i, "values") Then
                i += 1
                While i < T.Count AndAlso T(i).T = "(" AndAlso Match(i) > i
                    rows.Add(Split(i + 1, Match(i) - 1))
                    i = Match(i) + 1
                    If i < T.Count AndAlso T(i).T = "," Then i += 1
                End While
            ElseIf IsWord(i, "select") Then
                rows.Add(Items(i).Select(Function(x) ItemExpr(x)).ToList())
            End If
            For Each rw In rows
                For k = 0 To Math.Min(rw.Count, cols.Count) - 1
                    Wrap(rw(k)(0), rw(k)(1), ColType(tb, cols(k)))
                Next
            Next
        ElseIf IsWord(0, "update") Then
            Dim s = Find(1, T.Count - 1, "set")
            If s < 0 Then Return
            Dim e = Find(s + 1, T.Count - 1, "from", "where")
            For Each asg In Split(s + 1, If(e < 0, T.Count - 1, e - 1))
                If asg(1) < asg(0) + 2 Then Continue For
                Dim eq = asg(0) + 1, q As String = Nothing
                If T(eq).T = "." Then q = T(asg(0)).U : eq += 2
                If T(eq).T = "=" Then Wrap(eq + 1, asg(1), ColType(q, T(eq - 1).U))
            Next
        End If
    End Sub

    ' a column definition a..b of CREATE TABLE / ALTER TABLE ADD in SQLite form; dflt gets the DEFAULT expression when keepDefault is False
    Function ColDef(a As Integer, b As Integer, tablePk As Boolean, keepDefault As Boolean, ByRef dflt As String) As String
        Dim k = a + 1, ty = If(k <= b, T(k).U, "")
        k += 1
        If k <= b AndAlso T(k).T = "(" Then ty &= Txt(k, Match(k)).ToLowerInvariant() : k = Match(k) + 1
        Dim tt = TType.Parse(ty), ident = False, pk = False, notNull = False, rest As New StringBuilder
        While k <= b
            Dim u = T(k).U, e = k
            If u = "identity" Then
                ident = True
                If k < b AndAlso T(k + 1).T = "(" Then e = Match(k + 1)
            ElseIf u = "primary" Then
                pk = True : e = k + 1
            ElseIf u = "collate" OrElse u = "constraint" Then
                e = k + 1
            ElseIf u = "clustered" OrElse u = "nonclustered" OrElse u = "rowguidcol" Then
            ElseIf u = "default" Then
                e = OpEnd(k + 1)
                If keepDefault Then rest.Append(" DEFAULT (").Append(Sql(k + 1, e)).Append(")") Else dflt = Sql(k + 1, e)
            ElseIf u = "references" OrElse u = "check" OrElse u = "foreign" Then
                e = b
                rest.Append(" ").Append(Sql(k, b))
            Else
                If u = "not" AndAlso IsWord(k + 1, "null") Then notNull = True
                rest.Append(" ").Append(Sql(k, k))
            End If
            k = e + 1
        End While
        If notNull AndAlso dflt IsNot Nothing Then rest.Append(" DEFAULT (").Append(dflt).Append(")") : dflt = Nothing
        If ident AndAlso (pk OrElse Not tablePk) Then Return T(a).T & " INTEGER PRIMARY KEY AUTOINCREMENT" & rest.ToString()
        Return T(a).T & " t_" & ty.Replace("(max)", "_max") & If(pk, " PRIMARY KEY", "") & rest.ToString() & If(tt IsNot Nothing AndAlso tt.Fam() = "s"c, " COLLATE NOCASE", "")
    End Function

    Function CreateTable() As String
        Dim o = 3
        While o < T.Count AndAlso T(o).T <> "(" : o += 1 : End While
        If o >= T.Count Then Throw New SqlErr("Incorrect syntax near the table name.")
        Dim defs = Split(o + 1, Match(o) - 1).Where(Function(d) d(0) <= d(1)).ToList()
        Dim pkDef = defs.FirstOrDefault(Function(d) IsWord(d(0), "primary") OrElse (IsWord(d(0), "constraint") AndAlso IsWord(d(0) + 2, "primary")))
        Dim tablePk = pkDef IsNot Nothing
        If tablePk Then
            Dim p = pkDef(0)
            While T(p).T <> "(" : p += 1 : End While
            Dim c = T(p + 1).U
            If (Match(p) = p + 2 OrElse (Match(p) = p + 3 AndAlso IsWord(p + 2, "asc", "desc"))) AndAlso defs.Any(Function(d) T(d(0)).U = c AndAlso Find(d(0), d(1), "identity") > 0) Then defs.Remove(pkDef) : tablePk = False
        End If
        Dim r As New List(Of String)
        For Each d In defs
            If IsWord(d(0), "constraint", "primary", "foreign", "unique", "check") Then
                For k = d(0) To d(1)
                    If IsWord(k, "clustered", "nonclustered") Then Skip(k) = True
                Next
                r.Add(Sql(d(0), d(1)))
            Else
                r.Add(ColDef(d(0), d(1), tablePk, True, Nothing))
            End If
        Next
        Return "CREATE TABLE " & Sql(2, o - 1) & " (" & String.Join(", ", r) & ")"
    End Function
End Class

Class SqlErr
    Inherits Exception
    Public Num As Integer
    Sub New(msg As String, Optional n As Integer = 50000)
        MyBase.New(msg)
        Num = n
    End Sub
End Class
