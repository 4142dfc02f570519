' Stands in for one SQL Server client connection: the TDS exchange (PRELOGIN, LOGIN7 with SQL or NTLM sign-in, SQL batches,
' sp_executesql RPC calls, ATTENTION, transactions) and the token stream of the answers.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports Npgsql

Public Class Session
    ReadOnly client As TcpClient
    ReadOnly ns As NetworkStream
    ReadOnly spid As Integer
    Dim tdsVer As UInteger = &H74000004UI
    Dim packetSize As Integer = 4096
    Dim db As String = "master"
    Dim loginDb As String = "master"
    Dim conn As NpgsqlConnection
    ReadOnly o As New MemoryStream
    ReadOnly inbox As New System.Collections.Concurrent.BlockingCollection(Of Tuple(Of Byte, Byte, Byte()))
    ReadOnly gate As New Object
    Dim busy As Boolean, attention As Boolean
    Dim current As NpgsqlCommand
    Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Shared ReadOnly LogAll As Boolean = Environment.GetEnvironmentVariable("SQLSTANDIN_LOG") = "1"

    Public Sub New(c As TcpClient, id As Integer)
        client = c : ns = c.GetStream() : spid = id
    End Sub

    ReadOnly Property V72 As Boolean
        Get
            Return (tdsVer >> 24) >= &H72UI
        End Get
    End Property

    ' ------------------------------------------------------------ packets
    Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = ns.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream, first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim len = h(2) * 256 + h(3)
            If len > 8 Then
                Dim body = ReadExact(len - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    ' Reads client messages on its own thread so that an ATTENTION can cancel the statement that is running.
    Sub Reader()
        Try
            Do
                Dim t As Byte, st As Byte
                Dim m = ReadMessage(t, st)
                If m Is Nothing Then Exit Do
                SyncLock gate
                    If t = 6 AndAlso busy Then
                        attention = True
                        If current IsNot Nothing Then Try : current.Cancel() : Catch : End Try
                        Continue Do
                    End If
                End SyncLock
                inbox.Add(Tuple.Create(t, st, m))
            Loop
        Catch ex As Exception
        Finally
            inbox.CompleteAdding()
        End Try
    End Sub

    Function NextMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim item As Tuple(Of Byte, Byte, Byte()) = Nothing
        If Not inbox.TryTake(item, -1) Then Return Nothing
        type = item.Item1 : status = item.Item2
        Return item.Item3
    End Function

    Sub Flush()
        Dim data = o.ToArray()
        o.SetLength(0)
        Dim max = packetSize - 8, pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim h As Byte() = {4, If(pos + n >= data.Length, CByte(1), CByte(0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), CByte(spid >> 8), CByte(spid And 255), id, 0}
            ns.Write(h, 0, 8)
            ns.Write(data, pos, n)
            pos += n : id = CByte((id + 1) And 255)
        Loop While pos < data.Length
        ns.Flush()
    End Sub

    ' ------------------------------------------------------------ token writing
    Sub B(ParamArray v() As Byte)
        o.Write(v, 0, v.Length)
    End Sub
    Sub U16(v As Integer)
        B(CByte(v And 255), CByte((v >> 8) And 255))
    End Sub
    Sub U32(v As Long)
        B(BitConverter.GetBytes(CUInt(v And &HFFFFFFFFL)))
    End Sub
    Sub U64(v As Long)
        B(BitConverter.GetBytes(v))
    End Sub
    Sub BVar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        B(CByte(s.Length)) : B(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub UsVar(s As String)
        U16(s.Length) : B(Encoding.Unicode.GetBytes(s))
    End Sub
    Function Bytes(s As String) As Integer
        Return s.Length * 2
    End Function

    Sub EnvChange(type As Byte, newV As String, oldV As String)
        B(&HE3) : U16(3 + Bytes(newV) + Bytes(oldV)) : B(type) : BVar(newV) : BVar(oldV)
    End Sub
    Sub EnvChangeBin(type As Byte, newV As Byte(), oldV As Byte())
        B(&HE3) : U16(3 + newV.Length + oldV.Length) : B(type, CByte(newV.Length)) : B(newV) : B(CByte(oldV.Length)) : B(oldV)
    End Sub

    Sub Done(token As Byte, status As Integer, cmd As Integer, count As Long)
        B(token) : U16(status) : U16(cmd)
        If V72 Then U64(count) Else U32(count)
    End Sub

    Sub ErrorToken(num As Integer, msg As String)
        Dim server = "SQLSTANDIN"
        B(&HAA) : U16(4 + 1 + 1 + 2 + Bytes(msg) + 1 + Bytes(server) + 1 + If(V72, 4, 2))
        U32(num) : B(1, 16) : UsVar(msg) : BVar(server) : BVar("")
        If V72 Then U32(1) Else U16(1)
    End Sub

    ' ------------------------------------------------------------ main loop
    Public Sub Run()
        Dim rd As New System.Threading.Thread(AddressOf Reader) With {.IsBackground = True}
        rd.Start()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim m = NextMessage(type, status)
                If m Is Nothing Then Exit Do
                SyncLock gate
                    busy = type <> 6
                End SyncLock
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(m) Then Exit Do
                    Case 1
                        Reset(status)
                        Dim p = If(V72, CInt(BitConverter.ToUInt32(m, 0)), 0)
                        ExecBatch(Encoding.Unicode.GetString(m, p, m.Length - p), Nothing, False)
                    Case 3 : Reset(status) : Rpc(m)
                    Case 6 : Done(&HFD, &H20, 0, 0)
                    Case &HE : TransMgr(m)
                    Case Else
                        ' Any other message type, such as a bulk load, is answered with an error
                        ' instead of being carried out.
                        ErrorToken(50000, "Unsupported TDS message type " & type) : Done(&HFD, 2, 0, 0)
                End Select
                SyncLock gate
                    busy = False
                    If attention Then o.SetLength(0) : Done(&HFD, &H20, 0, 0) : attention = False
                End SyncLock
                Flush()
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("session " & spid & ": " & ex.ToString())
        Finally
            If conn IsNot Nothing Then conn.Dispose()
            client.Close()
        End Try
    End Sub

    Sub PreLogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator
        Dim data As Byte()() = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim off = data.Length * 5 + 1
        For k = 0 To data.Length - 1
            B(CByte(k), CByte(off >> 8), CByte(off And 255), 0, CByte(data(k).Length))
            off += data(k).Length
        Next
        B(&HFF)
        For Each d In data : B(d) : Next
    End Sub

    Function LoginStr(m As Byte(), pos As Integer) As String
        Dim ib = BitConverter.ToUInt16(m, pos), cch = BitConverter.ToUInt16(m, pos + 2)
        Return If(cch = 0, "", Encoding.Unicode.GetString(m, ib, cch * 2))
    End Function

    Function Login(m As Byte()) As Boolean
        tdsVer = Math.Min(BitConverter.ToUInt32(m, 4), &H74000004UI)
        If LogAll Then Console.WriteLine("login: TDS version " & Hex(BitConverter.ToUInt32(m, 4)) & ", database " & LoginStr(m, 68))
        Dim ps = BitConverter.ToInt32(m, 8)
        If ps >= 512 AndAlso ps <= 32767 Then packetSize = ps
        Dim ext = (m(27) And &H10) <> 0
        Dim dbName = LoginStr(m, 68)
        If dbName.Trim() <> "" Then db = dbName.Trim()
        loginDb = db
        Dim ibSspi = BitConverter.ToUInt16(m, 78)
        Dim cbSspi As Integer = BitConverter.ToUInt16(m, 80)
        If cbSspi = &HFFFF Then cbSspi = CInt(BitConverter.ToUInt32(m, 90))
        If cbSspi > 0 Then
            ' Windows sign-in: answer the NTLM (or SPNEGO-wrapped NTLM) NEGOTIATE with a CHALLENGE and accept whatever comes back.
            Dim reply = Ntlm.Answer(m.Skip(ibSspi).Take(cbSspi).ToArray())
            B(&HED) : U16(reply.Length) : B(reply)
            Flush()
            Dim t As Byte, s As Byte
            If NextMessage(t, s) Is Nothing Then Return False
        End If
        Try
            ' EnsureDb creates a missing database, so a login naming an unknown database succeeds
            ' here. SQL Server refuses such a login with error 4060, which this stub sends only
            ' when PostgreSQL cannot create or open the database.
            EnsureDb(db)
            conn = New NpgsqlConnection(ConnString(PgName(db)))
            conn.Open()
        Catch ex As Exception
            ErrorToken(4060, "Cannot open database """ & db & """ requested by the login. The login failed. (" & ex.Message & ")")
            Done(&HFD, 2, 0, 0)
            Flush()
            Return False
        End Try
        EnvChange(1, db, "master")
        ' Language and collation are fixed, whatever the login asks for or the database uses.
        EnvChange(2, "us_english", "")
        EnvChangeBin(7, Collation, New Byte() {})
        Dim prog = "Microsoft SQL Server"
        ' The LOGINACK names a fixed product and version, not those of the PostgreSQL server
        ' behind it.
        B(&HAD) : U16(1 + 4 + 1 + Bytes(prog) + 4) : B(1)
        B(CByte(tdsVer >> 24), CByte((tdsVer >> 16) And 255), CByte((tdsVer >> 8) And 255), CByte(tdsVer And 255))
        BVar(prog) : B(15, 0, 7, &HD0)
        EnvChange(4, packetSize.ToString(Inv), "4096")
        ' Only the FEATUREEXTACK terminator is sent, so every requested feature extension is
        ' treated as unsupported.
        If ext Then B(&HAE, &HFF)
        Done(&HFD, 0, 0, 0)
        Return True
    End Function

    ' A pooled client marks the first packet of a reused connection with RESETCONNECTION: back to the login database.
    Sub Reset(status As Byte)
        ' Only the database is put back. A real connection reset also rolls back open
        ' transactions, drops temporary tables and restores SET options, and none of that happens
        ' here.
        If (status And &H18) <> 0 AndAlso Not String.Equals(db, loginDb, StringComparison.OrdinalIgnoreCase) Then SwitchDb(loginDb)
    End Sub

    Sub SwitchDb(name As String)
        EnsureDb(name)
        Dim c As New NpgsqlConnection(ConnString(PgName(name)))
        c.Open()
        If conn IsNot Nothing Then conn.Dispose()
        conn = c
        EnvChange(1, name, db)
        db = name
    End Sub

    Sub TransMgr(m As Byte())
        Dim p = If(V72, CInt(BitConverter.ToUInt32(m, 0)), 0)
        Dim req = BitConverter.ToUInt16(m, p)
        Dim desc = BitConverter.GetBytes(CLng(spid))
        Try
            Select Case req
                ' Only begin, commit and rollback run. Any other transaction-manager request, such
                ' as a save point, gets a plain DONE with nothing done, and the transaction
                ' descriptor is the spid.
                Case 5 : Pg("BEGIN") : EnvChangeBin(8, desc, New Byte() {})
                Case 7 : Pg("COMMIT") : EnvChangeBin(9, New Byte() {}, desc)
                Case 8 : Pg("ROLLBACK") : EnvChangeBin(10, New Byte() {}, desc)
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            ErrorToken(50000, ex.Message) : Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Sub Pg(sql As String)
        Using cmd As New NpgsqlCommand(sql, conn) : cmd.ExecuteNonQuery() : End Using
    End Sub

    ' ------------------------------------------------------------ RPC (sp_executesql)
    Sub Rpc(m As Byte())
        Dim p = If(V72, CInt(BitConverter.ToUInt32(m, 0)), 0)
        Dim nameLen As Integer = BitConverter.ToUInt16(m, p) : p += 2
        Dim name As String
        If nameLen = &HFFFF Then
            Dim id = BitConverter.ToUInt16(m, p) : p += 2
            name = If(id = 10, "sp_executesql", "proc#" & id)
        Else
            name = Encoding.Unicode.GetString(m, p, nameLen * 2) : p += nameLen * 2
        End If
        p += 2
        Dim values As New List(Of Object)
        Dim pars As New Dictionary(Of String, Tok)(StringComparer.OrdinalIgnoreCase)
        Try
            While p < m.Length
                If m(p) = &H80 OrElse m(p) = &HFF Then Exit While
                Dim pl = m(p) : p += 1
                Dim pn = Encoding.Unicode.GetString(m, p, pl * 2) : p += pl * 2
                p += 1
                Dim v = ReadValue(m, p)
                values.Add(v)
                ' Parameter values are pasted into the SQL text as literals rather than bound, and
                ' output parameters are never sent back.
                If values.Count > 2 Then pars(pn) = Literal(v)
            End While
        Catch ex As Exception
            ErrorToken(8016, "The incoming RPC request could not be read: " & ex.Message) : Done(&HFE, 2, 0, 0)
            Return
        End Try
        If name.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso values.Count > 0 Then
            Dim ok = ExecBatch(CStr(values(0)), pars, True)
            ' The return status is always 0, and no RETURNVALUE tokens follow.
            B(&H79) : U32(0)
            Done(&HFE, If(ok, 0, 2), 0, 0)
        ElseIf name.EndsWith("sp_reset_connection", StringComparison.OrdinalIgnoreCase) Then
            ' No session state is reset here. Only the RESETCONNECTION status bit handled in Reset
            ' switches the database back.
            Done(&HFE, 0, 0, 0)
        Else
            ' Every procedure other than these two, system procedures included, is reported
            ' missing with error 2812.
            ErrorToken(2812, "Could not find stored procedure '" & name & "'.") : Done(&HFE, 2, 0, 0)
        End If
    End Sub

    Shared Function Literal(v As Object) As Tok
        If v Is Nothing Then Return New Tok(TK.Raw, "NULL")
        Select Case True
            Case TypeOf v Is String : Return New Tok(TK.Str, CStr(v))
            Case TypeOf v Is Boolean : Return New Tok(TK.Str, If(CBool(v), "1", "0"))
            Case TypeOf v Is DateTime : Return New Tok(TK.Str, CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv))
            Case TypeOf v Is Byte() : Return New Tok(TK.Raw, "'\x" & Convert.ToHexString(CType(v, Byte())) & "'::bytea")
            Case TypeOf v Is Guid : Return New Tok(TK.Str, v.ToString())
            Case TypeOf v Is Double : Return New Tok(TK.Raw, "(" & CDbl(v).ToString("R", Inv) & "::float8)")
            Case Else : Return New Tok(TK.Raw, "(" & Convert.ToString(v, Inv) & ")")
        End Select
    End Function

    Shared Function ReadPlp(m As Byte(), ByRef p As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(m, p) : p += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = CInt(BitConverter.ToUInt32(m, p)) : p += 4
            If n = 0 Then Exit Do
            ms.Write(m, p, n) : p += n
        Loop
        Return ms.ToArray()
    End Function

    Shared Function Dt(days As Integer, ticks300 As Long) As DateTime
        Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks300 / 0.3))
    End Function

    Shared Function LE(m As Byte(), p As Integer, n As Integer) As Long
        Dim v As Long = 0
        For k = n - 1 To 0 Step -1 : v = (v << 8) Or m(p + k) : Next
        Return v
    End Function

    ' Reads TYPE_INFO and the value of one RPC parameter.
    Shared Function ReadValue(m As Byte(), ByRef p As Integer) As Object
        Dim ty = m(p) : p += 1
        Dim len As Integer
        Select Case ty
            Case &H30 : p += 1 : Return CInt(m(p - 1))
            Case &H34 : p += 2 : Return BitConverter.ToInt16(m, p - 2)
            Case &H38 : p += 4 : Return BitConverter.ToInt32(m, p - 4)
            Case &H7F : p += 8 : Return BitConverter.ToInt64(m, p - 8)
            Case &H32 : p += 1 : Return m(p - 1) <> 0
            Case &H3E : p += 8 : Return BitConverter.ToDouble(m, p - 8)
            Case &H3B : p += 4 : Return CDbl(BitConverter.ToSingle(m, p - 4))
            Case &H3D : p += 8 : Return Dt(BitConverter.ToInt32(m, p - 8), BitConverter.ToUInt32(m, p - 4))
            Case &H3A : p += 4 : Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(m, p - 4)).AddMinutes(BitConverter.ToUInt16(m, p - 2))
            Case &H3C : p += 8 : Return CDec((CLng(BitConverter.ToInt32(m, p - 8)) << 32 Or BitConverter.ToUInt32(m, p - 4))) / 10000D
            Case &H7A : p += 4 : Return CDec(BitConverter.ToInt32(m, p - 4)) / 10000D
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                p += 1 : len = m(p) : p += 1
                If len = 0 Then Return Nothing
                p += len
                Dim s = p - len
                Select Case ty
                    Case &H26 : Return If(len = 8, LE(m, s, 8), If(len = 4, CLng(BitConverter.ToInt32(m, s)), If(len = 2, CLng(BitConverter.ToInt16(m, s)), CLng(m(s)))))
                    Case &H68 : Return m(s) <> 0
                    Case &H6D : Return If(len = 8, BitConverter.ToDouble(m, s), CDbl(BitConverter.ToSingle(m, s)))
                    Case &H6E : Return If(len = 8, CDec((CLng(BitConverter.ToInt32(m, s)) << 32 Or BitConverter.ToUInt32(m, s + 4))), CDec(BitConverter.ToInt32(m, s))) / 10000D
                    Case &H6F : Return If(len = 8, Dt(BitConverter.ToInt32(m, s), BitConverter.ToUInt32(m, s + 4)), New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(m, s)).AddMinutes(BitConverter.ToUInt16(m, s + 2)))
                    Case Else : Return New Guid(m.Skip(s).Take(16).ToArray())
                End Select
            Case &H6A, &H6C
                Dim scale = m(p + 2) : p += 3
                len = m(p) : p += 1
                If len = 0 Then Return Nothing
                Dim mag = New BigInteger(m.Skip(p + 1).Take(len - 1).Concat({CByte(0)}).ToArray())
                Dim neg = m(p) = 0
                p += len
                Dim v = Decimal.Parse(mag.ToString(Inv), Inv) / CDec(Math.Pow(10, scale))
                Return If(neg, -v, v)
            Case &H28
                len = m(p) : p += 1
                If len = 0 Then Return Nothing
                p += 3
                Return New DateTime(1, 1, 1).AddDays(LE(m, p - 3, 3))
            Case &H29, &H2A, &H2B
                Dim scale = m(p) : p += 1
                len = m(p) : p += 1
                If len = 0 Then Return Nothing
                Dim tlen = If(ty = &H29, len, If(ty = &H2A, len - 3, len - 5))
                Dim ticks = LE(m, p, tlen) * CLng(Math.Pow(10, 7 - scale))
                ' For datetimeoffset the trailing offset minutes are skipped, so the value is the
                ' UTC time without its offset.
                Dim d = If(ty = &H29, New DateTime(1900, 1, 1), New DateTime(1, 1, 1).AddDays(LE(m, p + tlen, 3)))
                p += len
                Return d.AddTicks(ticks)
            Case &HE7, &HA7, &HAF, &HEF, &HA5, &HAD
                Dim max As Integer = BitConverter.ToUInt16(m, p) : p += 2
                Dim isChar = ty <> &HA5 AndAlso ty <> &HAD
                If isChar Then p += 5
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(m, p)
                Else
                    len = BitConverter.ToUInt16(m, p) : p += 2
                    If len = &HFFFF Then
                        data = Nothing
                    Else
                        data = m.Skip(p).Take(len).ToArray() : p += len
                    End If
                End If
                If data Is Nothing OrElse Not isChar Then Return data
                ' Non-Unicode strings are decoded as Latin-1 whatever collation the client sent,
                ' since the five collation bytes are skipped above.
                Return If(ty = &HE7 OrElse ty = &HEF, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data))
            Case &H22, &H23, &H63
                p += 4
                If ty <> &H22 Then p += 5
                Dim n = BitConverter.ToUInt32(m, p) : p += 4
                If n = &HFFFFFFFFUI Then Return Nothing
                Dim data = m.Skip(p).Take(CInt(n)).ToArray() : p += CInt(n)
                Return If(ty = &H22, CObj(data), If(ty = &H63, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data)))
            Case Else
                ' Other types, such as xml or table-valued parameters, make the whole RPC fail
                ' with error 8016.
                Throw New NotSupportedException("parameter type 0x" & ty.ToString("X2"))
        End Select
    End Function

    ' ------------------------------------------------------------ statements
    ' Runs a batch; stops at the first error (reported as an ERROR token). Returns False after an error.
    Function ExecBatch(sql As String, pars As Dictionary(Of String, Tok), inProc As Boolean) As Boolean
        Dim doneTok As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim toks = Tokenize(sql)
        If pars IsNot Nothing Then
            For k = 0 To toks.Count - 1
                Dim t = toks(k), lit As Tok = Nothing
                If t.Kind = TK.Word AndAlso t.Text.StartsWith("@") AndAlso pars.TryGetValue(t.Text, lit) Then toks(k) = lit
            Next
        End If
        Dim stmts = If(IsRoutine(toks), New List(Of List(Of Tok)) From {toks}, SplitStatements(toks))
        If stmts.Count = 0 Then Done(doneTok, 0, 0, 0) : Return True
        For k = 0 To stmts.Count - 1
            Dim more = If(k < stmts.Count - 1, 1, 0)
            Dim tr As Translated = Nothing
            Try
                tr = Translate(stmts(k))
                If LogAll Then Console.WriteLine("[" & db & "] " & If(tr.Pg, tr.Kind.ToString()))
                Select Case tr.Kind
                    Case StmtKind.Noop : Done(doneTok, more, 0, 0)
                    Case StmtKind.Use : SwitchDb(tr.Db) : Done(doneTok, more, 0, 0)
                    Case StmtKind.CreateDb : EnsureDb(tr.Db) : Done(doneTok, more, 0, 0)
                    Case StmtKind.DropDb : DropDb(tr.Db) : Done(doneTok, more, 0, 0)
                    Case StmtKind.Restore : Restore(tr) : Done(doneTok, more, 0, 0)
                    Case StmtKind.Backup
                        Dim path = MapPath(tr.Path, False)
                        Dim dir = IO.Path.GetDirectoryName(path)
                        If dir <> "" Then Directory.CreateDirectory(dir)
                        RunTool("pg_dump", "-n", "public", "-O", "-x", "-f", path, PgName(tr.Db))
                        Done(doneTok, more, 0, 0)
                    Case Else : RunQuery(conn, tr, True, doneTok, more)
                End Select
            Catch ex As Exception
                Dim num = 50000, msg = ex.Message
                If TypeOf ex Is SqlError Then num = DirectCast(ex, SqlError).Number
                Dim pe = TryCast(ex, PostgresException)
                If pe IsNot Nothing Then num = ErrNum(pe.SqlState) : msg = pe.MessageText
                Console.Error.WriteLine("[" & db & "] error " & num & ": " & msg & vbLf & "  T-SQL: " & Emit(stmts(k)) & vbLf & "  PG:    " & If(tr?.Pg, ""))
                ErrorToken(num, msg)
                ' The batch stops at the first error. SQL Server instead goes on with the next
                ' statement after statement-level errors such as a duplicate key.
                Done(doneTok, 2, 0, 0)
                Return False
            End Try
        Next
        Return True
    End Function

    Shared Function ErrNum(state As String) As Integer
        Select Case state
            Case "23505" : Return 2627
            Case "42P01" : Return 208
            Case "42703" : Return 207
            Case "42601" : Return 102
            Case "42P07" : Return 2714
            Case "42701" : Return 2705
            Case "22P02", "22007", "22008" : Return 245
            Case "23502" : Return 515
            Case "42883" : Return 195
            Case "22012" : Return 8134
            Case Else : Return 50000
        End Select
    End Function

    ' RESTORE DATABASE x FROM DISK = path: a new database x filled from the file (a T-SQL script with GO batches, or a pg_dump from BACKUP).
    Sub Restore(tr As Translated)
        Dim path = MapPath(tr.Path, True)
        EnsureDb(tr.Db, True)
        Dim text = File.ReadAllText(path)
        If text.Contains("PostgreSQL database dump") Then
            RunTool("psql", "-q", "-X", "-d", PgName(tr.Db), "-f", path)
            Return
        End If
        Using c As New NpgsqlConnection(ConnString(PgName(tr.Db)))
            c.Open()
            For Each batch In SplitGo(text)
                Dim bt = Tokenize(batch)
                ' Batches that define routines are skipped and only plain queries run, so
                ' procedures and functions in the script are not restored.
                If IsRoutine(bt) Then Continue For
                For Each st In SplitStatements(bt)
                    Dim t2 = Translate(st)
                    If t2.Kind <> StmtKind.Query Then Continue For
                    Try
                        RunQuery(c, t2, False, 0, 0)
                    Catch ex As PostgresException
                        Throw New SqlError(3013, "RESTORE DATABASE is terminating abnormally: " & ex.MessageText & " (in: " & Left(Emit(st), 200) & ")")
                    End Try
                Next
            Next
        End Using
    End Sub

    Shared Function Left(s As String, n As Integer) As String
        Return If(s.Length > n, s.Substring(0, n), s)
    End Function

    Sub RunQuery(c As NpgsqlConnection, tr As Translated, write As Boolean, doneTok As Byte, more As Integer)
        Dim map = If(write, NameMap(c), Nothing)
        Using cmd As New NpgsqlCommand(tr.Pg, c)
            SyncLock gate
                current = cmd
                If attention Then Throw New SqlError(3617, "Cancelled.")
            End SyncLock
            ' The whole result set is read into memory before the first row is sent, whereas SQL
            ' Server streams rows as they come.
            Using r = cmd.ExecuteReader()
                If r.FieldCount > 0 Then
                    Dim rows As New List(Of Object())
                    While r.Read()
                        Dim v(r.FieldCount - 1) As Object
                        For k = 0 To r.FieldCount - 1
                            v(k) = If(r.IsDBNull(k), Nothing, r.GetValue(k))
                        Next
                        rows.Add(v)
                    End While
                    If write Then
                        WriteResult(ResultNames(map, tr.Names, r), Enumerable.Range(0, r.FieldCount).Select(Function(k) r.GetFieldType(k)).ToArray(), rows)
                        Done(doneTok, &H10 Or more, &HC1, rows.Count)
                    End If
                ElseIf write Then
                    Dim fw = tr.Pg.TrimStart().Split(" "c)(0).ToUpperInvariant()
                    ' Row counts are reported only for INSERT, UPDATE and DELETE, judged by the
                    ' first word of the translated SQL. Other statements send no count.
                    Dim cmdNo = If(fw = "INSERT", &HC3, If(fw = "DELETE", &HC4, If(fw = "UPDATE", &HC5, 0)))
                    Done(doneTok, If(cmdNo = 0, 0, &H10) Or more, cmdNo, Math.Max(r.RecordsAffected, 0))
                End If
            End Using
        End Using
        SyncLock gate
            current = Nothing
        End SyncLock
        If tr.Declared.Count > 0 Then DeclareNames(c, tr.Declared)
    End Sub

    ' Column names as SQL Server gives them: from the select list as written, else the declared spelling of the column.
    Function ResultNames(map As Dictionary(Of String, String), names As List(Of String), r As NpgsqlDataReader) As List(Of String)
        Dim n = r.FieldCount
        Dim declared = Function(k As Integer) As String
                           Dim pgn = r.GetName(k), d As String = Nothing
                           Return If(map.TryGetValue(pgn, d), d, pgn)
                       End Function
        Dim res As New List(Of String)
        If names IsNot Nothing AndAlso names.Where(Function(x) x = "*").Count() = 1 AndAlso names.Count - 1 <= n Then
            Dim starCount = n - (names.Count - 1), k = 0
            For Each nm In names
                If nm = "*" Then
                    For j = 1 To starCount : res.Add(declared(k)) : k += 1 : Next
                Else
                    res.Add(nm) : k += 1
                End If
            Next
        ElseIf names IsNot Nothing AndAlso names.Count = n AndAlso Not names.Contains("*") Then
            res.AddRange(names)
        Else
            For k = 0 To n - 1 : res.Add(declared(k)) : Next
        End If
        Return res
    End Function

    ''' <summary>
    ''' Columns go out as a few types only. Whole numbers become intn, decimals get precision 38 and
    ''' the largest scale found in the rows, and dates become datetime. Binary becomes varbinary,
    ''' and everything else, GUIDs and times included, becomes nvarchar, so clients see other types
    ''' than SQL Server would send.
    ''' </summary>
    Sub WriteResult(names As List(Of String), types As Type(), rows As List(Of Object()))
        Dim n = names.Count
        Dim kinds(n - 1) As Char, sizes(n - 1) As Integer, plp(n - 1) As Boolean, scales(n - 1) As Integer
        For k = 0 To n - 1
            Dim t = types(k)
            Dim col = k
            If t Is GetType(Integer) Then
                kinds(k) = "i"c : sizes(k) = 4
            ElseIf t Is GetType(Long) Then
                kinds(k) = "i"c : sizes(k) = 8
            ElseIf t Is GetType(Short) OrElse t Is GetType(Byte) Then
                kinds(k) = "i"c : sizes(k) = 2
            ElseIf t Is GetType(Decimal) Then
                kinds(k) = "d"c
                scales(k) = rows.Select(Function(row) If(row(col) Is Nothing, 0, (Decimal.GetBits(CDec(row(col)))(3) >> 16) And 255)).DefaultIfEmpty(0).Max()
            ElseIf t Is GetType(Double) Then
                kinds(k) = "f"c : sizes(k) = 8
            ElseIf t Is GetType(Single) Then
                kinds(k) = "f"c : sizes(k) = 4
            ElseIf t Is GetType(Boolean) Then
                kinds(k) = "b"c
            ElseIf t Is GetType(DateTime) OrElse t Is GetType(DateOnly) OrElse t Is GetType(DateTimeOffset) Then
                kinds(k) = "t"c
            ElseIf t Is GetType(Byte()) Then
                kinds(k) = "x"c
                plp(k) = V72 AndAlso rows.Any(Function(row) row(col) IsNot Nothing AndAlso CType(row(col), Byte()).Length > 8000)
            Else
                kinds(k) = "s"c
                For Each row In rows
                    If row(k) IsNot Nothing Then row(k) = Str(row(k))
                Next
                plp(k) = V72 AndAlso rows.Any(Function(row) row(col) IsNot Nothing AndAlso CStr(row(col)).Length > 4000)
            End If
        Next
        B(&H81) : U16(n)
        For k = 0 To n - 1
            If V72 Then U32(0) Else U16(0)
            U16(&H9)
            Select Case kinds(k)
                Case "i"c : B(&H26, CByte(sizes(k)))
                Case "d"c : B(&H6A, 17, 38, CByte(scales(k)))
                Case "f"c : B(&H6D, CByte(sizes(k)))
                Case "b"c : B(&H68, 1)
                Case "t"c : B(&H6F, 8)
                Case "x"c : B(&HA5) : U16(If(plp(k), &HFFFF, 8000))
                Case Else : B(&HE7) : U16(If(plp(k), &HFFFF, 8000)) : B(Collation)
            End Select
            BVar(names(k))
        Next
        For Each row In rows
            B(&HD1)
            For k = 0 To n - 1
                Dim v = row(k)
                Select Case kinds(k)
                    Case "i"c
                        If v Is Nothing Then B(0) Else B(CByte(sizes(k))) : B(If(sizes(k) = 8, BitConverter.GetBytes(Convert.ToInt64(v)), If(sizes(k) = 4, BitConverter.GetBytes(Convert.ToInt32(v)), BitConverter.GetBytes(Convert.ToInt16(v)))))
                    Case "d"c
                        If v Is Nothing Then
                            B(0)
                        Else
                            Dim d = CDec(v)
                            Dim digits = Math.Abs(Decimal.Round(d, scales(k))).ToString("F" & scales(k), Inv).Replace(".", "")
                            Dim mag = BigInteger.Parse(digits, Inv).ToByteArray()
                            Dim buf(15) As Byte
                            Array.Copy(mag, buf, Math.Min(16, mag.Length))
                            B(17, If(d < 0, CByte(0), CByte(1))) : B(buf)
                        End If
                    Case "f"c
                        If v Is Nothing Then B(0) Else B(CByte(sizes(k))) : B(If(sizes(k) = 8, BitConverter.GetBytes(Convert.ToDouble(v)), BitConverter.GetBytes(Convert.ToSingle(v))))
                    Case "b"c
                        If v Is Nothing Then B(0) Else B(1, If(CBool(v), CByte(1), CByte(0)))
                    Case "t"c
                        If v Is Nothing Then
                            B(0)
                        Else
                            ' A DateTimeOffset loses its offset, and every value is rounded to
                            ' datetime's 1/300-second ticks. For example, 23:59:59.999 gives
                            ' 25919999.7, which rounds to 25920000, so the value moves to the next
                            ' day with ticks 0.
                            Dim d As DateTime = If(TypeOf v Is DateOnly, CType(v, DateOnly).ToDateTime(TimeOnly.MinValue), If(TypeOf v Is DateTimeOffset, CType(v, DateTimeOffset).DateTime, CDate(v)))
                            Dim days = (d.Date - New DateTime(1900, 1, 1)).Days
                            Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks / 10000000.0 * 300))
                            If ticks >= 25920000 Then days += 1 : ticks = 0
                            B(8) : U32(days) : U32(ticks)
                        End If
                    Case Else
                        Dim data = If(v Is Nothing, Nothing, If(kinds(k) = "x"c, CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v))))
                        If plp(k) Then
                            If data Is Nothing Then
                                U64(-1)
                            Else
                                U64(data.Length)
                                If data.Length > 0 Then U32(data.Length) : B(data)
                                U32(0)
                            End If
                        ElseIf data Is Nothing Then
                            U16(&HFFFF)
                        Else
                            ' Before TDS 7.2 no max types are used, so longer binary or string
                            ' values are cut to 8000 bytes.
                            If data.Length > 8000 Then ReDim Preserve data(7999)
                            U16(data.Length) : B(data)
                        End If
                End Select
            Next
        Next
    End Sub

    Shared Function Str(v As Object) As String
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan).ToString("hh\:mm\:ss", Inv)
        If TypeOf v Is TimeOnly Then Return CType(v, TimeOnly).ToString("HH:mm:ss", Inv)
        If TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(Nothing, Inv)
        Return v.ToString()
    End Function
End Class

' NTLM challenge for Windows sign-in (accepted without checking the answer).
Public Module Ntlm
    Function Der(tag As Byte, content As Byte()) As Byte()
        Dim l = content.Length
        Dim len As Byte() = If(l < 128, {CByte(l)}, If(l < 256, {&H81, CByte(l)}, New Byte() {&H82, CByte(l >> 8), CByte(l And 255)}))
        Return {tag}.Concat(len).Concat(content).ToArray()
    End Function

    Function Av(id As Integer, v As Byte()) As Byte()
        Return BitConverter.GetBytes(CUShort(id)).Concat(BitConverter.GetBytes(CUShort(v.Length))).Concat(v).ToArray()
    End Function

    ''' <summary>
    ''' Target and domain names in the challenge are fixed, and the client's flags are only partly
    ''' echoed. Nothing here or in Session.Login checks the client's later AUTHENTICATE message.
    ''' </summary>
    Public Function Answer(tok As Byte()) As Byte()
        Dim sig = Encoding.ASCII.GetBytes("NTLMSSP" & ChrW(0))
        Dim idx = -1
        For k = 0 To tok.Length - 16
            If tok.Skip(k).Take(8).SequenceEqual(sig) Then idx = k : Exit For
        Next
        Dim cf As UInteger = If(idx >= 0, BitConverter.ToUInt32(tok, idx + 12), &HE2088297UI)
        Dim flags As UInteger = (cf And &HE20882B5UI) Or &H1UI Or &H4UI Or &H200UI Or &H10000UI Or &H800000UI Or &H2000000UI
        Dim target = Encoding.Unicode.GetBytes("VELROVEX")
        Dim info = Av(2, target).Concat(Av(1, Encoding.Unicode.GetBytes("SQLSTANDIN"))).Concat(Av(4, Encoding.Unicode.GetBytes("velrovex.local"))) _
            .Concat(Av(3, Encoding.Unicode.GetBytes("sqlstandin.velrovex.local"))).Concat(Av(7, BitConverter.GetBytes(DateTime.UtcNow.ToFileTimeUtc()))).Concat(Av(0, {})).ToArray()
        Dim challenge(7) As Byte
        Random.Shared.NextBytes(challenge)
        Dim ms As New MemoryStream
        Dim w = Sub(b As Byte()) ms.Write(b, 0, b.Length)
        w(sig) : w(BitConverter.GetBytes(2))
        w(BitConverter.GetBytes(CUShort(target.Length))) : w(BitConverter.GetBytes(CUShort(target.Length))) : w(BitConverter.GetBytes(56))
        w(BitConverter.GetBytes(flags)) : w(challenge) : w(New Byte(7) {})
        w(BitConverter.GetBytes(CUShort(info.Length))) : w(BitConverter.GetBytes(CUShort(info.Length))) : w(BitConverter.GetBytes(56 + target.Length))
        w(New Byte() {6, 1, &HB1, &H1D, 0, 0, 0, 15})
        w(target) : w(info)
        Dim ch = ms.ToArray()
        If idx = 0 Then Return ch
        Dim ntlmOid As Byte() = {&H2B, 6, 1, 4, 1, &H82, &H37, 2, 2, &HA}
        Dim body = Der(&HA0, {&HA, 1, 1}).Concat(Der(&HA1, Der(6, ntlmOid))).Concat(Der(&HA2, Der(4, ch))).ToArray()
        Return Der(&HA1, Der(&H30, body))
    End Function
End Module
