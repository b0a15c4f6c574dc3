' A stand-in for Microsoft SQL Server used for development and tests: it speaks part of TDS over SQLite.
' This file is the TDS side: the listener, packet framing, PRELOGIN, LOGIN7, SQL batches, RPC sp_executesql,
' transaction-manager requests and ATTENTION, as Mono's System.Data.SqlClient uses them.
' Usage: SqlServer [port=1433] [database file=CD.db] [schema.sql]

Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Threading

''' <summary>
''' Serves SQL Server's TDS protocol on the loopback address and runs the SQL on SQLite through
''' SqlEngine. Main prepares the database file from its arguments. It then gives each accepted
''' connection a background thread and a TdsSession. The session reads framed messages, dispatches
''' them by packet type and sends back the tokens a TokenWriter built for that one request.
''' TdsParams turns RPC parameters into SQLite values bound by name, and each session owns its own
''' SqlEngine, disposed when the connection closes.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = If(args.Length > 0 AndAlso args(0) <> "", Integer.Parse(args(0)), 1433)
        Dim dbFile = If(args.Length > 1, args(1), "CD.db")
        Dim schemaFile = If(args.Length > 2, args(2), Nothing)
        Try
            SqlEngine.Init(dbFile, schemaFile)
        Catch ex As Exception
            Console.Error.WriteLine("SqlServer stub: cannot prepare " & dbFile & ": " & ex.Message)
            Return 1
        End Try
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine($"listening on 127.0.0.1:{port}")
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub()
                                    Dim session As New TdsSession(client)
                                    session.Run()
                                End Sub) With {.IsBackground = True}
            t.Start()
        Loop
    End Function
End Module

''' <summary>One client connection (a thread each).</summary>
Class TdsSession
    ''' <summary>The collation sent in ENVCHANGE 7 and in NVARCHAR metadata; the client copies it into its parameters.
    ''' Chinese (Taiwan), code page 950, so that varchar parameters keep the project's Chinese text.</summary>
    Friend Shared ReadOnly Collation As Byte() = {&H4, &H4, &HD0, &H0, &H0}
    Friend Const ServerName As String = "SQLSTUB"

    Private ReadOnly client As TcpClient
    Private stream As NetworkStream
    Private packetSize As Integer = 4096
    Private engine As SqlEngine

    Sub New(client As TcpClient)
        Me.client = client
    End Sub

    Sub Run()
        Try
            client.NoDelay = True
            stream = client.GetStream()
            engine = New SqlEngine()
            Do
                Dim type, status As Byte
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                If (status And &H18) <> 0 Then engine.Reset()   ' RESETCONNECTION from the pool
                Dim w As New TokenWriter()
                Try
                    Select Case type
                        Case &H12 : SendPreLogin() : Continue Do
                        Case &H10 : Login(payload, w)
                        Case &H1 : Execute(Encoding.Unicode.GetString(payload, HeadersLength(payload), payload.Length - HeadersLength(payload)), Nothing, w, False)
                        Case &H3 : Rpc(payload, w)
                        Case &HE : TransactionRequest(payload, w)
                        ' ATTENTION only gets a DONE with the attention bit set. Each request runs
                        ' to completion before the next message is read, so no batch is ever
                        ' running to cancel, whereas SQL Server stops the batch in progress.
                        Case &H6 : w.Done(&HFD, &H20, 0, 0)      ' ATTENTION: acknowledge
                        Case Else
                            w.ErrorToken(50000, 16, $"Unsupported TDS request type 0x{type:X2}.")
                            w.Done(&HFD, &H2, 0, 0)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    Console.Error.WriteLine("SqlServer stub: request failed: " & ex.ToString())
                    w = New TokenWriter()
                    w.ErrorToken(If(TypeOf ex Is SqlFailure, CType(ex, SqlFailure).Number, 50000), 16, ex.Message)
                    w.Done(&HFD, &H2, 0, 0)
                End Try
                Send(w.ToArray())
            Loop
        Catch ex As IOException
            ' the client went away
        Catch ex As Exception
            Console.Error.WriteLine("SqlServer stub: connection failed: " & ex.ToString())
        Finally
            engine?.Dispose()
            client.Dispose()
        End Try
    End Sub

    ' ---- framing: 8-byte header, length big-endian; only the EOM bit (1) ends a message ----

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Dim first = True
        Do
            Try
                stream.ReadExactly(header, 0, 8)
            Catch ex As EndOfStreamException
                Return Nothing
            End Try
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim data(length - 9) As Byte
            stream.ReadExactly(data, 0, data.Length)
            body.Write(data, 0, data.Length)
            If first Then type = header(0) : status = header(1) : first = False
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Sub Send(payload As Byte())
        Dim max = packetSize - 8, offset = 0, id = 1
        Do
            Dim n = Math.Min(max, payload.Length - offset)
            Dim last = offset + n >= payload.Length
            Dim packet(n + 7) As Byte
            packet(0) = &H4
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And &HFF)
            ' Every connection reports SPID 51, unlike SQL Server, which gives each session its
            ' own SPID.
            packet(4) = 0 : packet(5) = 51        ' SPID
            packet(6) = CByte(id And &HFF)
            Buffer.BlockCopy(payload, offset, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            offset += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function HeadersLength(p As Byte()) As Integer
        If p.Length < 4 Then Return 0
        Dim total = BitConverter.ToInt32(p, 0)
        Return If(total >= 4 AndAlso total <= p.Length, total, 0)
    End Function

    ' ---- PRELOGIN and LOGIN7 ----

    Private Sub SendPreLogin()
        ' VERSION 15.0.2000, ENCRYPTION 0x02 (not supported: no TLS), INSTOPT 0, MARS 0
        Send({&H0, &H0, &H15, &H0, &H6, &H1, &H0, &H1B, &H0, &H1, &H2, &H0, &H1C, &H0, &H1, &H4, &H0, &H1D, &H0, &H1, &HFF,
              &HF, &H0, &H7, &HD0, &H0, &H0, &H2, &H0, &H0})
    End Sub

    ''' <summary>
    ''' The user name and password in LOGIN7 are never read, so every login succeeds. SQL Server
    ''' checks them and refuses a bad login with error 18456.
    ''' </summary>
    Private Sub Login(p As Byte(), w As TokenWriter)
        Dim asked = If(p.Length >= 12, BitConverter.ToInt32(p, 8), 4096)
        packetSize = If(asked >= 512 AndAlso asked <= 32767, asked, 4096)
        Dim db = "CD"
        If p.Length >= 72 Then
            Dim off = BitConverter.ToUInt16(p, 68), len = BitConverter.ToUInt16(p, 70)
            If len > 0 AndAlso off + len * 2 <= p.Length Then db = Encoding.Unicode.GetString(p, off, len * 2)
        End If
        ' Any database name is reported as the new current database without a check. SQL Server
        ' refuses an unknown database with error 4060.
        w.EnvChange(1, db, "master")
        w.EnvChangeCollation(Collation)
        w.EnvChange(2, "us_english", "")
        w.LoginAck(ServerName)
        w.EnvChange(4, packetSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
    End Sub

    ' ---- requests ----

    ''' <summary>Runs a batch and writes its tokens. In an RPC (inProc) the statements end with DONEINPROC and the caller adds DONEPROC.</summary>
    Private Function Execute(sql As String, params As Dictionary(Of String, Object), w As TokenWriter, inProc As Boolean) As Boolean
        Dim results As New List(Of StmtResult)
        Dim failure As SqlFailure = Nothing
        Try
            engine.Execute(sql, params, results)
        Catch ex As SqlFailure
            failure = ex
        Catch ex As Microsoft.Data.Sqlite.SqliteException
            failure = MapSqliteError(ex)
        Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            failure = New SqlFailure(50000, ex.Message)
        End Try
        If failure IsNot Nothing Then Console.Error.WriteLine($"SqlServer stub: error {failure.Number}: {failure.Message} -- in: {RegularExpressions.Regex.Replace(sql, "\s+", " ")}")
        For i = 0 To results.Count - 1
            Dim r = results(i)
            If r.Columns IsNot Nothing Then
                w.ColMetadata(r.Columns)
                For Each row In r.Rows
                    w.Row(r.Columns, row)
                Next
            End If
            Dim more = inProc OrElse i < results.Count - 1 OrElse failure IsNot Nothing
            w.Done(CByte(If(inProc, &HFF, &HFD)), CUShort(If(r.HasCount, &H10, 0) Or If(more, 1, 0)), r.CurCmd, r.Count)
        Next
        If failure IsNot Nothing Then
            w.ErrorToken(failure.Number, 16, failure.Message)
            If Not inProc Then w.Done(&HFD, &H2, 0, 0)
        ElseIf results.Count = 0 AndAlso Not inProc Then
            w.Done(&HFD, 0, 0, 0)
        End If
        Return failure Is Nothing
    End Function

    ''' <summary>
    ''' Only missing tables or columns, UNIQUE and NOT NULL violations and syntax errors get SQL
    ''' Server's numbers (208, 207, 2627, 515, 102). Every other SQLite error becomes 50000, where
    ''' SQL Server reports a specific number.
    ''' </summary>
    Private Shared Function MapSqliteError(ex As Microsoft.Data.Sqlite.SqliteException) As SqlFailure
        Dim msg = RegularExpressions.Regex.Replace(ex.Message, "^SQLite Error \d+: '(.*)'\.?$", "$1", RegularExpressions.RegexOptions.Singleline)
        Dim m = RegularExpressions.Regex.Match(msg, "no such (table|column): (\S+)")
        If m.Success Then Return New SqlFailure(If(m.Groups(1).Value = "table", 208, 207),
            $"Invalid {If(m.Groups(1).Value = "table", "object", "column")} name '{m.Groups(2).Value.Trim("'"c, "."c)}'. ({msg})")
        If msg.Contains("UNIQUE constraint failed") Then Return New SqlFailure(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key. (" & msg & ")")
        If msg.Contains("NOT NULL constraint failed") Then Return New SqlFailure(515, "Cannot insert the value NULL into a column that does not allow nulls. (" & msg & ")")
        If msg.Contains("syntax error") Then Return New SqlFailure(102, "Incorrect syntax. (" & msg & ")")
        Return New SqlFailure(50000, msg)
    End Function

    ''' <summary>RPC: sp_executesql (ProcID 10 or by name) with its typed parameters, bound by name.</summary>
    Private Sub Rpc(p As Byte(), w As TokenWriter)
        Dim r As New BinaryReader(New MemoryStream(p), Encoding.Unicode)
        r.BaseStream.Position = HeadersLength(p)
        Do While r.BaseStream.Position < p.Length
            Dim nameLen = r.ReadUInt16()
            Dim proc As String
            If nameLen = &HFFFF Then
                Dim id = r.ReadUInt16()
                proc = If(id = 10, "sp_executesql", "procedure id " & id)
            Else
                proc = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
            End If
            r.ReadUInt16()                                        ' option flags
            Dim values As New List(Of Object)
            Dim named As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Do While r.BaseStream.Position < p.Length
                Dim b = p(CInt(r.BaseStream.Position))
                If b = &H80 OrElse b = &HFF OrElse b = &HFE Then r.ReadByte() : Exit Do   ' next RPC of a batch
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()                                      ' status flags
                Dim v = TdsParams.Read(r)
                values.Add(v)
                If name <> "" Then named(name.TrimStart("@"c)) = v
            Loop
            Dim ok As Boolean
            ' Only sp_executesql is run. Any other procedure name, system procedures included,
            ' gets error 2812 here, where SQL Server would run it.
            If proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) AndAlso values.Count > 0 Then
                ok = Execute(CStr(values(0)), named, w, True)
            Else
                w.ErrorToken(2812, 16, $"Could not find stored procedure '{proc}'.")
                ok = False
            End If
            w.ReturnStatus(If(ok, 0, -6))
            Dim more = r.BaseStream.Position < p.Length
            w.Done(&HFE, CUShort(If(ok, 0, 2) Or If(more, 1, 0)), &HE0, 0)
        Loop
    End Sub

    ''' <summary>Transaction manager: begin (5), commit (7), rollback (8), save (9) on the SQLite connection; DONE answers.</summary>
    Private Sub TransactionRequest(p As Byte(), w As TokenWriter)
        Dim at = HeadersLength(p)
        Dim request = BitConverter.ToUInt16(p, at)
        Select Case request
            Case 5 : engine.BeginTransaction()
            Case 7, 8
                engine.EndTransaction(request = 7)
                Dim nameLen = p(at + 2)
                Dim flagsAt = at + 3 + nameLen * 2
                If flagsAt < p.Length AndAlso (p(flagsAt) And 1) <> 0 Then engine.BeginTransaction()   ' "begin a new one"
            ' SAVE TRANSACTION is acknowledged but sets no savepoint, unlike SQL Server, where a
            ' later rollback to that name undoes only the work after it.
            Case 9
            Case Else
                w.ErrorToken(50000, 16, $"Unsupported transaction request {request}.")
                w.Done(&HFD, 2, 0, 0)
                Return
        End Select
        w.Done(&HFD, 0, 0, 0)
    End Sub
End Class

''' <summary>Reads one RPC parameter (TYPE_INFO + value) into a value for SQLite: Long, Double, String, Byte() or Nothing.
''' Dates become text "yyyy/MM/dd HH:mm:ss".</summary>
Module TdsParams
    Function Read(r As BinaryReader) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H1F : Return Nothing                                    ' NULLTYPE
            Case &H30, &H32 : Return CLng(r.ReadByte())                   ' INT1, BIT
            Case &H34 : Return CLng(r.ReadInt16())
            Case &H38 : Return CLng(r.ReadInt32())
            Case &H7F : Return r.ReadInt64()
            Case &H3B : Return CDbl(r.ReadSingle())
            Case &H3E : Return r.ReadDouble()
            Case &H3C, &H7A, &H3D, &H3A : Return Fixed(t, r.ReadBytes(If(t = &H7A OrElse t = &H3A, 4, 8)))
            Case &H24, &H26, &H68, &H6D, &H6E, &H6F, &H6A, &H6C, &H25, &H2D, &H27, &H2F
                r.ReadByte()                                              ' max length
                Dim scale = 0
                If t = &H6A OrElse t = &H6C Then r.ReadByte() : scale = r.ReadByte()
                Dim coll = If(t = &H27 OrElse t = &H2F, r.ReadBytes(5), Nothing)
                Dim len = r.ReadByte()
                If len = 0 AndAlso t <> &H27 AndAlso t <> &H2F AndAlso t <> &H25 AndAlso t <> &H2D Then Return Nothing
                Dim b = r.ReadBytes(len)
                Select Case t
                    Case &H26
                        Select Case len
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return CLng(b(0))
                    Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E : Return Fixed(If(len = 4, CByte(&H7A), CByte(&H3C)), b)
                    Case &H6F : Return Fixed(If(len = 4, CByte(&H3A), CByte(&H3D)), b)
                    Case &H6A, &H6C
                        Dim mag(b.Length - 1) As Byte                     ' LE magnitude + a 0 so it reads unsigned
                        Buffer.BlockCopy(b, 1, mag, 0, b.Length - 1)
                        Dim n = New BigInteger(mag) * If(b(0) = 0, -1, 1)
                        If scale = 0 AndAlso n >= Long.MinValue AndAlso n <= Long.MaxValue Then Return CLng(n)
                        Return CDbl(n) / Math.Pow(10, scale)
                    Case &H24 : Return New Guid(b).ToString().ToUpperInvariant()
                    Case &H27, &H2F : Return CollationEncoding(coll).GetString(b)
                    Case Else : Return b
                End Select
            Case &H28, &H29, &H2A, &H2B                                   ' DATE, TIME, DATETIME2, DATETIMEOFFSET
                Dim scale = If(t = &H28, 0, CInt(r.ReadByte()))
                Dim len = r.ReadByte()
                If len = 0 Then Return Nothing
                Dim b = r.ReadBytes(len)
                Dim timeLen = If(t = &H28, 0, If(scale <= 2, 3, If(scale <= 4, 4, 5)))
                Dim time = TimeSpan.Zero
                If timeLen > 0 Then
                    Dim units As Long = 0
                    For i = timeLen - 1 To 0 Step -1 : units = (units << 8) Or b(i) : Next
                    time = TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
                End If
                If t = &H29 Then Return New DateTime(1900, 1, 1).Add(time).ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                Dim days = b(timeLen) Or (CInt(b(timeLen + 1)) << 8) Or (CInt(b(timeLen + 2)) << 16)
                Dim d = New DateTime(1, 1, 1).AddDays(days).Add(time)
                If t = &H2B Then d = d.AddMinutes(BitConverter.ToInt16(b, timeLen + 3))
                Return SqlEngine.DateText(d)
            Case &HA5, &HA7, &HAD, &HAF, &HE7, &HEF                       ' 2-byte lengths; max length FFFF = PLP
                Dim maxLen = r.ReadUInt16()
                Dim coll = If(t = &HA5 OrElse t = &HAD, Nothing, r.ReadBytes(5))
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim len = r.ReadUInt16()
                    data = If(len = &HFFFF, Nothing, r.ReadBytes(len))
                End If
                Return Decode(t, data, coll)
            Case &H22, &H23, &H63                                         ' IMAGE, TEXT, NTEXT: 4-byte lengths
                r.ReadInt32()
                Dim coll = If(t = &H22, Nothing, r.ReadBytes(5))
                Dim len = r.ReadInt32()
                Return Decode(t, If(len = -1, Nothing, r.ReadBytes(len)), coll)
            Case &HF1                                                     ' XML
                If r.ReadByte() = 1 Then
                    r.ReadBytes(r.ReadByte() * 2) : r.ReadBytes(r.ReadByte() * 2) : r.ReadBytes(r.ReadUInt16() * 2)
                End If
                Return Decode(&HE7, ReadPlp(r), Nothing)
        End Select
        Throw New SqlFailure(50000, $"Unsupported parameter type 0x{t:X2}.")
    End Function

    Private Function Decode(t As Byte, data As Byte(), coll As Byte()) As Object
        If data Is Nothing Then Return Nothing
        Select Case t
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return CollationEncoding(coll).GetString(data)
            Case Else : Return data
        End Select
    End Function

    Private Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim chunk = r.ReadUInt32()
            If chunk = 0 Then Return ms.ToArray()
            ms.Write(r.ReadBytes(CInt(chunk)), 0, CInt(chunk))
        Loop
    End Function

    ''' <summary>MONEY / SMALLMONEY (as Double) and DATETIME / SMALLDATETIME (as date text).</summary>
    Private Function Fixed(t As Byte, b As Byte()) As Object
        Select Case t
            Case &H3C : Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000.0
            Case &H7A : Return BitConverter.ToInt32(b, 0) / 10000.0
            Case &H3D : Return SqlEngine.DateText(New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3)))
            Case Else : Return SqlEngine.DateText(New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
        End Select
    End Function

    ''' <summary>The code page of a varchar parameter's collation (UTF-8 flag, else by LCID).</summary>
    Function CollationEncoding(coll As Byte()) As Encoding
        If coll Is Nothing OrElse coll.Length < 5 Then Return Encoding.UTF8
        If (coll(3) And &H4) <> 0 Then Return Encoding.UTF8
        Dim lcid = coll(0) Or (CInt(coll(1)) << 8) Or ((CInt(coll(2)) And &HF) << 16)
        If coll(4) <> 0 Then Return Encoding.GetEncoding(1252)          ' a SQL_ sort order: Latin1
        Select Case lcid
            Case &H404, &HC04, &H1404 : Return Encoding.GetEncoding(950)
            Case &H804, &H1004 : Return Encoding.GetEncoding(936)
            Case &H411 : Return Encoding.GetEncoding(932)
            Case &H412 : Return Encoding.GetEncoding(949)
            Case Else : Return Encoding.GetEncoding(1252)
        End Select
    End Function
End Module

''' <summary>Builds the tokens of one reply (all integers little-endian).</summary>
Class TokenWriter
    Private ReadOnly ms As New MemoryStream()
    Private ReadOnly w As New BinaryWriter(ms)

    Function ToArray() As Byte()
        w.Flush()
        Return ms.ToArray()
    End Function

    Private Sub BVarChar(s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        w.Write(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Sub EnvChangeCollation(collation As Byte())
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7))
        w.Write(CByte(5)) : w.Write(collation) : w.Write(CByte(0))
    End Sub

    Sub LoginAck(server As String)
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + 2 * server.Length))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})           ' TDS 7.4
        BVarChar(server) : w.Write(New Byte() {&HF, 0, &H7, &HD0})        ' 15.0.2000
    End Sub

    Sub Done(token As Byte, status As UShort, curCmd As UShort, count As Long)
        w.Write(token) : w.Write(status) : w.Write(curCmd) : w.Write(count)
    End Sub

    Sub ReturnStatus(value As Integer)
        w.Write(CByte(&H79)) : w.Write(value)
    End Sub

    Sub ErrorToken(number As Integer, severity As Byte, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * TdsSession.ServerName.Length + 1 + 4))
        ' The state is always 1, and the procedure and line (empty and 1) are fixed, where SQL
        ' Server reports the real state, procedure and line of the failing statement.
        w.Write(number) : w.Write(CByte(1)) : w.Write(severity)
        w.Write(CUShort(message.Length)) : w.Write(Encoding.Unicode.GetBytes(message))
        BVarChar(TdsSession.ServerName) : BVarChar("") : w.Write(1)          ' server, procedure, line 1
    End Sub

    Sub ColMetadata(cols As List(Of ColInfo))
        w.Write(CByte(&H81)) : w.Write(CUShort(cols.Count))
        For Each c In cols
            ' Every column is announced as nullable, whatever the table says, where SQL Server
            ' reports each column's real nullability.
            w.Write(0) : w.Write(CUShort(&H9))                           ' user type; flags: nullable, updatable unknown
            w.Write(c.TdsType)
            Select Case c.TdsType
                Case &H26, &H6D, &H6F, &H24 : w.Write(CByte(c.Size))
                Case &H68 : w.Write(CByte(1))
                Case &H6A : w.Write(DecimalLength(c.Prec)) : w.Write(CByte(c.Prec)) : w.Write(CByte(c.Scale))
                ' A non-max NVARCHAR column always announces 8000 bytes, whereas SQL Server
                ' reports the declared length (twice the character count).
                Case &HE7 : w.Write(CUShort(If(c.IsMax, &HFFFF, 8000))) : w.Write(TdsSession.Collation)
                Case &HA5 : w.Write(CUShort(If(c.IsMax, &HFFFF, 8000)))
            End Select
            Dim name = If(c.Name, "")
            BVarChar(If(name.Length > 128, name.Substring(0, 128), name))
        Next
    End Sub

    Private Shared Function DecimalLength(prec As Integer) As Byte
        Return CByte(If(prec <= 9, 5, If(prec <= 19, 9, If(prec <= 28, 13, 17))))
    End Function

    Sub Row(cols As List(Of ColInfo), values As Object())
        w.Write(CByte(&HD1))
        For i = 0 To cols.Count - 1
            Dim c = cols(i), v = values(i)
            Select Case c.TdsType
                Case &H26
                    If v Is Nothing Then w.Write(CByte(0)) : Continue For
                    w.Write(CByte(c.Size))
                    Dim l = CLng(v)
                    Select Case c.Size
                        Case 1 : w.Write(CByte(l))
                        Case 2 : w.Write(CShort(l))
                        Case 4 : w.Write(CInt(l))
                        Case Else : w.Write(l)
                    End Select
                Case &H68
                    If v Is Nothing Then w.Write(CByte(0)) Else w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
                Case &H6D
                    If v Is Nothing Then w.Write(CByte(0)) : Continue For
                    w.Write(CByte(c.Size))
                    If c.Size = 4 Then w.Write(CSng(v)) Else w.Write(CDbl(v))
                Case &H6F
                    If v Is Nothing Then w.Write(CByte(0)) : Continue For
                    Dim d = CDate(v)
                    Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                    w.Write(CByte(8)) : w.Write(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)) : w.Write(CUInt(Math.Min(ticks, 25919999)))
                Case &H6A
                    If v Is Nothing Then w.Write(CByte(0)) : Continue For
                    Dim len = DecimalLength(c.Prec)
                    Dim d = CDec(v)
                    Dim mag = New BigInteger(Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Scale)))).ToByteArray()
                    Dim bytes(len - 2) As Byte
                    Buffer.BlockCopy(mag, 0, bytes, 0, Math.Min(mag.Length, bytes.Length))
                    w.Write(len) : w.Write(CByte(If(d < 0, 0, 1))) : w.Write(bytes)
                Case &H24
                    If v Is Nothing Then w.Write(CByte(0)) Else w.Write(CByte(16)) : w.Write(CType(v, Guid).ToByteArray())
                Case Else                                                  ' NVARCHAR / BIGVARBINARY
                    Dim bytes = If(v Is Nothing, Nothing, If(TryCast(v, Byte()), Encoding.Unicode.GetBytes(CStr(v))))
                    If c.IsMax Then
                        If bytes Is Nothing Then w.Write(&HFFFFFFFFFFFFFFFFUL) : Continue For
                        w.Write(CULng(bytes.Length))
                        If bytes.Length > 0 Then w.Write(bytes.Length) : w.Write(bytes)
                        w.Write(0)
                    ElseIf bytes Is Nothing Then
                        w.Write(CUShort(&HFFFF))
                    Else
                        w.Write(CUShort(bytes.Length)) : w.Write(bytes)
                    End If
            End Select
        Next
    End Sub
End Class
