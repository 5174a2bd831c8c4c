' Stand-in for the hospital's SQL Server: the TDS side of it. Packets, the login answer, result tokens
' (COLMETADATA, ROW, DONE, ERROR) and the typed values in bulk-load rows and RPC parameters, as the
' program's System.Data.SqlClient (Mono) speaks them.

Public Enum ColType
    Int
    BigInt
    Dec
    Flt
    Dt
    Str
    Bit
End Enum

Public Class TdsConn
    ReadOnly s As Stream
    Public PacketSize As Integer = 4096
    Dim packetId As Byte

    Sub New(st As Stream)
        s = st
    End Sub

    ' One whole message (all its packets); returns the packet type, or -1 when the client has gone.
    Function ReadMessage(ByRef payload As Byte()) As Integer
        Dim ms As New MemoryStream, hdr(7) As Byte, type = -1
        Do
            If Not ReadFull(hdr, 8) Then Return -1
            type = hdr(0)
            Dim len = hdr(2) * 256 + hdr(3) - 8
            Dim buf(Math.Max(len, 0) - 1) As Byte
            If Not ReadFull(buf, len) Then Return -1
            ms.Write(buf, 0, len)
            If (hdr(1) And 1) <> 0 Then Exit Do
        Loop
        payload = ms.ToArray()
        Return type
    End Function

    Function ReadFull(buf As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim k = s.Read(buf, got, n - got)
            If k <= 0 Then Return False
            got += k
        End While
        Return True
    End Function

    Sub Send(type As Byte, data As Byte())
        Dim max = PacketSize - 8, off = 0
        Do
            Dim n = Math.Min(max, data.Length - off), last = off + n >= data.Length
            Dim hdr As Byte() = {type, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, packetId, 0}
            packetId = CByte((packetId + 1) And 255)
            s.Write(hdr, 0, 8)
            s.Write(data, off, n)
            off += n
            If last Then Exit Do
        Loop
        s.Flush()
    End Sub
End Class

' Writes the server's tokens.
Public Class TokenWriter
    Public ReadOnly Ms As New MemoryStream
    Public ReadOnly W As New BinaryWriter(Ms)
    Shared ReadOnly Collation As Byte() = {&H4, &H8, &HD0, 0, 0}   ' Chinese_PRC_CI_AS
    Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Sub BVarChar(s As String)
        W.Write(CByte(s.Length))
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub UsVarChar(s As String)
        W.Write(CUShort(s.Length))
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub EnvChange(type As Byte, newV As String, oldV As String)
        W.Write(CByte(&HE3))
        W.Write(CUShort(3 + 2 * (newV.Length + oldV.Length)))
        W.Write(type)
        BVarChar(newV)
        BVarChar(oldV)
    End Sub

    Sub LoginAck(db As String, packetSize As Integer)
        EnvChange(1, db, "master")
        W.Write(CByte(&HE3)) : W.Write(CUShort(8)) : W.Write(CByte(7)) : W.Write(CByte(5)) : W.Write(Collation) : W.Write(CByte(0))
        EnvChange(2, "us_english", "")
        Dim prog = "Microsoft SQL Server"
        W.Write(CByte(&HAD))
        W.Write(CUShort(1 + 4 + 1 + 2 * prog.Length + 4))
        W.Write(CByte(1))
        W.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(prog)
        W.Write(New Byte() {15, 0, 7, &HD0})
        EnvChange(4, packetSize.ToString(), "4096")
    End Sub

    Sub Done(token As Byte, status As Integer, count As Long, Optional curCmd As Integer = &HC1)
        W.Write(token)
        W.Write(CUShort(status))
        W.Write(CUShort(curCmd))
        W.Write(count)
    End Sub

    Sub [Error](number As Integer, msg As String)
        Dim server = "HisDb"
        W.Write(CByte(&HAA))
        W.Write(CUShort(4 + 1 + 1 + 2 + 2 * msg.Length + 1 + 2 * server.Length + 1 + 4))
        W.Write(number)
        W.Write(CByte(1))
        W.Write(CByte(16))
        UsVarChar(msg)
        BVarChar(server)
        BVarChar("")
        W.Write(1)
    End Sub

    Sub Table(rs As ResultSet)
        Dim n = rs.Names.Count, plp(n - 1) As Boolean
        W.Write(CByte(&H81))
        W.Write(CUShort(n))
        For i = 0 To n - 1
            W.Write(0)
            W.Write(CUShort(&H9))   ' nullable, updatable
            Select Case rs.Types(i)
                Case ColType.Int : W.Write(New Byte() {&H26, 4})
                Case ColType.BigInt : W.Write(New Byte() {&H26, 8})
                Case ColType.Bit : W.Write(New Byte() {&H68, 1})
                Case ColType.Flt : W.Write(New Byte() {&H6D, 8})
                Case ColType.Dt : W.Write(New Byte() {&H6F, 8})
                Case ColType.Dec : W.Write(New Byte() {&H6A, 17, 38, CByte(rs.Scales(i))})
                Case Else
                    Dim col = i
                    plp(i) = rs.Rows.Any(Function(r) Not Engine.IsNull(r(col)) AndAlso Engine.Str(r(col)).Length > 4000)
                    W.Write(CByte(&HE7))
                    W.Write(CUShort(If(plp(i), &HFFFF, 8000)))
                    W.Write(Collation)
            End Select
            BVarChar(If(rs.Names(i), ""))
        Next
        For Each r In rs.Rows
            W.Write(CByte(&HD1))
            For i = 0 To n - 1
                Value(rs.Types(i), rs.Scales(i), plp(i), r(i))
            Next
        Next
    End Sub

    ' One value in the column's TDS type; what SQLite holds but the type cannot take goes as NULL.
    Sub Value(t As ColType, scale As Integer, plp As Boolean, v As Object)
        Dim nul = Engine.IsNull(v)
        Try
            Select Case t
                Case ColType.Int, ColType.BigInt, ColType.Bit
                    If nul Then W.Write(CByte(0)) : Return
                    Dim x = If(TypeOf v Is String AndAlso CStr(v).Trim() = "", 0L, CLng(Convert.ToDouble(v, CultureInfo.InvariantCulture)))
                    If t = ColType.Int Then W.Write(CByte(4)) : W.Write(CInt(x))
                    If t = ColType.BigInt Then W.Write(CByte(8)) : W.Write(x)
                    If t = ColType.Bit Then W.Write(CByte(1)) : W.Write(CByte(If(x <> 0, 1, 0)))
                Case ColType.Flt
                    If nul Then W.Write(CByte(0)) : Return
                    Dim d = If(TypeOf v Is String AndAlso CStr(v).Trim() = "", 0.0, Convert.ToDouble(v, CultureInfo.InvariantCulture))
                    W.Write(CByte(8)) : W.Write(d)
                Case ColType.Dec
                    If nul Then W.Write(CByte(0)) : Return
                    Dim d = If(TypeOf v Is String AndAlso CStr(v).Trim() = "", 0D, Convert.ToDecimal(v, CultureInfo.InvariantCulture))
                    Dim u = Decimal.Truncate(Decimal.Round(d, scale, MidpointRounding.AwayFromZero) * CDec(10 ^ scale))
                    Dim bits = Decimal.GetBits(Math.Abs(u))
                    W.Write(CByte(17)) : W.Write(CByte(If(u < 0, 0, 1)))
                    W.Write(bits(0)) : W.Write(bits(1)) : W.Write(bits(2)) : W.Write(0)
                Case ColType.Dt
                    Dim dt As DateTime
                    If nul OrElse Not DateTime.TryParse(Engine.NormDate(Engine.Str(v)), CultureInfo.InvariantCulture, DateTimeStyles.None, dt) Then W.Write(CByte(0)) : Return
                    W.Write(CByte(8))
                    W.Write(CInt((dt.Date - Base1900).TotalDays))
                    W.Write(CUInt(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3)))
                Case Else
                    Dim b = If(nul, Nothing, Encoding.Unicode.GetBytes(If(TypeOf v Is Byte(), BitConverter.ToString(CType(v, Byte())).Replace("-", ""), Engine.Str(v))))
                    If plp Then
                        If nul Then W.Write(ULong.MaxValue) : Return
                        W.Write(CULng(b.Length))
                        If b.Length > 0 Then W.Write(b.Length) : W.Write(b)
                        W.Write(0)
                    Else
                        If nul Then W.Write(UShort.MaxValue) : Return
                        W.Write(CUShort(b.Length)) : W.Write(b)
                    End If
            End Select
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            If t = ColType.Str Then Throw
            W.Write(CByte(0))
        End Try
    End Sub

    Function ToArray() As Byte()
        W.Flush()
        Return Ms.ToArray()
    End Function
