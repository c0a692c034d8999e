' SQL Server stand-in for CytaTra's tests and tries: the TDS wire format (packets, tokens, data
' types) as the program's System.Data.SqlClient sends and reads it. Statements go on to MariaDB.
Imports System.IO
Imports System.Numerics
Imports System.Text

Namespace SqlServerStandIn

    ''' <summary>TDS packets: reads whole messages, writes a message split into packets.</summary>
    Friend Class TdsChannel
        Private ReadOnly _s As Stream
        Public PacketSize As Integer = 4096
        Public ResetConnection As Boolean ' set by the client (pooled connection reused)

        Public Sub New(s As Stream)
            _s = s
        End Sub

        ''' <summary>Reads one message (all packets to EOM); Nothing when the peer closed.</summary>
        Public Function ReadMessage(ByRef type As Byte) As Byte()
            Dim ms As New MemoryStream()
            Dim header(7) As Byte
            Dim first = True
            Do
                If Not ReadExact(header, 8) Then Return Nothing
                type = header(0)
                If first Then ResetConnection = (header(1) And &H18) <> 0 : first = False
                Dim length = (CInt(header(2)) << 8) Or header(3)
                Dim body(length - 9) As Byte
                If length > 8 AndAlso Not ReadExact(body, length - 8) Then Return Nothing
                ms.Write(body, 0, length - 8)
                If (header(1) And 1) = 1 Then Exit Do
            Loop
            If Environment.GetEnvironmentVariable("CYTATRA_TDS_TRACE") = "1" Then Console.Error.WriteLine($"IN {type} " & Convert.ToHexString(ms.ToArray()))
            Return ms.ToArray()
        End Function

        Private Function ReadExact(buf As Byte(), count As Integer) As Boolean
            Dim got = 0
            While got < count
                Dim n = _s.Read(buf, got, count - got)
                If n <= 0 Then Return False
                got += n
            End While
            Return True
        End Function

        Public Sub WriteMessage(type As Byte, data As Byte())
            If Environment.GetEnvironmentVariable("CYTATRA_TDS_TRACE") = "1" Then Console.Error.WriteLine("OUT " & Convert.ToHexString(data))
            Dim max = Math.Max(512, PacketSize) - 8
            Dim pos = 0, id As Byte = 1
            Do
                Dim n = Math.Min(max, data.Length - pos)
                Dim last = pos + n >= data.Length
                ' Bytes 4 and 5 (SPID) and byte 7 (window) stay zero in every packet here, whereas
                ' a real SQL Server writes the session's process id into the SPID field of the
                ' packets it sends.
                Dim pkt(n + 7) As Byte
                pkt(0) = type : pkt(1) = If(last, CByte(1), CByte(0))
                pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
                pkt(6) = id : id = CByte((id + 1) And &HFF)
                Array.Copy(data, pos, pkt, 8, n)
                _s.Write(pkt, 0, pkt.Length)
                pos += n
                If last Then Exit Do
            Loop
            _s.Flush()
        End Sub
    End Class

    ''' <summary>Builds the tokens of one response (little-endian as TDS wants).</summary>
    Friend Class TdsWriter
        Public ReadOnly Buf As New MemoryStream()
        Private ReadOnly _w As BinaryWriter
        Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS
        Public LastDone As Integer = -1

        Public Sub New()
            _w = New BinaryWriter(Buf, Encoding.Unicode)
        End Sub

        Public Sub U8(v As Integer)
            _w.Write(CByte(v And &HFF))
        End Sub
        Public Sub U16(v As Integer)
            _w.Write(CUShort(v And &HFFFF))
        End Sub
        Public Sub I32(v As Integer)
            _w.Write(v)
        End Sub
        Public Sub I64(v As Long)
            _w.Write(v)
        End Sub
        Public Sub Bytes(b As Byte())
            _w.Write(b)
        End Sub
        ''' <summary>B_VARCHAR: length in characters (one byte), UTF-16.</summary>
        Public Sub BStr(s As String)
            s = If(s, "")
            If s.Length > 255 Then s = s.Substring(0, 255)
            U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub
        ''' <summary>US_VARCHAR: length in characters (two bytes), UTF-16.</summary>
        Public Sub UStr(s As String)
            s = If(s, "")
            If s.Length > 32000 Then s = s.Substring(0, 32000)
            U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub

        ''' <summary>A token with a two-byte length: body written by the action.</summary>
        Public Sub Token(tok As Integer, body As Action(Of TdsWriter))
            Dim t As New TdsWriter()
            body(t)
            U8(tok) : U16(CInt(t.Buf.Length)) : Bytes(t.Buf.ToArray())
        End Sub

        Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
            Token(&HE3, Sub(t)
                            t.U8(type) : t.BStr(newValue) : t.BStr(oldValue)
                        End Sub)
        End Sub

        Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
            Token(&HE3, Sub(t)
                            t.U8(type) : t.U8(newValue.Length) : t.Bytes(newValue) : t.U8(oldValue.Length) : t.Bytes(oldValue)
                        End Sub)
        End Sub

        Public Sub Message(isError As Boolean, number As Integer, cls As Integer, text As String)
            Token(If(isError, &HAA, &HAB), Sub(t)
                                               t.I32(number) : t.U8(1) : t.U8(cls) : t.UStr(text)
                                               ' The server name, the empty procedure name and line
                                               ' number 1 are fixed, as is the state byte 1 written
                                               ' before the class. SQL Server sends its own
                                               ' instance name and the procedure, line and state of
                                               ' the failing statement.
                                               t.BStr("CYTATRA-STANDIN") : t.BStr("") : t.I32(1)
                                           End Sub)
        End Sub

        Public Sub LoginAck()
            Token(&HAD, Sub(t)
                            ' The TDS version and the program version bytes are fixed, whatever
                            ' the LOGIN7 message asked for. A real SQL Server negotiates the TDS
                            ' version with the client and reports its own build.
                            t.U8(1) : t.Bytes({&H74, 0, 0, 4}) ' TDS 7.4
                            t.BStr("Microsoft SQL Server") : t.Bytes({11, 0, 0, 1})
                        End Sub)
        End Sub

        ''' <summary>DONE (FD), DONEPROC (FE) or DONEINPROC (FF); the last one is patched to end the reply.</summary>
        Public Sub Done(tok As Integer, status As Integer, curCmd As Integer, count As Long)
            LastDone = CInt(Buf.Position)
            U8(tok) : U16(status) : U16(curCmd) : I64(count)
        End Sub

        ''' <summary>Clears DONE_MORE on the last DONE token written, which ends the reply.</summary>
        Public Function Finish() As Byte()
            Dim b = Buf.ToArray()
            If LastDone >= 0 Then b(LastDone + 1) = CByte(b(LastDone + 1) And &HFE)
            Return b
        End Function
    End Class

    ''' <summary>The TDS type chosen for a result column, and its encoding of values.</summary>
    Friend Class TdsColumn
        Public Name As String
        Public Kind As Char      ' I int, B bit, D decimal, F float, S nvarchar, L nvarchar(max), T datetime, H time, X varbinary, Y varbinary(max), G guid
        Public Size As Integer   ' bytes for I/F, char count for S, bytes for X
        Public Precision As Integer, Scale As Integer

        Public Shared Function FromSchema(name As String, t As Type, size As Integer?, precision As Integer?, scale As Integer?) As TdsColumn
            Dim c As New TdsColumn With {.Name = name}
            Dim sz = If(size, 0)
            Select Case If(t Is Nothing, "", t.Name)
                Case "Boolean" : c.Kind = "B"c : c.Size = 1
                Case "Byte" : c.Kind = "I"c : c.Size = 1
                Case "SByte", "Int16" : c.Kind = "I"c : c.Size = 2
                Case "UInt16", "Int32" : c.Kind = "I"c : c.Size = 4
                Case "UInt32", "Int64" : c.Kind = "I"c : c.Size = 8
                Case "UInt64" : c.Kind = "D"c : c.Precision = 20 : c.Scale = 0
                Case "Decimal"
                    c.Kind = "D"c : c.Scale = Math.Min(If(scale, 4), 28)
                    c.Precision = 38 ' the client only checks a value against 38 digits
                Case "Single" : c.Kind = "F"c : c.Size = 4
                Case "Double" : c.Kind = "F"c : c.Size = 8
                Case "DateTime", "DateOnly" : c.Kind = "T"c
                Case "TimeSpan", "TimeOnly" : c.Kind = "H"c
                Case "Guid" : c.Kind = "G"c
                Case "Byte[]"
                    c.Kind = If(sz > 0 AndAlso sz <= 8000, "X"c, "Y"c) : c.Size = sz
                Case Else
                    c.Kind = If(sz > 0 AndAlso sz <= 4000, "S"c, "L"c) : c.Size = sz
            End Select
            Return c
        End Function

        Public Sub WriteMeta(w As TdsWriter)
            w.I32(0) : w.U16(9) ' nullable (SqlClient reads a NOT NULL column as a fixed-length type), updatable unknown
            Select Case Kind
                Case "I"c : w.U8(&H26) : w.U8(Size)
                Case "B"c : w.U8(&H68) : w.U8(1)
                Case "D"c : w.U8(&H6A) : w.U8(17) : w.U8(Precision) : w.U8(Scale)
                Case "F"c : w.U8(&H6D) : w.U8(Size)
                Case "T"c : w.U8(&H6F) : w.U8(8)
                Case "H"c : w.U8(&H29) : w.U8(7)
                Case "G"c : w.U8(&H24) : w.U8(16)
                Case "S"c : w.U8(&HE7) : w.U16(Size * 2) : w.Bytes(TdsWriter.Collation)
                Case "L"c : w.U8(&HE7) : w.U16(&HFFFF) : w.Bytes(TdsWriter.Collation)
                Case "X"c : w.U8(&HA5) : w.U16(Size)
                Case "Y"c : w.U8(&HA5) : w.U16(&HFFFF)
            End Select
            w.BStr(Name)
        End Sub

        Public Sub WriteValue(w As TdsWriter, v As Object)
            Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case Kind
                Case "S"c, "X"c
                    If isNull Then w.U16(&HFFFF) : Return
                    Dim b = If(Kind = "S"c, Encoding.Unicode.GetBytes(AsText(v)), CType(v, Byte()))
                    w.U16(b.Length) : w.Bytes(b)
                Case "L"c, "Y"c
                    If isNull Then w.I64(-1) : Return
                    Dim b = If(Kind = "L"c, Encoding.Unicode.GetBytes(AsText(v)), CType(v, Byte()))
                    w.I64(b.Length)
                    If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
                    w.I32(0)
                Case Else
                    If isNull Then w.U8(0) : Return
                    Select Case Kind
                        Case "I"c
                            Dim n = Convert.ToInt64(v)
                            w.U8(Size)
                            Select Case Size
                                Case 1 : w.U8(CInt(n))
                                Case 2 : w.U16(CInt(n And &HFFFF))
                                Case 4 : w.I32(CInt(n))
                                Case Else : w.I64(n)
                            End Select
                        Case "B"c : w.U8(1) : w.U8(If(Convert.ToBoolean(v), 1, 0))
                        Case "D"c
                            Dim d = Convert.ToDecimal(v)
                            Dim bits = Decimal.GetBits(d)
                            Dim m = New BigInteger(New Byte() {}.Concat(BitConverter.GetBytes(bits(0))).Concat(BitConverter.GetBytes(bits(1))).Concat(BitConverter.GetBytes(bits(2))).Concat({CByte(0)}).ToArray())
                            Dim s = (bits(3) >> 16) And &HFF
                            m = If(Scale >= s, m * BigInteger.Pow(10, Scale - s), BigInteger.Divide(m + BigInteger.Pow(10, s - Scale) / 2, BigInteger.Pow(10, s - Scale)))
                            Dim mag = m.ToByteArray()
                            Dim bytes(15) As Byte
                            Array.Copy(mag, bytes, Math.Min(16, mag.Length))
                            w.U8(17) : w.U8(If(d < 0, 0, 1)) : w.Bytes(bytes)
                        Case "F"c
                            w.U8(Size)
                            If Size = 4 Then w.Bytes(BitConverter.GetBytes(Convert.ToSingle(v))) Else w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
                        Case "T"c
                            Dim dt = If(TypeOf v Is DateOnly, CType(v, DateOnly).ToDateTime(TimeOnly.MinValue), Convert.ToDateTime(v))
                            Dim days = CInt(Math.Floor((dt.Date - New DateTime(1900, 1, 1)).TotalDays))
                            Dim ticks = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                            If ticks >= 300L * 86400 Then days += 1 : ticks -= 300L * 86400
                            w.U8(8) : w.I32(days) : w.I32(CInt(ticks))
                        Case "H"c
                            Dim ts = If(TypeOf v Is TimeOnly, CType(v, TimeOnly).ToTimeSpan(), CType(v, TimeSpan))
                            Dim b = BitConverter.GetBytes(ts.Ticks)
                            w.U8(5) : w.Bytes(b.Take(5).ToArray())
                        Case "G"c
                            w.U8(16) : w.Bytes(If(TypeOf v Is Guid, CType(v, Guid), Guid.Parse(v.ToString())).ToByteArray())
                    End Select
            End Select
        End Sub

        Private Shared Function AsText(v As Object) As String
            If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
            If TypeOf v Is DateTime Then Return CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff")
            Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Shared Function Pow10(n As Integer) As Decimal
            Dim r = 1D
            For i = 1 To n : r *= 10D : Next
            Return r
        End Function
    End Class

    ''' <summary>Reads the payload of a client message (RPC parameters, LOGIN7, ALL_HEADERS).</summary>
    Friend Class TdsReader
        Private ReadOnly _b As Byte()
        Public Pos As Integer

        Public Sub New(b As Byte(), Optional start As Integer = 0)
            _b = b : Pos = start
        End Sub

        Public ReadOnly Property AtEnd As Boolean
            Get
                Return Pos >= _b.Length
            End Get
        End Property
        Public Function Peek() As Integer
            Return _b(Pos)
        End Function
        Public Function U8() As Integer
            Pos += 1 : Return _b(Pos - 1)
        End Function
        Public Function U16() As Integer
            Pos += 2 : Return BitConverter.ToUInt16(_b, Pos - 2)
        End Function
        Public Function I32() As Integer
            Pos += 4 : Return BitConverter.ToInt32(_b, Pos - 4)
        End Function
        Public Function I64() As Long
            Pos += 8 : Return BitConverter.ToInt64(_b, Pos - 8)
        End Function
        Public Function Bytes(n As Integer) As Byte()
            Dim r(n - 1) As Byte
            Array.Copy(_b, Pos, r, 0, n) : Pos += n
            Return r
        End Function
        Public Function UnicodeAt(offset As Integer, chars As Integer) As String
            Return Encoding.Unicode.GetString(_b, offset, chars * 2)
        End Function
        Public Function BStr() As String
            Dim n = U8()
            Return Encoding.Unicode.GetString(Bytes(n * 2))
        End Function

        ''' <summary>Skips ALL_HEADERS (TDS 7.2+) at the start of SQL batch, RPC and TM requests.</summary>
        Public Sub SkipAllHeaders()
            ' Only the total length is used, and the headers themselves are skipped. SQL Server
            ' reads the transaction descriptor in them to run the request inside the client's open
            ' transaction.
            Dim total = BitConverter.ToInt32(_b, Pos)
            If total >= 4 AndAlso total <= _b.Length - Pos Then Pos += total
        End Sub

        ''' <summary>Reads the rest of a PLP value (after the 8-byte total length).</summary>
        Private Function PlpBody() As Byte()
            Dim ms As New MemoryStream()
            Do
                Dim n = I32()
                If n = 0 Then Exit Do
                ms.Write(_b, Pos, n) : Pos += n
            Loop
            Return ms.ToArray()
        End Function

        ''' <summary>Reads a TYPE_INFO and the value that follows it, as a .NET value for MySqlConnector.</summary>
        Public Function TypedValue() As Object
            Dim type = U8()
            Select Case type
                Case &H1F : Return DBNull.Value
                Case &H30 : Return CByte(U8())
                Case &H32 : Return U8() <> 0
                Case &H34 : Return BitConverter.ToInt16(Bytes(2), 0)
                Case &H38 : Return I32()
                Case &H7F : Return I64()
                Case &H3B : Return CDbl(BitConverter.ToSingle(Bytes(4), 0))
                Case &H3E : Return BitConverter.ToDouble(Bytes(8), 0)
                Case &H3C : Return Money(8)
                Case &H7A : Return Money(4)
                Case &H3D : Return DateTime8()
                Case &H3A : Return SmallDateTime()
                Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                    U8() ' max length
                    Dim n = U8()
                    If n = 0 Then Return DBNull.Value
                    Select Case type
                        Case &H26
                            Select Case n
                                Case 1 : Return CByte(U8())
                                Case 2 : Return BitConverter.ToInt16(Bytes(2), 0)
                                Case 4 : Return I32()
                                Case Else : Return I64()
                            End Select
                        Case &H68 : Return U8() <> 0
                        Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(Bytes(4), 0)), BitConverter.ToDouble(Bytes(8), 0))
                        Case &H6E : Return Money(n)
                        Case &H6F : Return If(n = 4, SmallDateTime(), DateTime8())
                        Case Else : Return New Guid(Bytes(16))
                    End Select
                Case &H6A, &H6C, &H37, &H3F
                    U8() : U8() : Dim scale = U8()
                    Dim n = U8()
                    If n = 0 Then Return DBNull.Value
                    Dim sign = U8()
                    Dim mag = Bytes(n - 1).Concat({CByte(0)}).ToArray()
                    Dim d = CDec(New BigInteger(mag)) / TdsColumn.Pow10(scale)
                    Return If(sign = 0, -d, d)
                Case &H28
                    Dim n = U8()
                    If n = 0 Then Return DBNull.Value
                    Return New DateTime(1, 1, 1).AddDays(Int24())
                Case &H29, &H2A, &H2B
                    Dim scale = U8()
                    Dim n = U8()
                    If n = 0 Then Return DBNull.Value
                    Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim tb = Bytes(tlen).Concat(New Byte(7 - tlen) {}).ToArray()
                    Dim t = New TimeSpan(BitConverter.ToInt64(tb, 0) * CLng(10 ^ (7 - scale)))
                    If type = &H29 Then Return t
                    Dim d = New DateTime(1, 1, 1).AddDays(Int24()).Add(t)
                    If type = &H2B Then U16() ' offset: the UTC value is kept
                    Return d
                Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                    Dim max = U16()
                    Dim isChar = type <> &HA5 AndAlso type <> &HAD
                    Dim enc = If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Nothing)
                    If isChar Then Dim coll = Bytes(5) : If enc Is Nothing Then enc = AnsiEncoding(coll)
                    Dim data As Byte()
                    If max = &HFFFF Then
                        If I64() = -1 Then Return DBNull.Value
                        data = PlpBody()
                    Else
                        Dim n = U16()
                        If n = &HFFFF Then Return DBNull.Value
                        data = Bytes(n)
                    End If
                    If isChar Then Return enc.GetString(data) Else Return data
                Case &H23, &H63, &H22
                    I32() ' max length
                    Dim enc = Encoding.Unicode
                    If type <> &H22 Then Dim coll = Bytes(5) : If type = &H23 Then enc = AnsiEncoding(coll)
                    Dim n = I32()
                    If n = -1 Then Return DBNull.Value
                    Dim data = Bytes(n)
                    If type = &H22 Then Return data Else Return enc.GetString(data)
                Case Else
                    ' SQL Server also takes RPC parameters of other types, such as xml,
                    ' sql_variant or table-valued parameters. Here any type not listed above ends
                    ' the read with NotSupportedException.
                    Throw New NotSupportedException($"parameter type 0x{type:X2} is not handled by the stand-in")
            End Select
        End Function

        Private Function Int24() As Integer
            Return U8() Or (U8() << 8) Or (U8() << 16)
        End Function

        Private Function Money(n As Integer) As Decimal
            If n = 4 Then Return I32() / 10000D
            Dim hi = CLng(I32()), lo = CLng(CUInt(I32() And &HFFFFFFFFL))
            Return ((hi << 32) Or lo) / 10000D
        End Function

        Private Function DateTime8() As DateTime
            Dim days = I32(), ticks = I32()
            Dim ms = Math.Round(ticks * 10.0 / 3.0) ' 1/300 s, rounded to the millisecond DATETIME(3) keeps
            Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(ms)
        End Function

        Private Function SmallDateTime() As DateTime
            Dim days = U16(), minutes = U16()
            Return New DateTime(1900, 1, 1).AddDays(days).AddMinutes(minutes)
        End Function

        Private Shared Function AnsiEncoding(coll As Byte()) As Encoding
            Dim sortId = coll(4)
            ' A nonzero sort id always gives code page 1252 here. SQL Server derives the code page
            ' from the sort id, so a SQL collation on another code page would decode differently
            ' from a real server.
            Dim cp = 1252
            If sortId = 0 Then
                Try
                    cp = New Globalization.CultureInfo(BitConverter.ToInt32(coll, 0) And &HFFFFF).TextInfo.ANSICodePage
                Catch ex As Exception
                End Try
            End If
            Try
                Return Encoding.GetEncoding(cp)
            Catch ex As Exception
                Return Encoding.Latin1
            End Try
        End Function
    End Class
End Namespace
