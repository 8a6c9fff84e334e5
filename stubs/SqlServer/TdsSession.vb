' SQL Server stand-in: one client connection speaking TDS 7.4 (MS-TDS) as far as the program's SqlClient needs:
' PRELOGIN (no encryption), LOGIN7 (any login), SQL batches, RPC (sp_executesql and stored procedures by name),
' Transaction Manager requests and attention. Every answer comes from the session's Engine (SQLite).
Friend Class TdsSession

    Private ReadOnly stream As Net.Sockets.NetworkStream
    Private ReadOnly engine As Engine
    Private ReadOnly output As New MemoryStream()
    Private ReadOnly w As New BinaryWriter(output, Encoding.Unicode)
    Private transaction As Long
    Private Shared lastTransaction As Long
    Private Const PacketSize As Integer = 4096

    Sub New(client As Net.Sockets.TcpClient, databasePath As String)
        stream = client.GetStream()
        engine = New Engine(databasePath)
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Try
                    Select Case type
                        Case &H12
                            PreLogin()
                        Case &H10
                            Login()
                        Case &H1
                            Batch(message)
                        Case &H3
                            Rpc(message)
                        Case &HE
                            TransactionManager(message)
                        Case &H6
                            ' Attention is answered with a DONE carrying the attention flag. Each
                            ' request has already finished by the time the next message is read,
                            ' so nothing is cancelled, unlike SQL Server.
                            Done(&HFD, &H20, 0, -1)
                        Case Else
                            Throw New StandInError(50000, "TDS message type " & type & " is not supported.")
                    End Select
                Catch ex As StandInError
                    output.SetLength(0)
                    [Error](ex)
                    Done(&HFD, &H2, 0, -1)
                End Try
                Send()
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Finally
            engine.Dispose()
            stream.Dispose()
        End Try
    End Sub

    ' A whole message: the data of its packets up to the one marked end of message.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim data As New MemoryStream()
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length = header(2) * 256 + header(3)
            Dim body = ReadExactly(length - 8)
            If body Is Nothing Then Return Nothing
            data.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return data.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim read = 0
        While read < count
            Dim n = stream.Read(buffer, read, count - read)
            If n = 0 Then Return Nothing
            read += n
        End While
        Return buffer
    End Function

    ' Sends what was written as tabular-result packets.
    Private Sub Send()
        Dim data = output.ToArray()
        output.SetLength(0)
        Dim offset = 0
        Dim id As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + size >= data.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            ' Bytes 4 and 5 carry the session id, and every session here reports 51, whereas SQL
            ' Server gives each connection its own.
            packet(5) = 51
            packet(6) = id
            Array.Copy(data, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            id = CByte((id + 1) Mod 256)
            If last Then Exit Do
        Loop
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (ENCRYPT_NOT_SUP), INSTOPT, THREADID, MARS; then the terminator.
        Dim options = {New Byte() {0, 15, 0, 7, 208, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {3, 0, 0, 0, 0}, New Byte() {4, 0}}
        Dim offset = options.Length * 5 + 1
        For Each o In options
            w.Write(o(0))
            WriteBigEndian(offset)
            WriteBigEndian(o.Length - 1)
            offset += o.Length - 1
        Next
        w.Write(CByte(&HFF))
        For Each o In options
            w.Write(o, 1, o.Length - 1)
        Next
    End Sub

    Private Sub WriteBigEndian(value As Integer)
        w.Write(CByte(value >> 8))
        w.Write(CByte(value And &HFF))
    End Sub

    Private Sub Login()
        ' The database is always reported as 人事システム, whatever database LOGIN7 names.
        EnvChange(1, "人事システム", "master")
        ' SQL collation (type 7): Japanese, case-insensitive.
        w.Write(CByte(&HE3))
        w.Write(CUShort(8))
        w.Write(CByte(7))
        w.Write(CByte(5))
        w.Write(New Byte() {&H11, &H4, &HD0, 0, 0})
        w.Write(CByte(0))
        Dim name = "Microsoft SQL Server"
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + name.Length * 2 + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(name)
        w.Write(New Byte() {15, 0, 7, 208})
        ' The packet size is fixed at 4096, and the size the client asks for in LOGIN7 is ignored.
        EnvChange(4, CStr(PacketSize), CStr(PacketSize))
        Done(&HFD, 0, 0, -1)
    End Sub

    Private Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2))
        w.Write(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Private Sub BVarChar(s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Done(token As Byte, status As Integer, curCmd As UShort, count As Integer)
        If count >= 0 Then status = status Or &H10
        If transaction <> 0 Then status = status Or &H4
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(curCmd)
        w.Write(CLng(Math.Max(count, 0)))
    End Sub

    Private Sub [Error](e As StandInError)
        Dim server = "localhost"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + e.Message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(e.Number)
        ' State is always 1, the procedure name is empty and the line number (the last write) is
        ' always 1, whereas SQL Server reports the real ones.
        w.Write(CByte(1))
        w.Write(e.Class)
        w.Write(CUShort(e.Message.Length))
        w.Write(Encoding.Unicode.GetBytes(e.Message))
        BVarChar(server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    ' Skips ALL_HEADERS (TDS 7.2 and later) at the start of a request.
    Private Shared Function AfterHeaders(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    Private Sub Batch(message As Byte())
        Dim start = AfterHeaders(message)
        Dim sql = Encoding.Unicode.GetString(message, start, message.Length - start)
        Execute(Sub(sink) engine.Run(sql, New Dictionary(Of String, Object), sink), &HFD, False)
    End Sub

    ' Runs the work, writing each statement's result; in a batch every DONE but the last says more follows.
    Private Sub Execute(work As Action(Of Action(Of StatementResult)), doneToken As Byte, inProc As Boolean)
        Dim pending As StatementResult = Nothing
        Dim failed As StandInError = Nothing
        Try
            work(Sub(r)
                     If pending IsNot Nothing Then WriteResult(pending, If(inProc, &HFF, doneToken), 1)
                     pending = r
                 End Sub)
        Catch ex As StandInError
            failed = ex
        Catch ex As Exception
            failed = New StandInError(50000, ex.Message)
        End Try
        If failed Is Nothing Then
            If inProc Then
                If pending IsNot Nothing Then WriteResult(pending, &HFF, 1)
                ReturnStatus()
                Done(&HFE, 0, 0, -1)
            ElseIf pending IsNot Nothing Then
                WriteResult(pending, doneToken, 0)
            Else
                Done(doneToken, 0, 0, -1)
            End If
        Else
            If pending IsNot Nothing Then WriteResult(pending, If(inProc, &HFF, doneToken), 1)
            [Error](failed)
            If inProc Then ReturnStatus()
            Done(If(inProc, &HFE, doneToken), 2, 0, -1)
        End If
    End Sub

    ''' <summary>
    ''' The return status is always 0, where SQL Server sends the value of the procedure's RETURN.
    ''' </summary>
    Private Sub ReturnStatus()
        w.Write(CByte(&H79))
        w.Write(0)
    End Sub

    Private Sub WriteResult(r As StatementResult, doneToken As Byte, status As Integer)
        If r.Columns IsNot Nothing Then
            ColumnMetadata(r.Columns)
            For Each row In r.Rows
                w.Write(CByte(&HD1))
                For i = 0 To r.Columns.Count - 1
                    Value(r.Columns(i), row(i))
                Next
            Next
        End If
        Done(doneToken, status, r.CurCmd, r.Count)
    End Sub

    Private Sub ColumnMetadata(columns As List(Of Column))
        w.Write(CByte(&H81))
        w.Write(CUShort(columns.Count))
        For Each c In columns
            ' UserType 0 and flags 0x9 are sent for every column, so each column is reported as
            ' nullable even when the table declares it NOT NULL.
            w.Write(0)
            w.Write(CUShort(&H9))
            Select Case c.Kind
                Case SqlKind.Int, SqlKind.SmallInt, SqlKind.BigInt
                    w.Write(CByte(&H26))
                    w.Write(CByte(If(c.Kind = SqlKind.Int, 4, If(c.Kind = SqlKind.SmallInt, 2, 8))))
                Case SqlKind.Bit
                    w.Write(New Byte() {&H68, 1})
                Case SqlKind.DateTime
                    w.Write(New Byte() {&H6F, 8})
                Case SqlKind.Money
                    w.Write(New Byte() {&H6E, 8})
                Case SqlKind.Decimal
                    w.Write(New Byte() {&H6A, 17, c.Precision, c.Scale})
                Case SqlKind.Real
                    w.Write(New Byte() {&H6D, 4})
                Case SqlKind.Float
                    w.Write(New Byte() {&H6D, 8})
                Case SqlKind.NVarChar, SqlKind.NVarCharMax
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(If(c.Kind = SqlKind.NVarChar, c.MaxBytes, &HFFFF)))
                    w.Write(New Byte() {&H11, &H4, &HD0, 0, 0})
                Case SqlKind.VarBinary
                    w.Write(CByte(&HA5))
                    w.Write(CUShort(&HFFFF))
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    Private Sub Value(c As Column, v As Object)
        Dim isNull = v Is Nothing OrElse IsDBNull(v)
        Select Case c.Kind
            Case SqlKind.Int, SqlKind.SmallInt, SqlKind.BigInt, SqlKind.Bit, SqlKind.DateTime, SqlKind.Money, SqlKind.Real, SqlKind.Float
                If isNull Then
                    w.Write(CByte(0))
                    Return
                End If
                Select Case c.Kind
                    Case SqlKind.Int
                        w.Write(CByte(4))
                        w.Write(CInt(v))
                    Case SqlKind.SmallInt
                        w.Write(CByte(2))
                        w.Write(CShort(v))
                    Case SqlKind.BigInt
                        w.Write(CByte(8))
                        w.Write(CLng(v))
                    Case SqlKind.Bit
                        w.Write(CByte(1))
                        w.Write(If(CBool(v), CByte(1), CByte(0)))
                    Case SqlKind.DateTime
                        Dim d = CDate(v)
                        Dim days = CInt((d.Date - New Date(1900, 1, 1)).TotalDays)
                        Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0, MidpointRounding.AwayFromZero))
                        If ticks >= 25920000 Then
                            days += 1
                            ticks = 0
                        End If
                        w.Write(CByte(8))
                        w.Write(days)
                        w.Write(CUInt(ticks))
                    Case SqlKind.Money
                        Dim m = CLng(Decimal.Round(CDec(v) * 10000D))
                        w.Write(CByte(8))
                        w.Write(CInt(m >> 32))
                        w.Write(CUInt(m And &HFFFFFFFFL))
                    Case SqlKind.Real
                        w.Write(CByte(4))
                        w.Write(CSng(v))
                    Case SqlKind.Float
                        w.Write(CByte(8))
                        w.Write(CDbl(v))
                End Select
            Case SqlKind.Decimal
                If isNull Then
                    w.Write(CByte(0))
                    Return
                End If
                Dim scaled = Decimal.Truncate(Decimal.Round(CDec(v), c.Scale) * CDec(Math.Pow(10, c.Scale)))
                Dim bits = Decimal.GetBits(Math.Abs(scaled))
                w.Write(CByte(17))
                w.Write(If(scaled < 0, CByte(0), CByte(1)))
                w.Write(bits(0))
                w.Write(bits(1))
                w.Write(bits(2))
                w.Write(0)
            Case SqlKind.NVarChar
                If isNull Then
                    w.Write(CUShort(&HFFFF))
                Else
                    Dim b = Encoding.Unicode.GetBytes(CStr(v))
                    w.Write(CUShort(b.Length))
                    w.Write(b)
                End If
            Case Else
                If isNull Then
                    w.Write(ULong.MaxValue)
                    Return
                End If
                Dim b = If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                w.Write(CULng(b.Length))
                If b.Length > 0 Then
                    w.Write(b.Length)
                    w.Write(b)
                End If
                w.Write(0)
        End Select
    End Sub

    ' RPC: sp_executesql (ProcID 10, or by name) with its statement, declarations and values, or a stored
    ' procedure by name with its parameters.
    Private Sub Rpc(message As Byte())
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.BaseStream.Position = AfterHeaders(message)
        Do
            Dim nameLength = r.ReadUInt16()
            Dim name As String
            If nameLength = &HFFFF Then
                name = If(r.ReadUInt16() = 10, "sp_executesql", "")
            Else
                name = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
            End If
            r.ReadUInt16()
            Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Dim positional As New List(Of Object)
            Dim more = False
            While r.BaseStream.Position < r.BaseStream.Length
                Dim peek = message(CInt(r.BaseStream.Position))
                If peek = &HFF OrElse peek = &H80 Then
                    r.ReadByte()
                    more = True
                    Exit While
                End If
                Dim paramName = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                Dim v = TdsValue.Read(r)
                If paramName = "" Then positional.Add(v) Else args(paramName) = v
            End While
            If name.ToLowerInvariant() = "sp_executesql" Then
                Dim sql = If(positional.Count > 0, CStr(positional(0)), CStr(args("@stmt")))
                Execute(Sub(sink) engine.Run(sql, args, sink), &HFE, True)
            Else
                Execute(Sub(sink) engine.RunProcedure(name, args, sink), &HFE, True)
            End If
            If Not more Then Exit Do
        Loop
    End Sub

    ' Transaction Manager: begin, commit and rollback of the session's SQLite transaction.
    Private Sub TransactionManager(message As Byte())
        ' Only begin (5), commit (7) and rollback (8) act; any other request, such as a save
        ' point, gets a plain DONE, and a begin's isolation level and transaction name are
        ' ignored.
        Dim request = BitConverter.ToUInt16(message, AfterHeaders(message))
        Try
            Select Case request
                Case 5
                    engine.Run("BEGIN TRANSACTION", New Dictionary(Of String, Object), Sub(r)
                                                                                         End Sub)
                    lastTransaction += 1
                    transaction = lastTransaction
                    TransactionChange(8, transaction, 0)
                Case 7, 8
                    engine.Run(If(request = 7, "COMMIT", "ROLLBACK"), New Dictionary(Of String, Object), Sub(r)
                                                                                                         End Sub)
                    Dim old = transaction
                    transaction = 0
                    TransactionChange(CByte(If(request = 7, 9, 10)), 0, old)
            End Select
            Done(&HFD, 0, 0, -1)
        Catch ex As StandInError
            [Error](ex)
            Done(&HFD, 2, 0, -1)
        End Try
    End Sub

    Private Sub TransactionChange(type As Byte, newValue As Long, oldValue As Long)
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + 1 + If(newValue = 0, 0, 8) + 1 + If(oldValue = 0, 0, 8)))
        w.Write(type)
        For Each v In {newValue, oldValue}
            If v = 0 Then
                w.Write(CByte(0))
            Else
                w.Write(CByte(8))
                w.Write(v)
            End If
        Next
    End Sub

End Class