End Class

' Reads the client's typed values: the COLMETADATA and ROW tokens of a bulk load and RPC parameters.
Public Class TypeInfo
    Public Type As Byte, Len As Integer, Scale As Byte, Plp As Boolean
End Class

Public Module TdsRead
    Public Function ReadTypeInfo(r As BinaryReader) As TypeInfo
        Dim ti As New TypeInfo With {.Type = r.ReadByte()}
        Select Case ti.Type
            Case &H30, &H32 : ti.Len = 1
            Case &H34 : ti.Len = 2
            Case &H38, &H3B, &H3A, &H7A : ti.Len = 4
            Case &H7F, &H3E, &H3D, &H3C : ti.Len = 8
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24 : ti.Len = r.ReadByte()
            Case &H6A, &H6C : ti.Len = r.ReadByte() : r.ReadByte() : ti.Scale = r.ReadByte()
            Case &H28 : ti.Len = 3
            Case &H29, &H2A, &H2B : ti.Scale = r.ReadByte()
            Case &HE7, &HA7, &HEF, &HAF
                ti.Len = r.ReadUInt16() : r.ReadBytes(5) : ti.Plp = ti.Len = &HFFFF
            Case &HA5, &HAD
                ti.Len = r.ReadUInt16() : ti.Plp = ti.Len = &HFFFF
            Case Else
                Throw New TdsError(8016, "The incoming tabular data stream (TDS) protocol stream has an unsupported type 0x" & ti.Type.ToString("X2") & ".")
        End Select
        Return ti
    End Function

    Public Function ReadValue(r As BinaryReader, ti As TypeInfo) As Object
        Select Case ti.Type
            Case &H30 : Return CLng(r.ReadByte())
            Case &H32 : Return CLng(r.ReadByte())
            Case &H34 : Return CLng(r.ReadInt16())
            Case &H38 : Return CLng(r.ReadInt32())
            Case &H7F : Return r.ReadInt64()
            Case &H3B : Return CDbl(r.ReadSingle())
            Case &H3E : Return r.ReadDouble()
            Case &H3D : Return DateTime8(r)
            Case &H3A : Dim d = r.ReadUInt16() : Return New DateTime(1900, 1, 1).AddDays(d).AddMinutes(r.ReadUInt16())
            Case &H3C : Return Money8(r)
            Case &H7A : Return r.ReadInt32() / 10000D
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Select Case ti.Type
                    Case &H26 : Return If(n = 1, CLng(r.ReadByte()), If(n = 2, CLng(r.ReadInt16()), If(n = 4, CLng(r.ReadInt32()), r.ReadInt64())))
                    Case &H68 : Return CLng(r.ReadByte())
                    Case &H6D : Return If(n = 4, CDbl(r.ReadSingle()), r.ReadDouble())
                    Case &H6F : Return If(n = 8, DateTime8(r), New DateTime(1900, 1, 1).AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16()))
                    Case &H6E : Return If(n = 8, Money8(r), r.ReadInt32() / 10000D)
                    Case Else : Return New Guid(r.ReadBytes(16)).ToString()
                End Select
            Case &H6A, &H6C
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim sign = r.ReadByte(), mag = r.ReadBytes(n - 1)
                Dim big = New Numerics.BigInteger(mag.Concat(New Byte() {0}).ToArray())
                Dim d = CDec(big) / CDec(10 ^ ti.Scale)
                Return If(sign = 0, -d, d)
            Case &H28
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Return New DateTime(1, 1, 1).AddDays(Day3(r))
            Case &H29, &H2A, &H2B
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim tl = If(ti.Scale <= 2, 3, If(ti.Scale <= 4, 4, 5)), tb = r.ReadBytes(tl)
                Dim units = New Numerics.BigInteger(tb.Concat(New Byte() {0}).ToArray())
                Dim time = TimeSpan.FromTicks(CLng(units) * CLng(10 ^ (7 - ti.Scale)))
                If ti.Type = &H29 Then Return time.ToString()
                Dim dt = New DateTime(1, 1, 1).AddDays(Day3(r)).Add(time)
                r.ReadBytes(n - tl - 3)
                Return dt
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim b As Byte()
                If ti.Plp Then
                    Dim total = r.ReadUInt64()
                    If total = ULong.MaxValue Then Return DBNull.Value
                    Dim ms As New MemoryStream
                    Do
                        Dim chunk = r.ReadInt32()
                        If chunk = 0 Then Exit Do
                        ms.Write(r.ReadBytes(chunk), 0, chunk)
                    Loop
                    b = ms.ToArray()
                Else
                    Dim n = r.ReadUInt16()
                    If n = &HFFFF Then Return DBNull.Value
                    b = r.ReadBytes(n)
                End If
                If ti.Type = &HA5 OrElse ti.Type = &HAD Then Return b
                Return If(ti.Type = &HE7 OrElse ti.Type = &HEF, Encoding.Unicode.GetString(b), Encoding.GetEncoding(936).GetString(b))
        End Select
        Return DBNull.Value
    End Function

    Function DateTime8(r As BinaryReader) As DateTime
        Dim days = r.ReadInt32(), ticks = r.ReadUInt32()
        Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3))
    End Function

    Function Money8(r As BinaryReader) As Decimal
        Dim hi = r.ReadInt32(), lo = r.ReadUInt32()
        Return ((CLng(hi) << 32) Or lo) / 10000D
    End Function

    Function Day3(r As BinaryReader) As Integer
        Dim b = r.ReadBytes(3)
        Return b(0) Or (b(1) << 8) Or (b(2) << 16)
    End Function

    Public Function BVarChar(r As BinaryReader) As String
        Return Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
    End Function
End Module
