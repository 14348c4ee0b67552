' Stand-in for SQL Server: one client connection speaking TDS 7.4; every statement runs on PostgreSQL.

Public Class ColInfo
    Public Name As String
    Public Kind As String   ' int1 int2 int4 int8 bit dec flt4 flt8 str bin dt2 date time guid
    Public Scale As Integer
    Public Identity, Key, Expr As Boolean
    Public BaseTable, BaseColumn As String
End Class

Public Class TdsSession
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly Spid As Integer
    Private PacketSize As Integer = 4096
    Private Pg As NpgsqlConnection
    Private ReadOnly Tr As New TSqlTranslator
    Private FmtOnly, Browse, InTran As Boolean
    Private TranId As Long
    Private DbName As String = "AspEmplo"
    Private Out As New MemoryStream
    Private Shared NextSpid As Integer = 51
    Private Shared ReadOnly Collation As Byte() = {&H1, &H4, &HD0, &H0, &H0}   ' Arabic, case-insensitive, code page 1256

    Public Sub New(c As TcpClient)
        Client = c
        Client.NoDelay = True
        Net = c.GetStream()
        Spid = Threading.Interlocked.Increment(NextSpid)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If (status And &H8) <> 0 OrElse (status And &H10) <> 0 Then ResetSession()
                Select Case type
                    Case 18 : Prelogin()
                    Case 16
                        If Not Login(msg) Then Exit Do
                    Case 1 : Batch(msg)
                    Case 3 : Rpc(msg)
                    Case 14 : TransactionRequest(msg)
                    Case 6
                        Done(&HFD, &H20, 0, 0) : Send()
                    Case Else
                        SendError("Unsupported TDS packet type " & type, 0, 16) : Done(&HFD, 2, 0, 0) : Send()
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("session " & Spid & ": " & ex.ToString())
        Finally
            Try
                If Pg IsNot Nothing Then Pg.Dispose()
            Catch
            End Try
            Client.Close()
        End Try
    End Sub

    ' ---------- packets ----------

    Private Function ReadFully(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = Net.Read(b, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim first = True
        Do
            Dim h = ReadFully(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadFully(len - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub Send(Optional type As Byte = 4)
        Dim data = Out.ToArray()
        Out = New MemoryStream
        Dim max = PacketSize - 8
        Dim pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim h As Byte() = {type, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), CByte(Spid >> 8), CByte(Spid And &HFF), id, 0}
            Net.Write(h, 0, 8)
            Net.Write(data, pos, n)
            pos += n
            id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Sub W(ParamArray b() As Byte)
        Out.Write(b, 0, b.Length)
    End Sub
    Private Sub W16(v As Integer)
        W(CByte(v And &HFF), CByte((v >> 8) And &HFF))
    End Sub
    Private Sub W32(v As Long)
        W(CByte(v And &HFF), CByte((v >> 8) And &HFF), CByte((v >> 16) And &HFF), CByte((v >> 24) And &HFF))
    End Sub
    Private Sub W64(v As Long)
        W(BitConverter.GetBytes(v))
    End Sub
    Private Sub BVarchar(s As String)
        W(CByte(s.Length)) : W(Encoding.Unicode.GetBytes(s))
    End Sub
    Private Sub UsVarchar(s As String)
        W16(s.Length) : W(Encoding.Unicode.GetBytes(s))
    End Sub

    ' A token with a USHORT length written after its kind.
    Private Sub Token(kind As Byte, body As Action)
        Dim saved = Out
        Out = New MemoryStream
        body()
        Dim b = Out.ToArray()
        Out = saved
        W(kind) : W16(b.Length) : W(b)
    End Sub

    Private Sub EnvChange(type As Byte, newV As String, oldV As String)
        Token(&HE3, Sub()
                        W(type) : BVarchar(newV) : BVarchar(oldV)
                    End Sub)
    End Sub
    Private Sub EnvChangeBytes(type As Byte, newV As Byte(), oldV As Byte())
        Token(&HE3, Sub()
                        W(type) : W(CByte(newV.Length)) : W(newV) : W(CByte(oldV.Length)) : W(oldV)
                    End Sub)
    End Sub

    Private Sub Done(kind As Byte, status As Integer, curCmd As Integer, count As Long)
        W(kind) : W16(status) : W16(curCmd) : W64(count)
    End Sub

    Private Sub SendError(msg As String, number As Integer, cls As Byte)
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        Token(&HAA, Sub()
                        W32(number) : W(1) : W(cls) : UsVarchar(msg) : BVarchar("SQLSTANDIN") : BVarchar("") : W32(1)
                    End Sub)
    End Sub

    ' ---------- login ----------

    Private Sub Prelogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS
        Dim opts As Byte() = {0, 1, 2, 3, 4}
        Dim lens As Integer() = {6, 1, 1, 4, 1}
        Dim off = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            W(opts(i), CByte(off >> 8), CByte(off And &HFF), 0, CByte(lens(i)))
            off += lens(i)
        Next
        W(&HFF)
        W(15, 0, 7, &HD0, 0, 0)
        ' Encryption is answered as not supported. A client that requires encryption therefore
        ' ends the connection, whereas SQL Server can negotiate TLS.
        W(2)
        W(0)
        W(0, 0, 0, 0)
        W(0)
        Send()
    End Sub

    Private Shared Function LoginString(b As Byte(), at As Integer) As String
        Dim ib = BitConverter.ToUInt16(b, at), cch = BitConverter.ToUInt16(b, at + 2)
        If cch = 0 OrElse ib + cch * 2 > b.Length Then Return ""
        Return Encoding.Unicode.GetString(b, ib, cch * 2)
    End Function

    Private Function Login(b As Byte()) As Boolean
        Dim size = BitConverter.ToInt32(b, 8)
        If size >= 512 AndAlso size <= 32767 Then PacketSize = size
        Dim user = LoginString(b, 40)
        Dim ib = BitConverter.ToUInt16(b, 44), cch = BitConverter.ToUInt16(b, 46)
        Dim pw(cch * 2 - 1) As Byte
        For i = 0 To cch * 2 - 1
            Dim x = b(ib + i) Xor &HA5
            pw(i) = CByte(((x << 4) And &HF0) Or ((x >> 4) And &HF))
        Next
        Dim password = Encoding.Unicode.GetString(pw)
        Dim db = LoginString(b, 68)
        If db <> "" Then DbName = db
        If Not (String.Equals(user, Program.LoginUser, StringComparison.OrdinalIgnoreCase) AndAlso password = Program.LoginPassword) Then
            SendError("Login failed for user '" & user & "'.", 18456, 14)
            Done(&HFD, 2, 0, 0) : Send()
            Return False
        End If
        Try
            Pg = Program.OpenDatabase(DbName)
        Catch ex As Exception
            SendError("Cannot open database """ & DbName & """ requested by the login. The login failed. " & ex.Message, 4060, 11)
            Done(&HFD, 2, 0, 0) : Send()
            Return False
        End Try
        Tr.Names = Program.NamesOf(Pg)
        EnvChange(1, DbName, "master")
        ' Collation, language and the server name and version in LOGINACK are fixed values. SQL
        ' Server takes them from the database and the login.
        EnvChangeBytes(7, Collation, New Byte() {})
        EnvChange(2, "us_english", "")
        EnvChange(4, PacketSize.ToString(), "4096")
        Token(&HAD, Sub()
                        W(1) : W(&H74, 0, 0, 4) : BVarchar("SQL Server stand-in") : W(15, 0, 7, &HD0)
                    End Sub)
        Done(&HFD, 0, 0, 0)
        Send()
        Return True
    End Function

    ''' <summary>
    ''' Clears only FMTONLY, NO_BROWSETABLE, an open transaction and DateStyle. SQL Server's
    ''' connection reset also restores the session's other settings. It also rolls back in both
    ''' reset cases, while SQL Server keeps the open transaction when status bit 0x10 (reset but
    ''' keep transaction) is set.
    ''' </summary>
    Private Sub ResetSession()
        FmtOnly = False : Browse = False
        If Pg Is Nothing Then Return
        Try
            If InTran Then
                Using c As New NpgsqlCommand("ROLLBACK", Pg) : c.ExecuteNonQuery() : End Using
            End If
            Using c As New NpgsqlCommand("RESET DateStyle", Pg) : c.ExecuteNonQuery() : End Using
        Catch
        End Try
        InTran = False
    End Sub

    ' ---------- requests ----------

    Private Shared Function SkipHeaders(b As Byte()) As Integer
        If b.Length < 4 Then Return 0
        Dim total = BitConverter.ToInt32(b, 0)
        If total >= 4 AndAlso total <= b.Length Then Return total
        Return 0
    End Function

    Private Sub Batch(b As Byte())
        Dim p = SkipHeaders(b)
        Dim sql = Encoding.Unicode.GetString(b, p, b.Length - p)
        RunSql(sql, Nothing, False)
        Send()
    End Sub

    Private Sub TransactionRequest(b As Byte())
        Dim p = SkipHeaders(b)
        ' Only requests 5, 7, 8 and 9 do anything. Any other transaction manager request, such as
        ' promote or DTC enlistment, gets a successful DONE with no action. Begin also ignores the
        ' isolation level and transaction name sent in its payload.
        Dim req = BitConverter.ToUInt16(b, p)
        Dim tid = BitConverter.GetBytes(TranId)
        Try
            Select Case req
                Case 5
                    Exec("BEGIN") : InTran = True
                    TranId += 1 : tid = BitConverter.GetBytes(TranId)
                    EnvChangeBytes(8, tid, New Byte() {})
                Case 7, 8
                    ' A rollback here always ends the whole transaction. SQL Server rolls back
                    ' only to the named savepoint when the request carries a name.
                    Exec(If(req = 7, "COMMIT", "ROLLBACK")) : InTran = False
                    EnvChangeBytes(CByte(If(req = 7, 9, 10)), New Byte() {}, tid)
                    ' a new transaction may be asked for with the same request
                    Dim nameLen = b(p + 2)
                    Dim flagAt = p + 3 + nameLen * 2
                    If flagAt < b.Length AndAlso (b(flagAt) And 1) <> 0 Then
                        Exec("BEGIN") : InTran = True
                        TranId += 1
                        EnvChangeBytes(8, BitConverter.GetBytes(TranId), New Byte() {})
                    End If
                Case 9
                    Exec("SAVEPOINT sp_" & Encoding.Unicode.GetString(b, p + 3, b(p + 2) * 2))
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            SendError(ErrText(ex), 50000, 16)
            Done(&HFD, 2, 0, 0)
        End Try
        Send()
    End Sub

    Private Sub Exec(sql As String)
        If Program.Verbose Then Console.Error.WriteLine("[" & Spid & "] " & sql)
        Using c As New NpgsqlCommand(sql, Pg)
            c.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function ErrText(ex As Exception) As String
        Dim pe = TryCast(ex, PostgresException)
        If pe IsNot Nothing Then Return pe.MessageText & If(pe.Detail IsNot Nothing AndAlso Not pe.Detail.Contains("redacted"), " (" & pe.Detail & ")", "")
        Return ex.Message
    End Function

    ' ---------- RPC ----------

    Private Class Reader
        Public B As Byte()
        Public P As Integer
        Public Function U8() As Byte
            P += 1 : Return B(P - 1)
        End Function
        Public Function U16() As Integer
            P += 2 : Return BitConverter.ToUInt16(B, P - 2)
        End Function
        Public Function I32() As Integer
            P += 4 : Return BitConverter.ToInt32(B, P - 4)
        End Function
        Public Function Bytes(n As Integer) As Byte()
            Dim r(n - 1) As Byte
            Array.Copy(B, P, r, 0, n) : P += n
            Return r
        End Function
        Public Function UInt(n As Integer) As Long
            Dim v As Long = 0
            For i = n - 1 To 0 Step -1
                v = (v << 8) Or B(P + i)
            Next
            P += n
            Return v
        End Function
        Public Function Plp() As Byte()
            Dim total = BitConverter.ToUInt64(B, P) : P += 8
            If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
            Dim ms As New MemoryStream
            Do
                Dim n = I32()
                If n = 0 Then Exit Do
                ms.Write(B, P, n) : P += n
            Loop
            Return ms.ToArray()
        End Function
    End Class

    Private Shared Function CodePage(col As Byte()) As Encoding
        Dim lcid = col(0) Or (CInt(col(1)) << 8) Or ((CInt(col(2)) And &HF) << 16)
        Dim cp = 1252
        If col(4) = 0 Then
            Select Case lcid And &H3FF
                Case &H1 : cp = 1256
                Case &H19, &H22, &H23 : cp = 1251
            End Select
        End If
        Return Encoding.GetEncoding(cp)
    End Function

    ' Reads one parameter's TYPE_INFO and value; returns its SQL literal for PostgreSQL.
    Private Shared Function ReadParam(r As Reader) As String
        Dim t = r.U8()
        Select Case t
            Case &H1F : Return "NULL"
            Case &H30 : Return r.U8().ToString()
            Case &H32 : Return If(r.U8() <> 0, "'1'", "'0'")
            Case &H34 : Return Num(BitConverter.ToInt16(r.Bytes(2), 0))
            Case &H38 : Return Num(r.I32())
            Case &H7F : Return Num(BitConverter.ToInt64(r.Bytes(8), 0))
            Case &H3E : Return Num(BitConverter.ToDouble(r.Bytes(8), 0))
            Case &H3B : Return Num(BitConverter.ToSingle(r.Bytes(4), 0))
            Case &H3D : Return DateLit(OldDate(r.Bytes(8)))
            Case &H3A : Return DateLit(OldDate(r.Bytes(4)))
            Case &H3C : Return MoneyLit(r.Bytes(8))
            Case &H7A : Return MoneyLit(r.Bytes(4))
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                r.U8()
                Dim n = r.U8()
                If n = 0 Then Return "NULL"
                Dim v = r.Bytes(n)
                Select Case t
                    Case &H26
                        Select Case n
                            Case 1 : Return v(0).ToString()
                            Case 2 : Return Num(BitConverter.ToInt16(v, 0))
                            Case 4 : Return Num(BitConverter.ToInt32(v, 0))
                            Case Else : Return Num(BitConverter.ToInt64(v, 0))
                        End Select
                    Case &H68 : Return If(v(0) <> 0, "'1'", "'0'")
                    Case &H6D : Return If(n = 4, Num(BitConverter.ToSingle(v, 0)), Num(BitConverter.ToDouble(v, 0)))
                    Case &H6E : Return MoneyLit(v)
                    Case &H6F : Return DateLit(OldDate(v))
                    Case Else : Return "'" & New Guid(v).ToString() & "'"
                End Select
            Case &H6A, &H6C, &H37, &H3F
                r.U8() : r.U8()
                Dim scale = r.U8()
                Dim n = r.U8()
                If n = 0 Then Return "NULL"
                Dim sign = r.U8()
                Dim mag = r.Bytes(n - 1)
                Dim big As New System.Numerics.BigInteger(mag.Concat(New Byte() {0}).ToArray())
                Dim digits = big.ToString().PadLeft(scale + 1, "0"c)
                If scale > 0 Then digits = digits.Insert(digits.Length - scale, ".")
                Return If(sign = 0, "(-" & digits & ")", digits)
            Case &H28
                Dim n = r.U8()
                If n = 0 Then Return "NULL"
                Return "'" & New DateTime(1, 1, 1).AddDays(r.UInt(3)).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) & "'"
            Case &H29, &H2A, &H2B
                Dim scale = r.U8()
                Dim n = r.U8()
                If n = 0 Then Return "NULL"
                Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim ticks = r.UInt(tlen) * CLng(Math.Pow(10, 7 - scale))
                If t = &H29 Then Return "'" & New TimeSpan(ticks).ToString("c", CultureInfo.InvariantCulture) & "'"
                Dim d = New DateTime(1, 1, 1).AddDays(r.UInt(3)).AddTicks(ticks)
                If t = &H2B Then
                    r.Bytes(2) ' offset: the value itself is UTC
                    Return "'" & d.ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture) & "+00'::timestamptz"
                End If
                Return DateLit(d)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim max = r.U16()
                Dim col As Byte() = Nothing
                If t <> &HA5 AndAlso t <> &HAD Then col = r.Bytes(5)
                Dim v As Byte()
                If max = &HFFFF Then
                    v = r.Plp()
                Else
                    Dim n = r.U16()
                    v = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                If v Is Nothing Then Return "NULL"
                If col Is Nothing Then Return BinLit(v)
                Return TSqlTranslator.PgString(If(t = &HE7 OrElse t = &HEF, Encoding.Unicode, CodePage(col)).GetString(v))
            Case &H63, &H23, &H22
                r.I32()
                Dim col As Byte() = Nothing
                If t <> &H22 Then col = r.Bytes(5)
                Dim n = r.I32()
                If n = -1 Then Return "NULL"
                Dim v = r.Bytes(n)
                If t = &H22 Then Return BinLit(v)
                Return TSqlTranslator.PgString(If(t = &H63, Encoding.Unicode, CodePage(col)).GetString(v))
            Case Else
                Throw New NotSupportedException("parameter type 0x" & t.ToString("X2") & " is not supported by the stand-in")
        End Select
    End Function

    Private Shared Function Num(v As Object) As String
        Dim s = Convert.ToString(v, CultureInfo.InvariantCulture)
        If TypeOf v Is Double Then s = CDbl(v).ToString("R", CultureInfo.InvariantCulture)
        If TypeOf v Is Single Then s = CSng(v).ToString("R", CultureInfo.InvariantCulture)
        If TypeOf v Is Double OrElse TypeOf v Is Single Then Return "CAST('" & s & "' AS double precision)"
        If s.StartsWith("-") Then Return "(" & s & ")"
        Return s
    End Function
    Private Shared Function DateLit(d As DateTime) As String
        Return "'" & d.ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture) & "'"
    End Function
    Private Shared Function BinLit(v As Byte()) As String
        Return "'\x" & Convert.ToHexString(v) & "'::bytea"
    End Function
    Private Shared Function MoneyLit(v As Byte()) As String
        Dim m As Decimal
        If v.Length = 4 Then
            m = BitConverter.ToInt32(v, 0) / 10000D
        Else
            Dim hi = BitConverter.ToInt32(v, 0), lo = BitConverter.ToUInt32(v, 4)
            m = ((CLng(hi) << 32) Or lo) / 10000D
        End If
        Return Num(m)
    End Function
    Private Shared Function OldDate(v As Byte()) As DateTime
        If v.Length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(v, 0)).AddMinutes(BitConverter.ToUInt16(v, 2))
        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(v, 0)).AddTicks(CLng(Math.Round(BitConverter.ToUInt32(v, 4) * 100000D / 3D)))
    End Function

    Private Sub Rpc(b As Byte())
        Dim r As New Reader With {.B = b, .P = SkipHeaders(b)}
        Dim sql As String = Nothing
        Dim pars As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim procName As String
        Try
            Dim nl = r.U16()
            If nl = &HFFFF Then
                Dim id = r.U16()
                ' Only procedure id 10 is mapped to a name. Other well-known ids, such as the
                ' prepared-statement procedures, become "proc#" names and are rejected below with
                ' error 2812, while SQL Server runs them.
                procName = If(id = 10, "sp_executesql", "proc#" & id)
            Else
                procName = Encoding.Unicode.GetString(r.Bytes(nl * 2))
            End If
            r.U16()
            Dim idx = 0
            While r.P < b.Length
                ' The loop stops at the first batch separator, so only the first RPC of a batched
                ' request is run and answered. SQL Server executes every RPC in the message.
                If b(r.P) = &H80 OrElse b(r.P) = &HFF OrElse b(r.P) = &HFE Then Exit While
                Dim name = Encoding.Unicode.GetString(r.Bytes(r.U8() * 2))
                ' The parameter status byte is skipped, so output parameters are read as plain
                ' inputs. No RETURNVALUE tokens are sent back, unlike SQL Server.
                r.U8()
                Dim lit = ReadParam(r)
                If idx = 0 Then
                    sql = If(lit = "NULL", "", lit.Substring(1, lit.Length - 2).Replace("''", "'"))
                ElseIf idx > 1 OrElse Not procName.EndsWith("executesql", StringComparison.OrdinalIgnoreCase) Then
                    pars(name) = lit
                End If
                idx += 1
            End While
        Catch ex As Exception
            SendError(ex.Message, 50000, 16) : Done(&HFE, 2, 0, 0) : Send()
            Return
        End Try
        If procName.EndsWith("executesql", StringComparison.OrdinalIgnoreCase) Then
            RunSql(If(sql, ""), pars, True)
        ElseIf procName.EndsWith("sp_reset_connection", StringComparison.OrdinalIgnoreCase) Then
            ResetSession()
            Done(&HFE, 0, 0, 0)
        Else
            SendError("Could not find stored procedure '" & procName & "'.", 2812, 16)
            Done(&HFE, 2, 0, 0)
        End If
        Send()
    End Sub

    ' ---------- statements ----------

    Private Sub RunSql(sql As String, pars As Dictionary(Of String, String), inProc As Boolean)
        If Program.Verbose Then Console.Error.WriteLine("[" & Spid & "] T-SQL: " & sql)
        Dim toks = TSqlTranslator.Tokenize(sql)
        If pars IsNot Nothing Then
            Dim empty As New List(Of Integer)
            For i = 0 To toks.Count - 1
                Dim lit As String = Nothing
                If toks(i).Kind = "P"c AndAlso pars.TryGetValue(toks(i).Text, lit) Then
                    toks(i) = New Tok("R"c, lit)
                    If lit = "''" Then empty.Add(i)
                End If
            Next
            If empty.Count > 0 Then EmptyStrings(toks, empty)
        End If
        Dim qnames = TSqlTranslator.QueryNames(toks)
        Dim stmts = TSqlTranslator.SplitStatements(toks)
        Dim doneKind As Byte = If(inProc, &HFF, &HFD)
        Dim failed = False
        For Each st In stmts
            Try
                If st(0).IsWord("SET") AndAlso st.Count >= 3 AndAlso st(1).IsWord("FMTONLY") Then
                    FmtOnly = st(2).IsWord("ON")
                ElseIf st(0).IsWord("SET") AndAlso st.Count >= 3 AndAlso st(1).IsWord("NO_BROWSETABLE") Then
                    Browse = st(2).IsWord("ON")
                Else
                    Dim pgSql = Tr.TranslateStatement(st)
                    If pgSql IsNot Nothing Then
                        ExecStatement(pgSql, st, qnames, doneKind)
                        If pgSql = "BEGIN" Then InTran = True
                        If pgSql = "COMMIT" OrElse pgSql = "ROLLBACK" Then InTran = False
                    End If
                End If
            Catch ex As Exception
                If Program.Verbose OrElse Not TypeOf ex Is PostgresException Then Console.Error.WriteLine("[" & Spid & "] error: " & ex.Message)
                ' Errors carry number 50000 or 50001 rather than SQL Server's own error numbers.
                ' Exit For then skips the rest of the batch after the first failure, whereas in
                ' SQL Server many statement-level errors let the remaining statements run.
                SendError(ErrText(ex), If(TypeOf ex Is PostgresException, 50000, 50001), 16)
                Done(doneKind, 2 Or 1, 0, 0)
                failed = True
                Exit For
            End Try
        Next
        If inProc Then
            W(&H79) : W32(If(failed, -6, 0))
            Done(&HFE, If(failed, 2, 0), 0, 0)
        Else
            Done(&HFD, If(failed, 2, 0), 0, 0)
        End If
    End Sub

    ' T-SQL turns '' into 0 for an int column and 1900-01-01 for a date column: find the column each empty
    ' string parameter is compared with or stored in, and give PostgreSQL that value.
    Private Sub EmptyStrings(toks As List(Of Tok), at As List(Of Integer))
        Dim kinds = Program.ColumnKindsOf(Pg)
        For Each j In at
            Dim col As Tok = Nothing
            Dim cmp = Function(k As Integer) k >= 0 AndAlso k < toks.Count AndAlso toks(k).Kind = "O"c AndAlso "= <> != < > <= >=".Split(" "c).Contains(toks(k).Text)
            If cmp(j - 1) AndAlso j >= 2 Then col = toks(j - 2)
            If col Is Nothing AndAlso cmp(j + 1) AndAlso j + 2 < toks.Count Then col = toks(j + 2)
            If col Is Nothing Then
                ' INSERT INTO t (a, b) VALUES (@a, @b): the column at the same place in the list
                Dim v = toks.FindLastIndex(j, Function(x) x.IsWord("VALUES"))
                Dim ins = toks.FindLastIndex(j, Function(x) x.IsWord("INSERT"))
                If v > 0 AndAlso ins >= 0 AndAlso ins < v Then
                    Dim pos = 0, d = 0
                    For k = v + 1 To j - 1
                        If toks(k).IsOp("(") Then d += 1
                        If toks(k).IsOp(")") Then d -= 1
                        If d = 1 AndAlso toks(k).IsOp(",") Then pos += 1
                    Next
                    Dim open = toks.FindIndex(ins, Function(x) x.IsOp("("))
                    Dim n = 0
                    For k = open + 1 To v - 1
                        If toks(k).IsOp(",") Then n += 1
                        If n = pos AndAlso (toks(k).Kind = "W"c OrElse toks(k).Kind = "Q"c) Then col = toks(k) : Exit For
                    Next
                End If
            End If
            If col Is Nothing OrElse (col.Kind <> "W"c AndAlso col.Kind <> "Q"c) Then Continue For
            Dim kind As String = Nothing
            If Not kinds.TryGetValue(col.Text.ToLowerInvariant(), kind) Then Continue For
            If kind = "int" OrElse kind = "bool" Then toks(j) = New Tok("R"c, "'0'")
            If kind = "date" Then toks(j) = New Tok("R"c, "'1900-01-01'")
        Next
    End Sub

    Private Sub ExecStatement(pgSql As String, st As List(Of Tok), qnames As Dictionary(Of String, String), doneKind As Byte)
        If Program.Verbose Then Console.Error.WriteLine("[" & Spid & "] " & pgSql)
        Dim verb = st(0).Text.ToUpperInvariant()
        Dim curCmd = 0
        Select Case verb
            Case "SELECT", "WITH" : curCmd = &HC1
            Case "INSERT" : curCmd = &HC3
            Case "DELETE" : curCmd = &HC4
            Case "UPDATE" : curCmd = &HC5
        End Select
        If FmtOnly AndAlso curCmd <> &HC1 Then
            Done(doneKind, 1, 0, 0) : Return
        End If
        Dim tables = Program.TablesOf(Pg)
        Using cmd As New NpgsqlCommand(pgSql, Pg)
            cmd.CommandTimeout = 0
            Using rd = cmd.ExecuteReader(If(FmtOnly, CommandBehavior.SchemaOnly, CommandBehavior.Default) Or If(Browse, CommandBehavior.KeyInfo, CommandBehavior.Default))
                If rd.FieldCount = 0 Then
                    Dim ra = rd.RecordsAffected
                    Tr.LastRowCount = Math.Max(ra, 0)
                    Done(doneKind, 1 Or If(ra >= 0, &H10, 0), curCmd, Math.Max(ra, 0))
                    Return
                End If
                Dim cols As New List(Of ColInfo)
                Dim schema As System.Collections.ObjectModel.ReadOnlyCollection(Of Npgsql.Schema.NpgsqlDbColumn) = Nothing
                schema = rd.GetColumnSchema()
                For i = 0 To rd.FieldCount - 1
                    Dim tbl As String = Nothing
                    If schema(i).TableOID <> 0 Then tables.TryGetValue(schema(i).TableOID, tbl)
                    Dim c As New ColInfo With {.Name = Tr.ColumnName(rd.GetName(i), qnames, tbl)}
                    Dim ft = rd.GetFieldType(i)
                    Dim tn = rd.GetDataTypeName(i)
                    If ft Is GetType(Integer) Then
                        c.Kind = "int4"
                    ElseIf ft Is GetType(Long) Then
                        c.Kind = "int8"
                    ElseIf ft Is GetType(Short) Then
                        c.Kind = "int2"
                    ElseIf ft Is GetType(Decimal) Then
                        c.Kind = "dec"
                    ElseIf ft Is GetType(Boolean) Then
                        c.Kind = "bit"
                    ElseIf ft Is GetType(Double) Then
                        c.Kind = "flt8"
                    ElseIf ft Is GetType(Single) Then
                        c.Kind = "flt4"
                    ElseIf ft Is GetType(DateTime) Then
                        c.Kind = "dt2"
                    ElseIf ft Is GetType(DateOnly) Then
                        c.Kind = "date"
                    ElseIf ft Is GetType(TimeOnly) Then
                        c.Kind = "time"
                    ElseIf ft Is GetType(TimeSpan) Then
                        c.Kind = "time"
                    ElseIf ft Is GetType(Byte()) Then
                        c.Kind = "bin"
                    ElseIf ft Is GetType(Guid) Then
                        c.Kind = "guid"
                    Else
                        c.Kind = "str"
                    End If
                    If Browse Then
                        Dim s = schema(i)
                        If s.BaseTableName IsNot Nothing AndAlso s.BaseColumnName IsNot Nothing Then
                            c.BaseTable = Tr.ColumnName(s.BaseTableName, qnames)
                            c.BaseColumn = Tr.ColumnName(s.BaseColumnName, qnames, s.BaseTableName)
                            c.Key = s.IsKey.GetValueOrDefault()
                            c.Identity = s.IsAutoIncrement.GetValueOrDefault() OrElse s.IsIdentity.GetValueOrDefault()
                        Else
                            c.Expr = True
                        End If
                    End If
                    cols.Add(c)
                Next
                Dim rows As New List(Of Object())
                While rd.Read()
                    Dim v(cols.Count - 1) As Object
                    For i = 0 To cols.Count - 1
                        Try
                            v(i) = rd.GetValue(i)
                        Catch ex As InvalidCastException
                            v(i) = rd.GetFieldValue(Of Double)(i)
                            cols(i).Kind = "flt8"
                        End Try
                        If TypeOf v(i) Is DateTime AndAlso CDate(v(i)).Kind = DateTimeKind.Utc Then v(i) = CDate(v(i)).ToLocalTime()
                    Next
                    rows.Add(v)
                End While
                For i = 0 To cols.Count - 1
                    Dim c = cols(i)
                    If c.Kind = "dec" Then
                        For Each v In rows
                            If TypeOf v(i) Is Decimal Then c.Scale = Math.Max(c.Scale, CInt(CDec(v(i)).Scale))
                        Next
                    ElseIf c.Kind = "int8" AndAlso schema(i).TableOID = 0 Then
                        ' COUNT(*) and SUM(int) are int in T-SQL
                        Dim n = i
                        If rows.TrueForAll(Function(v) Not TypeOf v(n) Is Long OrElse (CLng(v(n)) >= Integer.MinValue AndAlso CLng(v(n)) <= Integer.MaxValue)) Then c.Kind = "int4"
                    End If
                Next
                Tr.LastRowCount = rows.Count
                WriteResults(cols, rows)
                Done(doneKind, 1 Or &H10, &HC1, rows.Count)
            End Using
        End Using
    End Sub

    Private Sub WriteResults(cols As List(Of ColInfo), rows As List(Of Object()))
        W(&H81) : W16(cols.Count)
        For Each c In cols
            W32(0)
            Dim flags = 1   ' always nullable: the client reads non-nullable columns as fixed-length types
            If Not c.Expr Then flags = flags Or &H8
            If c.Identity Then flags = flags Or &H10
            W16(flags)
            Select Case c.Kind
                Case "int4" : W(&H26, 4)
                Case "int8" : W(&H26, 8)
                Case "int2" : W(&H26, 2)
                Case "bit" : W(&H68, 1)
                Case "dec" : W(&H6A, 17, 38, CByte(c.Scale))
                Case "flt8" : W(&H6D, 8)
                Case "flt4" : W(&H6D, 4)
                ' Every string column is described as nvarchar(max) with the fixed collation,
                ' every binary as varbinary(max), every decimal with precision 38 and every
                ' date-time as datetime2(7). SQL Server reports each column's declared type and
                ' length instead.
                Case "str" : W(&HE7, &HFF, &HFF) : W(Collation)
                Case "bin" : W(&HA5, &HFF, &HFF)
                Case "dt2" : W(&H2A, 7)
                Case "date" : W(&H28)
                Case "time" : W(&H29, 7)
                Case "guid" : W(&H24, 16)
            End Select
            BVarchar(c.Name)
        Next
        If Browse Then
            Dim tables As New List(Of String)
            For Each c In cols
                If c.BaseTable IsNot Nothing AndAlso Not tables.Contains(c.BaseTable) Then tables.Add(c.BaseTable)
            Next
            Token(&HA4, Sub()
                            For Each tn In tables
                                W(1) : UsVarchar(tn)
                            Next
                        End Sub)
            Token(&HA5, Sub()
                            For i = 0 To cols.Count - 1
                                Dim c = cols(i)
                                Dim st = 0
                                If c.Expr Then st = st Or 4
                                If c.Key Then st = st Or 8
                                Dim diff = c.BaseColumn IsNot Nothing AndAlso Not String.Equals(c.BaseColumn, c.Name, StringComparison.OrdinalIgnoreCase)
                                If diff Then st = st Or &H20
                                W(CByte(i + 1), CByte(If(c.BaseTable Is Nothing, 0, tables.IndexOf(c.BaseTable) + 1)), CByte(st))
                                If diff Then BVarchar(c.BaseColumn)
                            Next
                        End Sub)
        End If
        For Each row In rows
            W(&HD1)
            For i = 0 To cols.Count - 1
                WriteValue(cols(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(c As ColInfo, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        If TypeOf v Is DateOnly Then v = CType(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        If TypeOf v Is TimeOnly Then v = CType(v, TimeOnly).ToTimeSpan()
        Select Case c.Kind
            Case "str", "bin"
                If isNull Then W64(-1) : Return
                Dim b As Byte()
                If c.Kind = "bin" AndAlso TypeOf v Is Byte() Then
                    b = CType(v, Byte())
                ElseIf TypeOf v Is String Then
                    ' Embedded NUL characters are removed from string values, which SQL Server
                    ' would return unchanged.
                    b = Encoding.Unicode.GetBytes(CStr(v).Replace(ChrW(0), ""))
                Else
                    b = Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
                End If
                W64(b.Length)
                If b.Length > 0 Then W32(b.Length) : W(b)
                W32(0)
                Return
        End Select
        If isNull Then W(0) : Return
        Select Case c.Kind
            Case "int4" : W(4) : W32(Convert.ToInt32(v))
            Case "int8" : W(8) : W64(Convert.ToInt64(v))
            Case "int2" : W(2) : W16(Convert.ToInt16(v))
            Case "bit" : W(1, CByte(If(CBool(v), 1, 0)))
            Case "flt8" : W(8) : W(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case "flt4" : W(4) : W(BitConverter.GetBytes(Convert.ToSingle(v)))
            Case "dec"
                Dim d = CDec(v)
                If d.Scale < c.Scale Then d *= New Decimal(1, 0, 0, False, CByte(c.Scale - d.Scale))
                Dim bits = Decimal.GetBits(d)
                W(17, CByte(If(d < 0, 0, 1)))
                W32(bits(0)) : W32(bits(1)) : W32(bits(2)) : W32(0)
            Case "dt2"
                Dim d = CDate(v)
                W(8) : WTime(d.TimeOfDay.Ticks) : WDays(d)
            Case "date"
                W(3) : WDays(CDate(v))
            Case "time"
                Dim ts = CType(v, TimeSpan)
                W(5) : WTime(((ts.Ticks Mod TimeSpan.TicksPerDay) + TimeSpan.TicksPerDay) Mod TimeSpan.TicksPerDay)
            Case "guid" : W(16) : W(CType(v, Guid).ToByteArray())
        End Select
    End Sub

    Private Sub WTime(ticks As Long)
        W(CByte(ticks And &HFF), CByte((ticks >> 8) And &HFF), CByte((ticks >> 16) And &HFF), CByte((ticks >> 24) And &HFF), CByte((ticks >> 32) And &HFF))
    End Sub
    Private Sub WDays(d As DateTime)
        Dim days = CInt((d.Date - DateTime.MinValue).TotalDays)
        W(CByte(days And &HFF), CByte((days >> 8) And &HFF), CByte((days >> 16) And &HFF))
    End Sub
End Class
