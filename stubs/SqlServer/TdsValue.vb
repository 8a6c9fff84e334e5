' SQL Server stand-in: reads one typed RPC parameter value (TYPE_INFO and its data, MS-TDS 2.2.5) as SqlClient sends it.
Friend Module TdsValue

    Private ReadOnly BaseDate As New Date(1900, 1, 1)

    Function Read(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H1F
                Return DBNull.Value
            Case &H30, &H32
                Return r.ReadByte()
            Case &H34
                Return r.ReadInt16()
            Case &H38
                Return r.ReadInt32()
            Case &H7F
                Return r.ReadInt64()
            Case &H3B
                Return r.ReadSingle()
            Case &H3E
                Return r.ReadDouble()
            Case &H3D
                Return ToDate(r.ReadInt32(), r.ReadUInt32())
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(length)
                Select Case type
                    Case &H26
                        Select Case length
                            Case 1
                                Return b(0)
                            Case 2
                                Return BitConverter.ToInt16(b, 0)
                            Case 4
                                Return BitConverter.ToInt32(b, 0)
                            Case Else
                                Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68
                        Return b(0) <> 0
                    Case &H6D
                        Return If(length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E
                        If length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                        Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case &H6F
                        If length = 4 Then Return BaseDate.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return ToDate(BitConverter.ToInt32(b, 0), BitConverter.ToUInt32(b, 4))
                    Case Else
                        Return New Guid(b).ToString()
                End Select
            Case &H6A, &H6C
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim magnitude(15) As Byte
                Array.Copy(r.ReadBytes(length - 1), magnitude, length - 1)
                Return New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4),
                                   BitConverter.ToInt32(magnitude, 8), Not positive, scale)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim maxLength = r.ReadUInt16()
                Dim binary = type = &HA5 OrElse type = &HAD
                If Not binary Then r.ReadBytes(5)
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim length = r.ReadUInt16()
                    data = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                Return Decode(type, data)
            Case &H63, &H23, &H22
                r.ReadInt32()
                If type <> &H22 Then r.ReadBytes(5)
                Dim length = r.ReadInt32()
                Return Decode(type, If(length = -1, Nothing, r.ReadBytes(length)))
            Case &H28
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Return Date.MinValue.AddDays(ReadUInt(r, 3))
            Case &H29, &H2A, &H2B
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim timeLength = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim ticks = ReadUInt(r, timeLength) * CLng(Math.Pow(10, 7 - scale))
                If type = &H29 Then Return BaseDate.AddTicks(ticks)
                Dim d = Date.MinValue.AddDays(ReadUInt(r, 3)).AddTicks(ticks)
                ' The result is a plain Date moved by the offset minutes, so the offset itself is
                ' lost, whereas SQL Server keeps it with the value.
                If type = &H2B Then d = d.AddMinutes(r.ReadInt16())
                Return d
        End Select
        ' A type byte not handled above ends here with error 8016, while SQL Server accepts
        ' further parameter types.
        Throw New StandInError(8016, "The parameter type &H" & Hex(type) & " is not supported by the stand-in.")
    End Function

    Private Function ToDate(days As Integer, ticks300 As UInteger) As Date
        Return BaseDate.AddDays(days).AddTicks((CLng(ticks300) * 100000L + 1) \ 3)
    End Function

    Private Function ReadUInt(r As BinaryReader, length As Integer) As Long
        Dim value = 0L
        For i = 0 To length - 1
            value = value Or (CLng(r.ReadByte()) << (8 * i))
        Next
        Return value
    End Function

    Private Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk = r.ReadInt32()
            If chunk = 0 Then Exit Do
            Dim b = r.ReadBytes(chunk)
            data.Write(b, 0, b.Length)
        Loop
        Return data.ToArray()
    End Function

    Private Function Decode(type As Byte, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        Select Case type
            Case &HE7, &HEF, &H63
                Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23
                ' The five collation bytes skipped in Read go unused, so this text is always
                ' decoded as UTF-8, where SQL Server decodes it by its collation.
                Return Encoding.UTF8.GetString(data)
        End Select
        Return data
    End Function

End Module
