' Stand-in for SQL Server: the TDS side (PRELOGIN without encryption, LOGIN7 as sa with the password given, SQL batch,
' RPC sp_executesql, transactions). Usage: SqlServer.exe <port> <datafolder> <sa password>
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Public DataDir As String, SenhaSa As String

    Sub Main(args As String())
        If args.Length < 3 Then Console.Error.WriteLine("usage: SqlServer.exe <port> <datafolder> <sa password>") : Environment.Exit(2)
        DataDir = Path.GetFullPath(args(1))
        SenhaSa = args(2)
        Directory.CreateDirectory(DataDir)
        Engine.Init()
        Dim l As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        l.Start()
        Console.WriteLine("SqlServer stand-in listening on 127.0.0.1:" & args(0) & ", data in " & DataDir)
        Dim b As New Thread(Sub() Browser(CInt(args(0))))
        b.IsBackground = True
        b.Start()
        Do
            Dim c = l.AcceptTcpClient()
            Dim t As New Thread(AddressOf New Conn(c).Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    ' SQL Browser (UDP 1434): any instance name asked for (Data Source=host\NAME) is told this listener's port
    Sub Browser(port As Integer)
        Try
            Dim u As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
            Do
                Dim ep As IPEndPoint = Nothing, q = u.Receive(ep)
                If q.Length = 0 OrElse q(0) < 2 OrElse q(0) > 4 Then Continue Do
                Dim inst = If(q(0) = 4, Encoding.ASCII.GetString(q, 1, q.Length - 1).TrimEnd(ChrW(0)), "MSSQLSERVER")
                Dim r = Encoding.ASCII.GetBytes("ServerName;" & Environment.MachineName & ";InstanceName;" & inst & ";IsClustered;No;Version;15.0.2000.5;tcp;" & port & ";;")
                u.Send(New Byte() {5, CByte(r.Length And 255), CByte(r.Length >> 8)}.Concat(r).ToArray(), r.Length + 3, ep)
            Loop
        Catch ex As SocketException
            Console.Error.WriteLine("SQL Browser not started (UDP 1434): " & ex.Message)
        End Try
    End Sub
End Module

Class Conn
    ReadOnly cl As TcpClient, ns As NetworkStream
    ReadOnly reply As New MemoryStream
    ReadOnly w As New BinaryWriter(reply, Encoding.Unicode)
    Dim packetSize As Integer = 4096
    Public Ses As Session
    Public InProc As Boolean

    Sub New(c As TcpClient)
        cl = c : ns = c.GetStream() : c.NoDelay = True
    End Sub

    Sub Run()
        Try
            Do
                Dim typ, st As Integer
                Dim m = ReadMsg(typ, st)
                If m Is Nothing Then Exit Do
                Dim r As New BinaryReader(New MemoryStream(m), Encoding.Unicode)
                Try
                    If (st And &H18) <> 0 AndAlso Ses IsNot Nothing Then Ses.Reset() : EnvBytes(18, {}, {})
                    Select Case typ
                        Case &H12 : PreLogin()
                        Case &H10 : Login(r)
                        Case 1
                            SkipHeaders(r)
                            InProc = False
                            Ses.Execute(Encoding.Unicode.GetString(m, CInt(r.BaseStream.Position), m.Length - CInt(r.BaseStream.Position)), Nothing, Me)
                        Case 3 : Rpc(r)
                        Case &HE : TransactionManager(r)
                        Case 6 : Done(&H20, 0, 0, &HFD)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    reply.SetLength(0)
                    ErrorTok(50000, ex.Message, 16)
                    Done(2, 0, 0, &HFD)
                End Try
                Flush()
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            If Ses IsNot Nothing Then Ses.Close()
            cl.Close()
        End Try
    End Sub

    Function ReadFull(b As Byte(), n As Integer) As Boolean
        Dim k = 0
        While k < n
            Dim r = ns.Read(b, k, n - k)
            If r <= 0 Then Return False
            k += r
        End While
        Return True
    End Function

    Function ReadMsg(ByRef typ As Integer, ByRef st As Integer) As Byte()
        Dim ms As New MemoryStream, h(7) As Byte, first = True
        Do
            If Not ReadFull(h, 8) Then Return Nothing
            If first Then typ = h(0) : st = h(1) : first = False
            Dim b(h(2) * 256 + h(3) - 9) As Byte
            If Not ReadFull(b, b.Length) Then Return Nothing
            ms.Write(b, 0, b.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Sub Flush()
        Dim d = reply.ToArray(), p = 0, id = 1
        Do
            Dim n = Math.Min(packetSize - 8, d.Length - p), last = p + n >= d.Length
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id And 255), 0}
            ns.Write(h, 0, 8)
            ns.Write(d, p, n)
            p += n : id += 1
        Loop Until p >= d.Length
        reply.SetLength(0)
    End Sub

    Sub PreLogin()
        Dim opts = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim off = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            w.Write(CByte(i)) : w.Write(CByte(off >> 8)) : w.Write(CByte(off And 255)) : w.Write(CByte(0)) : w.Write(CByte(opts(i).Length))
            off += opts(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each b In opts : w.Write(b) : Next
    End Sub

    Shared Function LStr(m As Byte(), at As Integer) As String
        Dim off = BitConverter.ToUInt16(m, at), n = BitConverter.ToUInt16(m, at + 2)
        Return Encoding.Unicode.GetString(m, off, n * 2)
    End Function

    Sub Login(r As BinaryReader)
        Dim m = CType(r.BaseStream, MemoryStream).ToArray()
        packetSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(m, 8)))
        Dim db = LStr(m, 68)
        If db = "" Then db = "master"
        ' The password comes with each byte's halves swapped and XORed with A5; only sa with the password given logs in.
        Dim pwStart As Integer = BitConverter.ToUInt16(m, 44)
        For i = pwStart To pwStart + BitConverter.ToUInt16(m, 46) * 2 - 1
            m(i) = CByte(((m(i) Xor &HA5) >> 4) Or ((m(i) Xor &HA5) << 4 And &HF0))
        Next
        If Not LStr(m, 40).Equals("sa", StringComparison.OrdinalIgnoreCase) OrElse LStr(m, 44) <> SenhaSa Then
            ErrorTok(18456, "Login failed for user '" & LStr(m, 40) & "'.", 14)
            Done(2, 0, 0, &HFD)
            Return
        End If
        Ses = New Session()
        Dim err = Ses.Open(db)
        If err <> "" Then
            ErrorTok(4060, err, 11)
            ErrorTok(18456, "Login failed for user '" & LStr(m, 40) & "'.", 14)
            Done(2, 0, 0, &HFD)
            Return
        End If
        EnvChange(1, Ses.Db, "master")
        EnvBytes(7, {9, 4, &HD0, 0, &H34}, {})
        w.Write(CByte(&HAD))
        Dim prog = "Microsoft SQL Server"
        w.Write(CShort(10 + prog.Length * 2)) : w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4}) : BStr(prog) : w.Write(New Byte() {15, 0, 7, 208})
        EnvChange(4, packetSize.ToString(), "4096")
        Done(0, 0, 0, &HFD)
    End Sub

    Sub SkipHeaders(r As BinaryReader)
        Dim n = r.ReadInt32()
        r.BaseStream.Position += n - 4
    End Sub

    Sub Rpc(r As BinaryReader)
        SkipHeaders(r)
        Dim nl = r.ReadUInt16(), proc As String
        If nl = &HFFFF Then proc = "#" & r.ReadUInt16() Else proc = Encoding.Unicode.GetString(r.ReadBytes(nl * 2))
        r.ReadUInt16()
        Dim sql As String = Nothing, pars As New Dictionary(Of String, Object())(StringComparer.OrdinalIgnoreCase), k = 0
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            Dim tn As String = Nothing, v = ReadValue(r, tn)
            If k = 0 Then sql = If(TypeOf v Is String, v, "") Else If k > 1 Or name <> "" Then pars(If(name.StartsWith("@"), name, "@" & name).ToLowerInvariant()) = {v, tn}
            k += 1
        End While
        InProc = True
        If proc = "#10" OrElse proc.ToLowerInvariant().EndsWith("sp_executesql") Then
            Ses.Execute(sql, pars, Me)
        Else
            ErrorTok(2812, "Could not find stored procedure '" & proc & "'.", 16)
            Done(2, 0, 0, &HFE)
        End If
    End Sub

    Sub TransactionManager(r As BinaryReader)
        SkipHeaders(r)
        Dim req = r.ReadUInt16(), err As String
        If req = 5 Then
            err = Ses.Tran("begin")
            If err = "" Then EnvBytes(8, BitConverter.GetBytes(Ses.TranId), {})
        ElseIf req = 7 OrElse req = 8 Then
            Dim id = Ses.TranId
            err = Ses.Tran(If(req = 7, "commit", "rollback"))
            If err = "" Then EnvBytes(If(req = 7, 9, 10), {}, BitConverter.GetBytes(id))
        Else
            err = ""
        End If
        If err <> "" Then ErrorTok(3902, err, 16)
        Done(If(err = "", 0, 2), 0, 0, &HFD)
    End Sub

    Function ReadValue(r As BinaryReader, ByRef tn As String) As Object
        Dim t = r.ReadByte(), n As Integer, sc As Integer
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                r.ReadByte() : n = r.ReadByte()
                If n = 0 Then tn = If(t = &H68, "bit", If(t = &H6D, "float", If(t = &H6F, "datetime", "int"))) : Return DBNull.Value
                Return Fixed(r, t, n, tn)
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3A, &H3D, &H3C, &H7A
                Return Fixed(r, t, 0, tn)
            Case &H1F : tn = "int" : Return DBNull.Value
            Case &H6A, &H6C, &H37, &H3F
                r.ReadByte()
                Dim p = r.ReadByte() : sc = r.ReadByte() : tn = "decimal(" & p & "," & sc & ")"
                n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim neg = r.ReadByte() = 0, b = r.ReadBytes(n - 1)
                Array.Resize(b, 16)
                Return New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), neg, CByte(sc))
            Case &H28
                tn = "date" : n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Return New Date(Int3(r) * TimeSpan.TicksPerDay)
            Case &H29, &H2A, &H2B
                sc = r.ReadByte() : n = r.ReadByte() : tn = If(t = &H29, "time", "datetime2")
                If n = 0 Then Return DBNull.Value
                Dim tl = If(sc <= 2, 3, If(sc <= 4, 4, 5)), b = r.ReadBytes(tl)
                Array.Resize(b, 8)
                Dim ts As New TimeSpan(BitConverter.ToInt64(b, 0) * CLng(10 ^ (7 - sc)))
                If t = &H29 Then Return ts
                Dim d = New Date(Int3(r) * TimeSpan.TicksPerDay) + ts
                If t = &H2B Then d = d.AddMinutes(r.ReadInt16()).ToLocalTime()
                Return d
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim ml = r.ReadUInt16(), uni = t = &HE7 OrElse t = &HEF, bin = t = &HA5 OrElse t = &HAD
                If Not bin Then r.ReadBytes(5)
                tn = If(bin, "varbinary(", If(uni, "nvarchar(", "varchar(")) & If(ml = &HFFFF, "max", CStr(If(uni, ml \ 2, ml))) & ")"
                Dim b As Byte()
                If ml = &HFFFF Then
                    b = Plp(r)
                Else
                    n = r.ReadUInt16()
                    b = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
                If b Is Nothing Then Return DBNull.Value
                Return If(bin, b, If(uni, Encoding.Unicode.GetString(b), CObj(Cp.GetString(b))))
            Case &H22, &H23, &H63
                r.ReadInt32()
                If t <> &H22 Then r.ReadBytes(5)
                tn = If(t = &H22, "image", If(t = &H23, "text", "ntext"))
                n = r.ReadInt32()
                If n = -1 Then Return DBNull.Value
                Dim b = r.ReadBytes(n)
                Return If(t = &H22, b, If(t = &H63, Encoding.Unicode.GetString(b), CObj(Cp.GetString(b))))
        End Select
        Throw New NotSupportedException("parameter type 0x" & Hex(t))
    End Function

    Shared Function Int3(r As BinaryReader) As Integer
        Dim b = r.ReadBytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Shared Function Plp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim c = r.ReadInt32()
            If c = 0 Then Return ms.ToArray()
            ms.Write(r.ReadBytes(c), 0, c)
        Loop
    End Function

    Function Fixed(r As BinaryReader, t As Integer, n As Integer, ByRef tn As String) As Object
        Select Case t
            Case &H30 : tn = "tinyint" : Return CLng(r.ReadByte())
            Case &H34 : tn = "smallint" : Return CLng(r.ReadInt16())
            Case &H38 : tn = "int" : Return CLng(r.ReadInt32())
            Case &H7F : tn = "bigint" : Return r.ReadInt64()
            Case &H26
                tn = If(n = 1, "tinyint", If(n = 2, "smallint", If(n = 4, "int", "bigint")))
                Return If(n = 1, CLng(r.ReadByte()), If(n = 2, CLng(r.ReadInt16()), If(n = 4, CLng(r.ReadInt32()), r.ReadInt64())))
            Case &H32, &H68 : tn = "bit" : Return r.ReadByte() <> 0
            Case &H3B : tn = "real" : Return CDbl(r.ReadSingle())
            Case &H3E : tn = "float" : Return r.ReadDouble()
            Case &H6D : tn = If(n = 4, "real", "float") : Return If(n = 4, CDbl(r.ReadSingle()), r.ReadDouble())
            Case &H3C, &H7A, &H6E
                tn = "money"
                If t = &H7A OrElse n = 4 Then Return r.ReadInt32() / 10000D
                Dim hi = r.ReadInt32(), lo = r.ReadUInt32()
                Return ((CLng(hi) << 32) Or lo) / 10000D
            Case &H3A, &H3D, &H6F
                If t = &H3A OrElse n = 4 Then
                    tn = "smalldatetime"
                    Dim dd = r.ReadUInt16()
                    Return New Date(1900, 1, 1).AddDays(dd).AddMinutes(r.ReadUInt16())
                End If
                tn = "datetime"
                Dim days = r.ReadInt32()
                Return New Date(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(r.ReadUInt32() / 0.3))
            Case &H24 : tn = "uniqueidentifier" : Return New Guid(r.ReadBytes(16)).ToString().ToUpperInvariant()
        End Select
        Throw New NotSupportedException("parameter type 0x" & Hex(t))
    End Function

    ' ---- tokens written back ----
    Sub BStr(s As String)
        w.Write(CByte(s.Length)) : w.Write(s.ToCharArray())
    End Sub

    Sub EnvChange(typ As Integer, nv As String, ov As String)
        w.Write(CByte(&HE3)) : w.Write(CShort(3 + 2 * (nv.Length + ov.Length))) : w.Write(CByte(typ)) : BStr(nv) : BStr(ov)
    End Sub

    Sub EnvBytes(typ As Integer, nv As Byte(), ov As Byte())
        w.Write(CByte(&HE3)) : w.Write(CShort(3 + nv.Length + ov.Length)) : w.Write(CByte(typ))
        w.Write(CByte(nv.Length)) : w.Write(nv) : w.Write(CByte(ov.Length)) : w.Write(ov)
    End Sub

    Sub ErrorTok(num As Integer, msg As String, cls As Integer)
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        Dim srv = "SQLSTANDIN"
        w.Write(CByte(If(cls > 10, &HAA, &HAB))) : w.Write(CShort(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + srv.Length * 2 + 1 + 4))
        w.Write(num) : w.Write(CByte(1)) : w.Write(CByte(cls))
        w.Write(CShort(msg.Length)) : w.Write(msg.ToCharArray()) : BStr(srv) : w.Write(CByte(0)) : w.Write(1)
    End Sub

    ' token: &HFD DONE, &HFE DONEPROC, &HFF DONEINPROC; status 1 more, 2 error, &H10 count
    Sub Done(status As Integer, cmd As Integer, count As Long, Optional token As Integer = 0)
        If token = 0 Then token = If(InProc, &HFF, &HFD)
        w.Write(CByte(token)) : w.Write(CShort(status)) : w.Write(CShort(cmd)) : w.Write(count)
    End Sub

    Sub EndRequest(failed As Boolean)
        If InProc Then
            w.Write(CByte(&H79)) : w.Write(If(failed, -6, 0))
            Done(If(failed, 2, 0), 0, 0, &HFE)
        Else
            Done(If(failed, 2, 0), 0, 0, &HFD)
        End If
    End Sub

    Sub ColMeta(names As String(), ts As TType())
        w.Write(CByte(&H81)) : w.Write(CShort(names.Length))
        For i = 0 To names.Length - 1
            Dim t = ts(i)
            w.Write(0) : w.Write(CShort(1))
            Select Case t.N
                Case "tinyint" : w.Write(New Byte() {&H26, 1})
                Case "smallint" : w.Write(New Byte() {&H26, 2})
                Case "int" : w.Write(New Byte() {&H26, 4})
                Case "bigint" : w.Write(New Byte() {&H26, 8})
                Case "bit" : w.Write(New Byte() {&H68, 1})
                Case "decimal" : w.Write(New Byte() {&H6A, 17, 38, CByte(Math.Min(28, t.S))})
                Case "float" : w.Write(New Byte() {&H6D, 8})
                Case "real" : w.Write(New Byte() {&H6D, 4})
                Case "date" : w.Write(CByte(&H28))
                Case "time" : w.Write(New Byte() {&H29, 7})
                Case "datetime2" : w.Write(New Byte() {&H2A, 7})
                Case "datetime" : w.Write(New Byte() {&H6F, 8})
                Case "smalldatetime" : w.Write(New Byte() {&H6F, 4})
                Case "varbinary" : w.Write(CByte(&HA5)) : w.Write(CShort(If(t.L < 0, -1, 8000)))
                Case Else
                    w.Write(CByte(&HE7)) : w.Write(CShort(If(t.L < 0 OrElse t.L > 4000, -1, Math.Max(1, t.L) * 2)))
                    w.Write(New Byte() {9, 4, &HD0, 0, &H34})
            End Select
            BStr(names(i))
        Next
    End Sub

    Sub Row(vals As Object(), ts As TType())
        w.Write(CByte(&HD1))
        For i = 0 To vals.Length - 1
            Dim v = vals(i), t = ts(i), nul = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case t.N
                Case "tinyint", "smallint", "int", "bigint", "bit", "float", "real", "datetime", "smalldatetime", "date", "time", "datetime2", "decimal"
                    If nul Then w.Write(CByte(0)) : Continue For
            End Select
            Select Case t.N
                Case "tinyint" : w.Write(CByte(1)) : w.Write(CByte(v))
                Case "smallint" : w.Write(CByte(2)) : w.Write(CShort(v))
                Case "int" : w.Write(CByte(4)) : w.Write(CInt(v))
                Case "bigint" : w.Write(CByte(8)) : w.Write(CLng(v))
                Case "bit" : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
                Case "float" : w.Write(CByte(8)) : w.Write(CDbl(v))
                Case "real" : w.Write(CByte(4)) : w.Write(CSng(v))
                Case "decimal"
                    Dim d = Decimal.Round(CDec(v), Math.Min(28, t.S), MidpointRounding.AwayFromZero) + New Decimal(0, 0, 0, False, CByte(Math.Min(28, t.S))), b = Decimal.GetBits(d)
                    w.Write(CByte(17)) : w.Write(CByte(If(d < 0, 0, 1))) : w.Write(b(0)) : w.Write(b(1)) : w.Write(b(2)) : w.Write(0)
                Case "date" : w.Write(CByte(3)) : Write3(CDate(v).Ticks \ TimeSpan.TicksPerDay)
                Case "time" : w.Write(CByte(5)) : Write5(CType(v, TimeSpan).Ticks)
                Case "datetime2" : w.Write(CByte(8)) : Write5(CDate(v).TimeOfDay.Ticks) : Write3(CDate(v).Ticks \ TimeSpan.TicksPerDay)
                Case "datetime"
                    Dim d = CDate(v), tk = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)), days = (d.Date - New Date(1900, 1, 1)).Days
                    If tk >= 25920000 Then tk = 0 : days += 1
                    w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(tk))
                Case "smalldatetime"
                    Dim d = CDate(v).AddSeconds(30)
                    w.Write(CByte(4)) : w.Write(CUShort((d.Date - New Date(1900, 1, 1)).Days)) : w.Write(CUShort(d.Hour * 60 + d.Minute))
                Case "varbinary"
                    Dim b = If(nul, Nothing, CType(v, Byte()))
                    If t.L < 0 Then
                        WritePlp(b)
                    ElseIf b Is Nothing Then
                        w.Write(CShort(-1))
                    Else
                        w.Write(CShort(b.Length)) : w.Write(b)
                    End If
                Case Else
                    Dim b = If(nul, Nothing, Encoding.Unicode.GetBytes(CStr(v)))
                    If t.L < 0 OrElse t.L > 4000 Then
                        WritePlp(b)
                    ElseIf b Is Nothing Then
                        w.Write(CShort(-1))
                    Else
                        w.Write(CShort(b.Length)) : w.Write(b)
                    End If
            End Select
        Next
    End Sub

    Sub Write3(v As Long)
        w.Write(CByte(v And 255)) : w.Write(CByte((v >> 8) And 255)) : w.Write(CByte((v >> 16) And 255))
    End Sub

    Sub Write5(v As Long)
        w.Write(CUInt(v And &HFFFFFFFFL)) : w.Write(CByte((v >> 32) And 255))
    End Sub

    Sub WritePlp(b As Byte())
        If b Is Nothing Then w.Write(-1L) : Return
        w.Write(CLng(b.Length))
        If b.Length > 0 Then w.Write(b.Length) : w.Write(b)
        w.Write(0)
    End Sub
End Class
