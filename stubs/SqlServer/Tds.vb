' Stand-in for SQL Server: the TDS 7.4 wire protocol (packets, login, RPC parameters, result tokens).
Imports System.Globalization
Imports System.IO
Imports System.Text

''' <summary>
''' Serves the server side of SQL Server's TDS wire protocol. ReadMessage and SendMessage join and
''' split packets, and PreloginResponse and ParseLogin handle the handshake. PayloadReader turns RPC
''' parameters into values SQLite can bind. TokenWriter builds login acknowledgements, errors,
''' column metadata, rows and DONE tokens into one response. Result columns can only take the eleven
''' kinds listed in ColKind, a narrower set than SQL Server's own column types.
''' </summary>
Public Enum ColKind
    Int
    SmallInt
    TinyInt
    BigInt
    Bit
    Dec
    Float
    Real
    DateTime
    NVarChar
    VarBinary
End Enum

' One column of a result set as it goes on the wire.
Public Class TdsColumn
    Public Name As String
    Public Kind As ColKind
    Public Precision As Integer = 38
    Public Scale As Integer
    Public MaxChars As Integer = 4000
    Public ReadOnly Property Plp As Boolean
        Get
            Return Kind = ColKind.VarBinary OrElse (Kind = ColKind.NVarChar AndAlso MaxChars > 4000)
        End Get
    End Property
End Class

Public Module Tds
    ''' <summary>
    ''' This one collation goes out in the login acknowledgement and on every NVarChar column,
    ''' whereas SQL Server reports the collation the database or column actually uses.
    ''' </summary>
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' Latin1 general, case-insensitive
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    ' Reads one whole message (its packets up to end-of-message); Nothing when the client has gone.
    Public Function ReadMessage(s As Stream, ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(s, header, 8) Then Return Nothing
            type = header(0)
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            Dim data(length - 9) As Byte
            If length > 8 AndAlso Not ReadFully(s, data, length - 8) Then Return Nothing
            body.Write(data, 0, length - 8)
            If (header(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadFully(s As Stream, buf As Byte(), count As Integer) As Boolean
        Dim got As Integer = 0
        While got < count
            Dim n As Integer = s.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ' Sends a message split into packets of the negotiated size.
    Public Sub SendMessage(s As Stream, type As Byte, data As Byte(), packetSize As Integer)
        Dim pos As Integer = 0, id As Integer = 1
        Do
            Dim n As Integer = Math.Min(packetSize - 8, data.Length - pos)
            Dim packet(n + 7) As Byte
            packet(0) = type
            packet(1) = If(pos + n >= data.Length, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And &HFF)
            packet(6) = CByte(id And &HFF)
            Array.Copy(data, pos, packet, 8, n)
            s.Write(packet, 0, packet.Length)
            pos += n : id += 1
        Loop While pos < data.Length
        s.Flush()
    End Sub

    ' The answer to PRELOGIN: version, encryption not supported, instance ok, no MARS.
    Public Function PreloginResponse() As Byte()
        Dim opts As Byte()() = {New Byte() {0, 16, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim ids As Byte() = {0, 1, 2, 3, 4}
        Dim ms As New MemoryStream()
        Dim offset As Integer = opts.Length * 5 + 1
        For i As Integer = 0 To opts.Length - 1
            ms.WriteByte(ids(i))
            ms.WriteByte(CByte(offset >> 8)) : ms.WriteByte(CByte(offset And &HFF))
            ms.WriteByte(0) : ms.WriteByte(CByte(opts(i).Length))
            offset += opts(i).Length
        Next
        ms.WriteByte(&HFF)
        For Each o In opts
            ms.Write(o, 0, o.Length)
        Next
        Return ms.ToArray()
    End Function

    ' LOGIN7: returns the database asked for (Initial Catalog) and the packet size.
    Public Function ParseLogin(data As Byte(), ByRef packetSize As Integer) As String
        ' Only the packet size and the database name are taken from LOGIN7; the user name and
        ' password are never read here, while SQL Server authenticates them.
        packetSize = BitConverter.ToInt32(data, 8)
        If packetSize < 512 OrElse packetSize > 32767 Then packetSize = 4096
        Dim off As Integer = BitConverter.ToUInt16(data, 68), len As Integer = BitConverter.ToUInt16(data, 70)
        Return Encoding.Unicode.GetString(data, off, len * 2)
    End Function
End Module

' Reads the values of an RPC request.
Public Class PayloadReader
    Public Data As Byte()
    Public Pos As Integer

    Public Sub New(d As Byte(), start As Integer)
        Data = d : Pos = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property

    Public Function U8() As Integer
        Pos += 1
        Return Data(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Data, Pos - 4)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    Public Function Ucs2(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    ' Partially length-prefixed value (max types): Nothing for NULL.
    Private Function PlpBytes() As Byte()
        Dim total As ULong = BitConverter.ToUInt64(Data, Pos)
        Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n As Integer = I32()
            If n = 0 Then Exit Do
            ms.Write(Data, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ' Reads TYPE_INFO and the value that follows; returns a value SQLite can bind (DBNull for NULL).
    Public Function TypedValue() As Object
        Dim t As Integer = U8()
        Select Case t
            Case &H30 : Return CLng(U8())                                  ' tinyint
            Case &H34 : Return CLng(BitConverter.ToInt16(Bytes(2), 0))      ' smallint
            Case &H38 : Return CLng(I32())                                 ' int
            Case &H7F : Return BitConverter.ToInt64(Bytes(8), 0)           ' bigint
            Case &H32 : Return CLng(U8())                                  ' bit
            Case &H3E : Return BitConverter.ToDouble(Bytes(8), 0)          ' float
            Case &H3B : Return CDbl(BitConverter.ToSingle(Bytes(4), 0))    ' real
            Case &H3C, &H7A : Return Money(Bytes(If(t = &H3C, 8, 4)))
            Case &H3D, &H3A : Return DateValue(Bytes(If(t = &H3D, 8, 4)))
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24                         ' nullable fixed types
                U8()
                Dim n As Integer = U8()
                If n = 0 Then Return DBNull.Value
                Dim b As Byte() = Bytes(n)
                Select Case t
                    Case &H26
                        Select Case n
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return CLng(b(0))
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E : Return Money(b)
                    Case &H6F : Return DateValue(b)
                    Case Else : Return New Guid(b).ToString().ToUpperInvariant()
                End Select
            Case &H6A, &H6C                                                ' decimal, numeric
                U8() : U8()
                Dim scale As Integer = U8()
                Dim n As Integer = U8()
                If n = 0 Then Return DBNull.Value
                Dim sign As Integer = U8()
                Dim b As Byte() = Bytes(n - 1)
                Dim m(15) As Byte
                Array.Copy(b, m, Math.Min(12, b.Length))
                Dim d As New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), sign = 0, CByte(scale))
                ' Decimal and numeric parameters are handed on as Double, so digits beyond a
                ' Double's precision are lost; SQL Server keeps the exact value.
                Return CDbl(d)
            Case &H28                                                      ' date
                Dim n As Integer = U8()
                If n = 0 Then Return DBNull.Value
                Dim b As Byte() = Bytes(3)
                Return New Date(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)).ToString(DateFormat, Inv)
            Case &H29, &H2A, &H2B                                          ' time, datetime2, datetimeoffset
                Dim scale As Integer = U8()
                Dim n As Integer = U8()
                If n = 0 Then Return DBNull.Value
                Dim b As Byte() = Bytes(n)
                Dim tlen As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim units As Long = 0
                For i As Integer = tlen - 1 To 0 Step -1
                    units = (units << 8) Or b(i)
                Next
                Dim tod As TimeSpan = TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
                If t = &H29 Then Return tod.ToString("hh\:mm\:ss\.fff", Inv)
                ' For datetimeoffset the trailing offset bytes are ignored, so the string holds
                ' the UTC date and time without its zone, unlike SQL Server, which keeps the
                ' offset.
                Dim days As Integer = b(tlen) Or (CInt(b(tlen + 1)) << 8) Or (CInt(b(tlen + 2)) << 16)
                Return New Date(1, 1, 1).AddDays(days).Add(tod).ToString(DateFormat, Inv)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD                        ' (n)varchar, (n)char, varbinary, binary
                Dim max As Integer = U16()
                If t <> &HA5 AndAlso t <> &HAD Then Bytes(5)
                Dim b As Byte()
                If max = &HFFFF Then
                    b = PlpBytes()
                Else
                    Dim n As Integer = U16()
                    b = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                If b Is Nothing Then Return DBNull.Value
                If t = &HA5 OrElse t = &HAD Then Return b
                ' Single-byte text is decoded as Latin-1 whatever collation bytes the parameter
                ' carried (they were skipped above), whereas SQL Server uses the code page of that
                ' collation.
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b))
            Case &H23, &H63, &H22                                          ' text, ntext, image
                I32()
                If t <> &H22 Then Bytes(5)
                Dim n As Integer = I32()
                If n = -1 Then Return DBNull.Value
                Dim b As Byte() = Bytes(n)
                If t = &H22 Then Return b
                Return If(t = &H63, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b))
            Case Else
                ' Parameter types not listed above, such as table-valued, xml or sql_variant
                ' parameters, fail here with an exception, whereas SQL Server accepts them.
                Throw New NotSupportedException("parameter type 0x" & t.ToString("X2") & " is not handled")
        End Select
    End Function

    Private Shared Function Money(b As Byte()) As Object
        Dim v As Long = If(b.Length = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
        Return v / 10000.0
    End Function

    Private Shared Function DateValue(b As Byte()) As Object
        Dim d As Date
        If b.Length = 4 Then
            d = New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
        Else
            d = New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
        End If
        Return d.ToString(DateFormat, Inv)
    End Function
End Class

' Builds the tokens of a response.
Public Class TokenWriter
    Private ReadOnly ms As New MemoryStream()
    Private ReadOnly w As New BinaryWriter(ms, Encoding.Unicode)
    Private lastDone As Integer = -1

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function

    Public Sub BVarChar(s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub UsVarChar(s As String)
        w.Write(CUShort(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(CByte(If(type = 7, newValue.Length, newValue.Length \ 2))) : w.Write(newValue)
        w.Write(CByte(oldValue.Length \ 2)) : w.Write(oldValue)
    End Sub

    Public Sub LoginAck(database As String, packetSize As Integer)
        EnvChange(1, Encoding.Unicode.GetBytes(database), Encoding.Unicode.GetBytes("master"))
        EnvChange(7, Collation, New Byte() {})
        EnvChange(4, Encoding.Unicode.GetBytes(packetSize.ToString(Inv)), Encoding.Unicode.GetBytes("4096"))
        Dim prog As String = "SQLite stand-in"
        w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(prog)
        w.Write(New Byte() {16, 0, 0, 0})
        Done(&HFD, 0, 0, 0)
    End Sub

    ' DONE / DONEPROC / DONEINPROC. Status: 1 more, 2 error, &H10 count, &H20 attention.
    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        If token = &HFD Then lastDone = CInt(ms.Position)
        w.Write(token) : w.Write(CUShort(status)) : w.Write(CUShort(curCmd)) : w.Write(count)
    End Sub

    ' Clears the "more" flag of the last DONE written (the end of a batch).
    Public Sub EndBatch()
        If lastDone < 0 Then Done(&HFD, 0, 0, 0) : Return
        Dim b As Byte() = ms.GetBuffer()
        b(lastDone + 1) = CByte(b(lastDone + 1) And &HFE)
    End Sub

    Public Sub ReturnStatus(v As Integer)
        w.Write(CByte(&H79)) : w.Write(v)
    End Sub

    Public Sub ErrorToken(number As Integer, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server As String = "127.0.0.1"
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(number) : w.Write(CByte(1)) : w.Write(CByte(16))
        UsVarChar(message) : BVarChar(server) : BVarChar("") : w.Write(1)
    End Sub

    Public Sub ColMetadata(cols As List(Of TdsColumn))
        w.Write(CByte(&H81)) : w.Write(CUShort(cols.Count))
        For Each c In cols
            ' Every column gets user type 0 and the same flags, with the nullable bit set, whereas
            ' SQL Server sends each column's own nullability, identity and updatability flags.
            w.Write(0) : w.Write(CUShort(&H9))
            Select Case c.Kind
                Case ColKind.Int : w.Write(New Byte() {&H26, 4})
                Case ColKind.SmallInt : w.Write(New Byte() {&H26, 2})
                Case ColKind.TinyInt : w.Write(New Byte() {&H26, 1})
                Case ColKind.BigInt : w.Write(New Byte() {&H26, 8})
                Case ColKind.Bit : w.Write(New Byte() {&H68, 1})
                Case ColKind.Dec : w.Write(New Byte() {&H6A, 17, CByte(c.Precision), CByte(c.Scale)})
                Case ColKind.Float : w.Write(New Byte() {&H6D, 8})
                Case ColKind.Real : w.Write(New Byte() {&H6D, 4})
                Case ColKind.DateTime : w.Write(New Byte() {&H6F, 8})
                Case ColKind.NVarChar
                    w.Write(CByte(&HE7)) : w.Write(CUShort(If(c.Plp, &HFFFF, Math.Max(2, c.MaxChars * 2)))) : w.Write(Collation)
                Case ColKind.VarBinary
                    w.Write(CByte(&HA5)) : w.Write(CUShort(&HFFFF))
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    ' A ROW token; the values are already converted to the column kinds (Nothing/DBNull for NULL).
    Public Sub Row(cols As List(Of TdsColumn), values As Object())
        w.Write(CByte(&HD1))
        For i As Integer = 0 To cols.Count - 1
            Dim c As TdsColumn = cols(i)
            Dim v As Object = values(i)
            Dim isNull As Boolean = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case c.Kind
                Case ColKind.Int, ColKind.SmallInt, ColKind.TinyInt, ColKind.BigInt, ColKind.Bit
                    Dim size As Integer = If(c.Kind = ColKind.Int, 4, If(c.Kind = ColKind.SmallInt, 2, If(c.Kind = ColKind.BigInt, 8, 1)))
                    If isNull Then w.Write(CByte(0)) : Continue For
                    w.Write(CByte(size))
                    Dim b As Byte() = BitConverter.GetBytes(CLng(v))
                    w.Write(b, 0, size)
                Case ColKind.Float, ColKind.Real
                    If isNull Then w.Write(CByte(0)) : Continue For
                    If c.Kind = ColKind.Real Then w.Write(CByte(4)) : w.Write(CSng(v)) Else w.Write(CByte(8)) : w.Write(CDbl(v))
                Case ColKind.Dec
                    If isNull Then w.Write(CByte(0)) : Continue For
                    Dim d As Decimal = Decimal.Round(CDec(v), c.Scale) + New Decimal(0, 0, 0, False, CByte(c.Scale))
                    Dim bits As Integer() = Decimal.GetBits(d)
                    w.Write(CByte(17)) : w.Write(CByte(If(d < 0, 0, 1)))
                    w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2)) : w.Write(0)
                Case ColKind.DateTime
                    If isNull Then w.Write(CByte(0)) : Continue For
                    Dim d As Date = CDate(v)
                    w.Write(CByte(8)) : w.Write(CInt((d.Date - New Date(1900, 1, 1)).TotalDays))
                    w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                Case ColKind.NVarChar, ColKind.VarBinary
                    Dim b As Byte() = Nothing
                    If Not isNull Then b = If(c.Kind = ColKind.VarBinary, CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                    If c.Plp Then
                        If b Is Nothing Then w.Write(ULong.MaxValue) : Continue For
                        w.Write(CULng(b.Length))
                        If b.Length > 0 Then w.Write(b.Length) : w.Write(b)
                        w.Write(0)
                    Else
                        If b Is Nothing Then w.Write(CUShort(&HFFFF)) : Continue For
                        w.Write(CUShort(b.Length)) : w.Write(b)
                    End If
            End Select
        Next
    End Sub
End Class
