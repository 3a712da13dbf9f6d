' Part of the SQL Server stand-in (see Program.vb): one client connection speaking TDS 7.4 as Mono's managed SqlClient does:
' PRELOGIN (no encryption), LOGIN7, SQL batch, RPC (sp_executesql or a procedure by name), Transaction Manager requests.

Imports System.Net.Sockets
Imports System.Numerics

''' <summary>
''' Session serves one client connection and handles one message per loop pass. ReadMessage joins
''' the message's packets, and the packet type selects prelogin, login, SQL batch, RPC or
''' transaction-manager handling. Replies, including the engine's result sets and DONE tokens
''' delivered through the ISink members, accumulate in the shared Out buffer. Send then splits that
''' buffer into packets of the current size, and a size negotiated at login only takes effect after
''' that reply. Col chooses each result column's wire type, from its declared type or, when none is
''' declared, from its values.
''' </summary>
Friend Class Session
    Implements ISink

    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly Spid As Integer
    Private PacketSize As Integer = 4096
    Private ReadOnly Out As New MemoryStream
    Private ReadOnly W As BinaryWriter
    Private LastDone As Long = -1
    Private InRpc As Boolean
    Private ReadOnly Eng As New Engine
    Private LoginCatalog As String
    Private TranId As Long

    Public Sub New(client As TcpClient, spid As Integer)
        Me.Client = client
        Me.Spid = spid
        Net = client.GetStream()
        W = New BinaryWriter(Out, Encoding.Unicode)
        Eng.Sink = Me
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                Out.SetLength(0)
                LastDone = -1
                InRpc = False
                If (status And &H8) <> 0 AndAlso LoginCatalog IsNot Nothing Then ResetConnection((status And &H10) <> 0)
                Dim nextPacketSize = PacketSize
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : nextPacketSize = Login(msg)
                    Case &H1 : Request(Sub() Eng.RunBatch(Encoding.Unicode.GetString(msg, HeadersEnd(msg), msg.Length - HeadersEnd(msg)), New Dictionary(Of String, Object)))
                    Case &H3 : InRpc = True : Request(Sub() Rpc(msg))
                    Case &HE : Request(Sub() TransactionManager(msg))
                    Case &H6 : WriteDone(&HFD, &H20, 0, 0)
                    Case Else : Throw New IOException("unsupported TDS packet type " & type)
                End Select
                Send()
                PacketSize = nextPacketSize
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("[" & Spid & "] " & ex.ToString())
        Finally
            Eng.Close()
            Client.Close()
        End Try
    End Sub

    ''' <summary>Reads one message (all its packets); Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim head(7) As Byte
        Dim first = True
        Do
            If Not ReadFully(head, 8) Then Return Nothing
            If first Then
                type = head(0)
                status = head(1)
                first = False
            End If
            Dim len = (CInt(head(2)) << 8) Or head(3)
            Dim data(len - 9) As Byte
            If Not ReadFully(data, len - 8) Then Return Nothing
            body.Write(data, 0, data.Length)
            If (head(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadFully(buf As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = Net.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>Sends what was written to Out as tabular-result packets of the negotiated size.</summary>
    Private Sub Send()
        Dim data = Out.ToArray()
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = 4
            pkt(1) = If(last, CByte(1), CByte(0))
            pkt(2) = CByte((n + 8) >> 8)
            pkt(3) = CByte((n + 8) And &HFF)
            pkt(4) = CByte(Spid >> 8)
            pkt(5) = CByte(Spid And &HFF)
            pkt(6) = CByte(id And &HFF)
            Array.Copy(data, pos, pkt, 8, n)
            Net.Write(pkt, 0, pkt.Length)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Sub PreLogin()
        ' options VERSION, ENCRYPTION (2 = not supported: no TLS), INSTOPT, MARS, then the terminator
        Dim opts = {New Byte() {0, 11, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim tokens = {CByte(0), CByte(1), CByte(2), CByte(4)}
        Dim offset = opts.Length * 5 + 1
        For k = 0 To opts.Length - 1
            W.Write(tokens(k))
            WriteBE16(offset)
            WriteBE16(opts(k).Length)
            offset += opts(k).Length
        Next
        W.Write(CByte(&HFF))
        For Each o In opts
            W.Write(o)
        Next
    End Sub

    ''' <summary>LOGIN7: opens the Initial Catalog; answers ENVCHANGE database, collation, LOGINACK, ENVCHANGE packet size, DONE.</summary>
    Private Function Login(msg As Byte()) As Integer
        ' LOGIN7 is read only for the packet size and the database name, so the user name and
        ' password are never checked, whereas SQL Server authenticates the login. The requested
        ' packet size is adopted exactly as sent, without the range limits SQL Server applies.
        Dim size = BitConverter.ToInt32(msg, 8)
        Dim db = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        Try
            Eng.Use(db)
        Catch ex As Exception
            WriteError(Engine.AsError(ex))
            WriteDone(&HFD, &H2, 0, 0)
            Return PacketSize
        End Try
        LoginCatalog = Eng.Catalog
        EnvChange(1, Eng.Catalog, "master")
        ' This one collation is announced for every database, and Col repeats it for every
        ' character column, whereas SQL Server reports each database's and column's own collation.
        EnvChangeBytes(7, Collation, {})
        ' LOGINACK: interface SQL, TDS 7.4, program name and version
        Dim prog = "Microsoft SQL Server"
        W.Write(CByte(&HAD))
        W.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
        W.Write(CByte(1))
        W.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarchar(prog)
        W.Write(New Byte() {11, 0, 0, 0})
        EnvChange(4, size.ToString(CultureInfo.InvariantCulture), PacketSize.ToString(CultureInfo.InvariantCulture))
        WriteDone(&HFD, 0, 0, 0)
        Return size
    End Function

    ''' <summary>A pooled connection reused: back to the login's catalogue, no open transaction, default options.</summary>
    Private Sub ResetConnection(keepTransaction As Boolean)
        If Not keepTransaction AndAlso Eng.TranCount > 0 Then Eng.RollbackTran()
        If Not String.Equals(Eng.Catalog, LoginCatalog, StringComparison.OrdinalIgnoreCase) Then Eng.Use(LoginCatalog)
        Eng.NoCount = False
    End Sub

    ''' <summary>Runs a request; a failure becomes an ERROR token and a DONE with the error bit, ending the request.</summary>
    Private Sub Request(work As Action)
        Try
            work()
            If InRpc Then Return
            If LastDone >= 0 AndAlso LastDone = Out.Length - 13 Then
                Out.Position = LastDone + 1
                W.Write(CUShort(ReadStatus() And Not 1))
                Out.Position = Out.Length
            Else
                WriteDone(&HFD, 0, 0, 0)
            End If
        Catch ex As Exception
            Dim er = Engine.AsError(ex)
            Console.Error.WriteLine("[" & Spid & "] error " & er.Number & ": " & er.Message)
            Eng.ProcDepth = 0
            WriteError(er)
            WriteDone(If(InRpc, &HFE, &HFD), &H2, 0, 0)
        End Try
    End Sub

    Private Function ReadStatus() As Integer
        Dim b = Out.GetBuffer()
        Return b(CInt(LastDone) + 1) Or (CInt(b(CInt(LastDone) + 2)) << 8)
    End Function

    ''' <summary>RPC: sp_executesql (ProcID 10: statement, declarations, values) or a stored procedure by name.</summary>
    Private Sub Rpc(msg As Byte())
        Dim r As New BinaryReader(New MemoryStream(msg), Encoding.Unicode)
        r.BaseStream.Position = HeadersEnd(msg)
        Dim nameLen = r.ReadUInt16()
        Dim procName As String = Nothing, procId = 0
        If nameLen = &HFFFF Then procId = r.ReadUInt16() Else procName = New String(r.ReadChars(nameLen))
        r.ReadUInt16() ' option flags
        Dim args As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < msg.Length
            Dim b = msg(CInt(r.BaseStream.Position))
            ' SQL Server accepts several RPC calls in one message, separated by a batch flag byte,
            ' but here any such message is refused with error 50000.
            If b = &HFF OrElse b = &H80 Then Throw New TSqlError(50000, 16, "Batched RPC requests are not supported by the stand-in.")
            Dim name = New String(r.ReadChars(r.ReadByte()))
            r.ReadByte() ' status flags
            args.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        Dim rc As Integer
        If procId = 10 OrElse String.Equals(procName, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim vars As New Dictionary(Of String, Object)
            For k = 2 To args.Count - 1
                vars(args(k).Key.ToLowerInvariant()) = args(k).Value
            Next
            rc = Eng.RunBatch(CStr(args(0).Value), vars)
        ElseIf procName IsNot Nothing Then
            Try
                rc = Eng.ExecProc(procName, args)
            Catch ex As Exception
                Throw Engine.AsError(ex)
            End Try
        Else
            Throw New TSqlError(2812, 16, "Could not find stored procedure with id " & procId & ".")
        End If
        W.Write(CByte(&H79))
        W.Write(rc)
        WriteDone(&HFE, 0, 0, 0)
    End Sub

    ''' <summary>Transaction Manager: begin (5), commit (7), rollback (8); the descriptor travels in ENVCHANGE 8/9/10.</summary>
    Private Sub TransactionManager(msg As Byte())
        Dim p = HeadersEnd(msg)
        Dim req = BitConverter.ToUInt16(msg, p)
        Select Case req
            Case 5
                Eng.BeginTran()
                TranId += 1
                EnvChangeBytes(8, BitConverter.GetBytes(TranId), {})
            Case 7
                Eng.CommitTran()
                EnvChangeBytes(9, {}, BitConverter.GetBytes(TranId))
            Case 8
                Eng.RollbackTran()
                EnvChangeBytes(10, {}, BitConverter.GetBytes(TranId))
            ' Other requests, such as save or promote, are refused with error 50000 here, while
            ' SQL Server's transaction manager carries them out.
            Case Else
                Throw New TSqlError(50000, 16, "Transaction manager request " & req & " is not supported by the stand-in.")
        End Select
    End Sub

    Private Shared Function HeadersEnd(msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    ' ---- ISink: results and DONE tokens from the engine

    Public Sub Result(names As List(Of String), types As List(Of String), rows As List(Of Object())) Implements ISink.Result
        Dim cols As New List(Of Col)
        For i = 0 To names.Count - 1
            cols.Add(Col.Make(names(i), types(i), rows, i))
        Next
        W.Write(CByte(&H81))
        W.Write(CUShort(cols.Count))
        For Each c In cols
            W.Write(0)              ' user type
            W.Write(CUShort(1))     ' nullable
            c.WriteTypeInfo(W, Collation)
            WriteBVarchar(c.Name)
        Next
        For Each row In rows
            W.Write(CByte(&HD1))
            For i = 0 To cols.Count - 1
                cols(i).WriteValue(W, row(i))
            Next
        Next
    End Sub

    Public Sub Done(curCmd As Integer, count As Long, hasCount As Boolean) Implements ISink.Done
        WriteDone(If(InRpc OrElse Eng.ProcDepth > 0, &HFF, &HFD), 1 Or If(hasCount, &H10, 0), curCmd, count)
    End Sub

    ' ---- token writers

    Private Sub WriteDone(token As Integer, status As Integer, curCmd As Integer, count As Long)
        If token = &HFD Then LastDone = Out.Length
        W.Write(CByte(token))
        W.Write(CUShort(status))
        W.Write(CUShort(curCmd))
        W.Write(count)
    End Sub

    Private Sub WriteError(e As TSqlError)
        ' The server name is fixed, the procedure name is written empty and the line number is
        ' always 1, whereas SQL Server reports its own name and the failing procedure and line.
        Dim server = "127.0.0.1"
        W.Write(CByte(&HAA))
        W.Write(CUShort(4 + 1 + 1 + 2 + e.Message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        W.Write(e.Number)
        W.Write(CByte(1))
        W.Write(e.Severity)
        W.Write(CUShort(e.Message.Length))
        W.Write(e.Message.ToCharArray())
        WriteBVarchar(server)
        WriteBVarchar("")
        W.Write(1)
    End Sub

    Private Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        W.Write(CByte(&HE3))
        W.Write(CUShort(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2))
        W.Write(type)
        WriteBVarchar(newValue)
        WriteBVarchar(oldValue)
    End Sub

    Private Sub EnvChangeBytes(type As Byte, newValue As Byte(), oldValue As Byte())
        W.Write(CByte(&HE3))
        W.Write(CUShort(1 + 1 + newValue.Length + 1 + oldValue.Length))
        W.Write(type)
        W.Write(CByte(newValue.Length))
        W.Write(newValue)
        W.Write(CByte(oldValue.Length))
        W.Write(oldValue)
    End Sub

    Private Sub WriteBVarchar(s As String)
        W.Write(CByte(s.Length))
        W.Write(s.ToCharArray())
    End Sub

    Private Sub WriteBE16(v As Integer)
        W.Write(CByte(v >> 8))
        W.Write(CByte(v And &HFF))
    End Sub

    ' ---- typed parameter values (TYPE_INFO then the value)

    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN BITN FLTN MONEYN DATETIMN
                r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(n)
                Select Case t
                    Case &H26
                        Return If(n = 1, CLng(b(0)), If(n = 2, CLng(BitConverter.ToInt16(b, 0)), If(n = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
                    Case &H68
                        Return b(0) <> 0
                    Case &H6D
                        Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E
                        Return If(n = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case Else
                        If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
                End Select
            Case &H6A, &H6C ' DECIMALN NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim mag = New BigInteger(r.ReadBytes(n - 1).Concat({CByte(0)}).ToArray())
                Dim d = CDec(mag) / CDec(BigInteger.Pow(10, scale))
                Return If(positive, d, -d)
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR NCHAR VARCHAR CHAR
                Dim max = r.ReadUInt16()
                r.ReadBytes(5) ' collation
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim n = r.ReadUInt16()
                    data = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
                Return Decode(t, data)
            Case &H63, &H23 ' NTEXT TEXT
                r.ReadInt32()
                r.ReadBytes(5)
                Dim n = r.ReadInt32()
                Return Decode(t, If(n = -1, Nothing, r.ReadBytes(n)))
            Case &H28 ' DATEN
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Return New DateTime(1, 1, 1).AddDays(ReadUInt(r, 3))
            Case &H2A ' DATETIME2N
                Dim scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim time = ReadUInt(r, n - 3) * CLng(Math.Pow(10, 7 - scale))
                Return New DateTime(1, 1, 1).AddDays(ReadUInt(r, 3)).AddTicks(time)
            Case Else
                ' SQL Server also accepts binary, uniqueidentifier, time, datetimeoffset and
                ' further parameter types, all of which raise error 8016 here.
                Throw New TSqlError(8016, 16, "Parameter data type 0x" & t.ToString("X2") & " is not supported by the stand-in.")
        End Select
    End Function

    Private Shared Function ReadUInt(r As BinaryReader, n As Integer) As Long
        Dim v = 0L
        For k = 0 To n - 1
            v = v Or (CLng(r.ReadByte()) << (8 * k))
        Next
        Return v
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        Dim total = r.ReadUInt64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = r.ReadInt32()
            If n = 0 Then Return ms.ToArray()
            ms.Write(r.ReadBytes(n), 0, n)
        Loop
    End Function

    Private Shared Function Decode(t As Byte, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        If t = &HE7 OrElse t = &HEF OrElse t = &H63 Then Return Encoding.Unicode.GetString(data)
        Return Ansi.GetString(data)
    End Function
End Class

''' <summary>A result column on the wire, chosen from the column's declared T-SQL type, else from its values.</summary>
Friend Class Col
    Public Name As String
    Public Type As Byte
    Public Size As Integer
    Public Prec As Byte
    Public Scale As Byte

    Public Shared Function Make(name As String, decl As String, rows As List(Of Object()), i As Integer) As Col
        Dim c As New Col With {.Name = name}
        decl = If(decl, "").Trim(""""c).ToLowerInvariant().Replace(" ", "")
        Dim base = decl.Split("("c)(0)
        Dim args = If(decl.Contains("("), decl.Substring(decl.IndexOf("("c) + 1).TrimEnd(")"c).Split(","c), New String() {})
        ' Date, datetime2 and smalldatetime columns are all sent as 8-byte DATETIMN, smallmoney as
        ' 8-byte MONEYN, and char, varchar, text and xml columns as NVARCHAR, whereas SQL Server
        ' sends each declared type's own token and length, so clients see other field types here.
        Select Case base
            Case "int", "integer" : c.SetType(&H26, 4)
            Case "smallint" : c.SetType(&H26, 2)
            Case "tinyint" : c.SetType(&H26, 1)
            Case "bigint" : c.SetType(&H26, 8)
            Case "bit" : c.SetType(&H68, 1)
            Case "float" : c.SetType(&H6D, 8)
            Case "real" : c.SetType(&H6D, 4)
            Case "money", "smallmoney" : c.SetType(&H6E, 8)
            Case "datetime", "smalldatetime", "date", "datetime2" : c.SetType(&H6F, 8)
            Case "decimal", "numeric"
                c.SetDecimal(If(args.Length > 0, CInt(args(0)), 18), If(args.Length > 1, CInt(args(1)), 0))
            Case "char", "varchar", "nchar", "nvarchar"
                Dim n = If(args.Length > 0 AndAlso args(0) <> "max", CInt(args(0)), 0)
                c.SetType(&HE7, If(n > 0 AndAlso n <= 4000, n * 2, &HFFFF))
            Case "text", "ntext", "xml" : c.SetType(&HE7, &HFFFF)
            Case Else : c.Infer(rows, i)
        End Select
        Return c
    End Function

    Private Sub SetType(t As Byte, size As Integer)
        Type = t
        Me.Size = size
    End Sub

    Private Sub SetDecimal(p As Integer, s As Integer)
        Type = &H6A
        Prec = CByte(p)
        Scale = CByte(s)
        Size = If(p <= 9, 5, If(p <= 19, 9, If(p <= 28, 13, 17)))
    End Sub

    ''' <summary>An expression's column (no declared type): from the .NET type of its values.</summary>
    Private Sub Infer(rows As List(Of Object()), i As Integer)
        Dim vals = rows.Select(Function(r) r(i)).Where(Function(v) v IsNot Nothing AndAlso v IsNot DBNull.Value).ToList()
        If vals.Count = 0 Then
            SetType(&H26, 4)
        ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte) Then
            SetType(&H26, If(vals.All(Function(v) Convert.ToInt64(v) >= Integer.MinValue AndAlso Convert.ToInt64(v) <= Integer.MaxValue), 4, 8))
        ElseIf vals.All(Function(v) TypeOf v Is Decimal) Then
            SetDecimal(38, vals.Max(Function(v) (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF))
        ElseIf vals.All(Function(v) IsNumeric(v) AndAlso Not TypeOf v Is String) Then
            SetType(&H6D, 8)
        ElseIf vals.All(Function(v) TypeOf v Is DateTime) Then
            SetType(&H6F, 8)
        ElseIf vals.All(Function(v) TypeOf v Is Boolean) Then
            SetType(&H68, 1)
        Else
            SetType(&HE7, If(vals.All(Function(v) Str(v).Length <= 4000), 8000, &HFFFF))
        End If
    End Sub

    Public Sub WriteTypeInfo(w As BinaryWriter, collation As Byte())
        w.Write(Type)
        If Type = &HE7 Then
            w.Write(CUShort(Size))
            w.Write(collation)
        Else
            w.Write(CByte(Size))
            If Type = &H6A Then
                w.Write(Prec)
                w.Write(Scale)
            End If
        End If
    End Sub

    Public Sub WriteValue(w As BinaryWriter, v As Object)
        Dim isNull = v Is Nothing OrElse v Is DBNull.Value
        If Type = &HE7 Then
            Dim b = If(isNull, Nothing, Encoding.Unicode.GetBytes(Str(v)))
            If Size <> &HFFFF Then
                w.Write(If(isNull, CUShort(&HFFFF), CUShort(b.Length)))
                If Not isNull Then w.Write(b)
            ElseIf isNull Then
                w.Write(&HFFFFFFFFFFFFFFFFUL)
            Else
                w.Write(CULng(b.Length))
                If b.Length > 0 Then
                    w.Write(b.Length)
                    w.Write(b)
                End If
                w.Write(0)
            End If
            Return
        End If
        If isNull Then
            w.Write(CByte(0))
            Return
        End If
        w.Write(CByte(Size))
        Select Case Type
            Case &H26
                Dim n = Convert.ToInt64(v, CultureInfo.InvariantCulture)
                Select Case Size
                    Case 1 : w.Write(CByte(n))
                    Case 2 : w.Write(CShort(n))
                    Case 4 : w.Write(CInt(n))
                    Case Else : w.Write(n)
                End Select
            Case &H68
                w.Write(If(ToBool(v), CByte(1), CByte(0)))
            Case &H6D
                If Size = 4 Then w.Write(Convert.ToSingle(v, CultureInfo.InvariantCulture)) Else w.Write(Convert.ToDouble(v, CultureInfo.InvariantCulture))
            Case &H6E
                Dim m = CLng(Decimal.Round(Convert.ToDecimal(v, CultureInfo.InvariantCulture) * 10000D))
                w.Write(CInt(m >> 32))
                w.Write(CUInt(m And &HFFFFFFFFL))
            Case &H6F
                Dim d = ToDate(v)
                Dim days = (d.Date - New DateTime(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks / 10000.0 * 0.3))
                If ticks >= 25920000 Then
                    days += 1
                    ticks = 0
                End If
                w.Write(days)
                w.Write(CUInt(ticks))
            Case &H6A
                Dim d = Convert.ToDecimal(v, CultureInfo.InvariantCulture)
                w.Write(If(d < 0, CByte(0), CByte(1)))
                Dim mag = New BigInteger(Decimal.Round(Math.Abs(d) * CDec(BigInteger.Pow(10, Scale)))).ToByteArray()
                Dim bytes(Size - 2) As Byte
                Array.Copy(mag, bytes, Math.Min(mag.Length, bytes.Length))
                w.Write(bytes)
        End Select
    End Sub

    Private Shared Function Str(v As Object) As String
        If TypeOf v Is DateTime Then Return CDate(v).ToString(Engine.DateFormat, CultureInfo.InvariantCulture)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToBool(v As Object) As Boolean
        If TypeOf v Is String Then
            Dim s = CStr(v)
            Return s = "1" OrElse s.Equals("true", StringComparison.OrdinalIgnoreCase)
        End If
        Return Convert.ToBoolean(v, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        Return DateTime.Parse(Convert.ToString(v, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
    End Function
End Class
