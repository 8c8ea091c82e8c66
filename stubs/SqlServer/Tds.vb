' Stand-in for Microsoft SQL Server (part of stubs/SqlServer): the TDS wire format — packets, tokens and data types
' as Mono's System.Data.SqlClient reads and writes them (TDS 7.3).
Imports System.Numerics

''' <summary>Packets of a TDS connection: reads whole messages, writes messages split into packets.</summary>
Public Class TdsPackets
    Private ReadOnly _s As Stream
    Public PacketSize As Integer = 4096

    Public Sub New(s As Stream)
        _s = s
    End Sub

    Private Function ReadExactly(buf As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = _s.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>Reads one message (all packets up to end-of-message); Nothing when the client hung up.</summary>
    Public Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim head(7) As Byte
        Dim first = True
        Do
            If Not ReadExactly(head, 8) Then Return Nothing
            Dim len = (CInt(head(2)) << 8) Or head(3)
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadExactly(body, len - 8) Then Return Nothing
            If first Then type = head(0) : status = head(1) : first = False
            ms.Write(body, 0, len - 8)
            If (head(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Public Sub WriteMessage(type As Byte, payload As Byte())
        Dim max = PacketSize - 8
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(max, payload.Length - pos)
            Dim last = pos + n >= payload.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = type
            pkt(1) = If(last, CByte(1), CByte(0))
            ' Header bytes 4 and 5, which hold the SPID, stay zero in every packet written here.
            ' SQL Server puts the session's process ID there in the packets it sends.
            pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
            pkt(6) = id : id = CByte((id + 1) And &HFF)
            Array.Copy(payload, pos, pkt, 8, n)
            _s.Write(pkt, 0, pkt.Length)
            pos += n
            If last Then Exit Do
        Loop
        _s.Flush()
    End Sub
End Class

''' <summary>Little-endian writer of tokens.</summary>
Public Class TdsWriter
    Public ReadOnly Buf As New MemoryStream()

    Public Sub U8(v As Integer)
        Buf.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub U32(v As UInteger)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub Bytes(b As Byte())
        Buf.Write(b, 0, b.Length)
    End Sub
    Public Sub Ucs2(s As String)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    ''' <summary>B_VARCHAR: length in characters as one byte.</summary>
    Public Sub BVarchar(s As String)
        s = If(s, "")
        If s.Length > 255 Then s = s.Substring(0, 255)
        U8(s.Length) : Ucs2(s)
    End Sub
    ''' <summary>US_VARCHAR: length in characters as two bytes.</summary>
    Public Sub UsVarchar(s As String)
        s = If(s, "")
        U16(s.Length) : Ucs2(s)
    End Sub
    Public ReadOnly Property Position As Long
        Get
            Return Buf.Position
        End Get
    End Property
    Public Function ToArray() As Byte()
        Return Buf.ToArray()
    End Function
End Class

''' <summary>Little-endian reader over a message.</summary>
Public Class TdsReader
    Public ReadOnly Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), Optional pos As Integer = 0)
        Me.Data = data : Me.Pos = pos
    End Sub
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property
    Public Function U8() As Integer
        Pos += 1 : Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return Data(Pos - 2) Or (CInt(Data(Pos - 1)) << 8)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Public Function U32() As UInteger
        Pos += 4 : Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function
    Public Function I64() As Long
        Pos += 8 : Return BitConverter.ToInt64(Data, Pos - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function
    Public Function Ucs2(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function
    Public Function BVarchar() As String
        Return Ucs2(U8())
    End Function
    Public Function UsVarchar() As String
        Return Ucs2(U16())
    End Function
End Class

''' <summary>A SQL Server data type as TDS describes it (TYPE_INFO), with its value encoding.</summary>
Public Class TdsType
    ' type codes
    Public Const NULLTYPE As Byte = &H1F, INT1 As Byte = &H30, BIT As Byte = &H32, INT2 As Byte = &H34, INT4 As Byte = &H38
    Public Const DATETIM4 As Byte = &H3A, FLT4 As Byte = &H3B, MONEY As Byte = &H3C, DATETIM8 As Byte = &H3D, FLT8 As Byte = &H3E
    Public Const MONEY4 As Byte = &H7A, INT8 As Byte = &H7F
    Public Const GUIDTYPE As Byte = &H24, INTN As Byte = &H26, BITN As Byte = &H68, DECIMALN As Byte = &H6A, NUMERICN As Byte = &H6C
    Public Const FLTN As Byte = &H6D, MONEYN As Byte = &H6E, DATETIMN As Byte = &H6F, DATEN As Byte = &H28, TIMEN As Byte = &H29
    Public Const DATETIME2N As Byte = &H2A, DATETIMEOFFSETN As Byte = &H2B
    Public Const CHARTYPE As Byte = &H2F, VARCHARTYPE As Byte = &H27, BINARYTYPE As Byte = &H2D, VARBINARYTYPE As Byte = &H25
    Public Const BIGVARBIN As Byte = &HA5, BIGVARCHR As Byte = &HA7, BIGBINARY As Byte = &HAD, BIGCHAR As Byte = &HAF
    Public Const NVARCHAR As Byte = &HE7, NCHAR As Byte = &HEF, XML As Byte = &HF1
    Public Const TEXT As Byte = &H23, IMAGE As Byte = &H22, NTEXT As Byte = &H63

    ''' <summary>Chinese_Taiwan_Stroke_CI_AS (code page 950): the collation this server announces and writes.</summary>
    Public Shared ReadOnly DefaultCollation As Byte() = {&H4, &H4, &HD0, &H0, &H0}
    Public Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)

    Public Code As Byte
    Public Len As Integer          ' byte/ushort/long length of the type; &HFFFF = (max)
    Public Precision As Byte
    Public Scale As Byte
    Public Collation As Byte() = DefaultCollation

    Public Sub New(code As Byte, Optional len As Integer = 0, Optional precision As Byte = 0, Optional scale As Byte = 0)
        Me.Code = code : Me.Len = len : Me.Precision = precision : Me.Scale = scale
    End Sub

    Public ReadOnly Property IsPlp As Boolean
        Get
            Return (Code = NVARCHAR OrElse Code = BIGVARCHR OrElse Code = BIGVARBIN) AndAlso Len = &HFFFF OrElse Code = XML
        End Get
    End Property

    Private Shared Function FixedSize(code As Byte) As Integer
        Select Case code
            Case NULLTYPE : Return 0
            Case INT1, BIT : Return 1
            Case INT2 : Return 2
            Case INT4, DATETIM4, FLT4, MONEY4 : Return 4
            Case MONEY, DATETIM8, FLT8, INT8 : Return 8
        End Select
        Return -1
    End Function

    Public Shared Function Read(r As TdsReader) As TdsType
        Dim t As New TdsType(CByte(r.U8()))
        Select Case t.Code
            Case NULLTYPE, INT1, BIT, INT2, INT4, DATETIM4, FLT4, MONEY, DATETIM8, FLT8, MONEY4, INT8
                t.Len = FixedSize(t.Code)
            Case GUIDTYPE, INTN, BITN, FLTN, MONEYN, DATETIMN, CHARTYPE, VARCHARTYPE, BINARYTYPE, VARBINARYTYPE
                t.Len = r.U8()
            Case DECIMALN, NUMERICN
                t.Len = r.U8() : t.Precision = CByte(r.U8()) : t.Scale = CByte(r.U8())
            Case DATEN
                t.Len = 3
            Case TIMEN, DATETIME2N, DATETIMEOFFSETN
                t.Scale = CByte(r.U8())
            Case BIGVARBIN, BIGBINARY
                t.Len = r.U16()
            Case BIGVARCHR, BIGCHAR, NVARCHAR, NCHAR
                t.Len = r.U16() : t.Collation = r.Bytes(5)
            Case TEXT, NTEXT
                t.Len = r.I32() : t.Collation = r.Bytes(5)
            Case IMAGE
                t.Len = r.I32()
            Case XML
                ' The schema collection names of a typed xml parameter are read and then dropped,
                ' so the value is never checked against them. SQL Server validates the value
                ' against that schema collection.
                If r.U8() <> 0 Then r.BVarchar() : r.BVarchar() : r.UsVarchar()
            Case Else
                ' Type codes outside the cases above, such as sql_variant or user-defined types,
                ' throw here. SQL Server accepts them.
                Throw New NotSupportedException("TDS type 0x" & t.Code.ToString("X2") & " is not supported by the stand-in")
        End Select
        Return t
    End Function

    Public Sub WriteInfo(w As TdsWriter)
        w.U8(Code)
        Select Case Code
            Case GUIDTYPE, INTN, BITN, FLTN, MONEYN, DATETIMN : w.U8(Len)
            ' The declared length is always 17 here, whatever the precision. SQL Server sends 5,
            ' 9, 13 or 17 depending on the precision, for instance 9 for a precision of 10 to 19.
            Case DECIMALN, NUMERICN : w.U8(17) : w.U8(Precision) : w.U8(Scale)
            Case DATEN
            Case TIMEN, DATETIME2N, DATETIMEOFFSETN : w.U8(Scale)
            Case BIGVARBIN, BIGBINARY : w.U16(Len)
            Case BIGVARCHR, BIGCHAR, NVARCHAR, NCHAR : w.U16(Len) : w.Bytes(Collation)
            Case XML : w.U8(0)
            ' Fixed-length codes such as INT4 and the text, ntext and image codes throw here. SQL
            ' Server describes all of them in its column metadata.
            Case Else : Throw New NotSupportedException("cannot describe TDS type 0x" & Code.ToString("X2"))
        End Select
    End Sub

    Private Function StringEncoding() As Encoding
        If Code = NVARCHAR OrElse Code = NCHAR OrElse Code = NTEXT OrElse Code = XML Then Return Encoding.Unicode
        Return CodePageOf(Collation)
    End Function

    Public Shared Function CodePageOf(collation As Byte()) As Encoding
        Dim lcid = collation(0) Or (CInt(collation(1)) << 8) Or ((CInt(collation(2)) And &HF) << 16)
        Dim sortId = collation(4)
        Try
            ' A nonzero sort ID always gives code page 1252 here, and so does an LCID the runtime
            ' cannot resolve. SQL Server picks the code page from the sort ID, so some SQL
            ' collations use other code pages, such as 850.
            If sortId <> 0 Then Return Encoding.GetEncoding(1252)
            Return Encoding.GetEncoding(Globalization.CultureInfo.GetCultureInfo(lcid).TextInfo.ANSICodePage)
        Catch
            Return Encoding.GetEncoding(1252)
        End Try
    End Function

    ' ---- values read from RPC parameters ----
    Public Function ReadValue(r As TdsReader) As Object
        Dim n As Integer
        Select Case Code
            Case NULLTYPE : Return DBNull.Value
            Case INT1, BIT, INT2, INT4, DATETIM4, FLT4, MONEY, DATETIM8, FLT8, MONEY4, INT8
                n = Len
            Case BIGVARBIN, BIGBINARY, BIGVARCHR, BIGCHAR, NVARCHAR, NCHAR, XML
                If IsPlp Then
                    Dim total = r.I64()
                    If total = -1 Then Return DBNull.Value
                    Dim ms As New MemoryStream()
                    Do
                        Dim chunk = r.I32()
                        If chunk = 0 Then Exit Do
                        ms.Write(r.Data, r.Pos, chunk) : r.Pos += chunk
                    Loop
                    Return Decode(ms.ToArray())
                End If
                n = r.U16()
                If n = &HFFFF Then Return DBNull.Value
                Return Decode(r.Bytes(n))
            Case TEXT, NTEXT, IMAGE
                n = r.I32()
                If n = -1 Then Return DBNull.Value
                Return Decode(r.Bytes(n))
            Case Else
                n = r.U8()
                If n = 0 Then Return DBNull.Value
        End Select
        Dim b = r.Bytes(n)
        Select Case Code
            Case INT1 : Return b(0)
            Case BIT, BITN : Return b(0) <> 0
            Case INT2 : Return BitConverter.ToInt16(b, 0)
            Case INT4 : Return BitConverter.ToInt32(b, 0)
            Case INT8 : Return BitConverter.ToInt64(b, 0)
            Case INTN
                Select Case n
                    Case 1 : Return b(0)
                    Case 2 : Return BitConverter.ToInt16(b, 0)
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case FLT4 : Return BitConverter.ToSingle(b, 0)
            Case FLT8 : Return BitConverter.ToDouble(b, 0)
            Case FLTN : Return If(n = 4, CObj(BitConverter.ToSingle(b, 0)), CObj(BitConverter.ToDouble(b, 0)))
            Case MONEY, MONEY4, MONEYN
                If n = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                Dim v = (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)
                Return v / 10000D
            Case DATETIM8, DATETIM4, DATETIMN
                If n = 4 Then Return Base1900.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Dim days = BitConverter.ToInt32(b, 0)
                Dim ticks300 = BitConverter.ToUInt32(b, 4)
                ' datetime keeps 1/300 s; rounded to the millisecond it round-trips through timestamp(3)
                Return Base1900.AddDays(days).AddTicks(CLng(Math.Round(ticks300 * 10.0 / 3.0)) * TimeSpan.TicksPerMillisecond)
            Case DECIMALN, NUMERICN
                Dim mag As New BigInteger(b.Skip(1).Concat({CByte(0)}).ToArray())
                If b(0) = 0 Then mag = -mag
                Return CDec(mag) / CDec(Math.Pow(10, Scale))
            Case GUIDTYPE : Return New Guid(b)
            Case DATEN : Return New DateTime(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16))
            Case TIMEN : Return New TimeSpan(TimeTicks(b, 0, n))
            Case DATETIME2N
                Dim tl = n - 3
                Return New DateTime(1, 1, 1).AddDays(b(tl) Or (CInt(b(tl + 1)) << 8) Or (CInt(b(tl + 2)) << 16)).AddTicks(TimeTicks(b, 0, tl))
            Case DATETIMEOFFSETN
                Dim tl = n - 5
                Dim utc = New DateTime(1, 1, 1).AddDays(b(tl) Or (CInt(b(tl + 1)) << 8) Or (CInt(b(tl + 2)) << 16)).AddTicks(TimeTicks(b, 0, tl))
                ' The offset in minutes is added to the UTC time and then dropped, so only a
                ' DateTime in local time is returned. SQL Server keeps the offset as part of a
                ' datetimeoffset value.
                Return utc.AddMinutes(BitConverter.ToInt16(b, tl + 3))
            Case CHARTYPE, VARCHARTYPE : Return CodePageOf(Collation).GetString(b)
            Case BINARYTYPE, VARBINARYTYPE : Return b
        End Select
        Throw New NotSupportedException("TDS type 0x" & Code.ToString("X2"))
    End Function

    Private Function TimeTicks(b As Byte(), start As Integer, count As Integer) As Long
        Dim v As Long = 0
        For i = count - 1 To 0 Step -1
            v = (v << 8) Or b(start + i)
        Next
        For i = Scale To 6
            v *= 10
        Next
        Return v
    End Function

    Private Function Decode(b As Byte()) As Object
        Select Case Code
            Case BIGVARBIN, BIGBINARY, IMAGE : Return b
            Case XML : Return XmlContent(StringEncoding().GetString(b))
        End Select
        Return StringEncoding().GetString(b)
    End Function

    ''' <summary>SQL Server parses an xml value: its byte order mark and XML declaration are not kept (Mono's
    ''' SqlClient writes an xml parameter through an XmlWriter that puts U+FEFF in front).</summary>
    Private Shared Function XmlContent(s As String) As String
        s = s.TrimStart(ChrW(&HFEFF))
        If s.StartsWith("<?xml", StringComparison.Ordinal) Then s = s.Substring(s.IndexOf("?>", StringComparison.Ordinal) + 2).TrimStart()
        Return s
    End Function

    ' ---- values written in ROW and RETURNVALUE tokens ----
    Public Sub WriteValue(w As TdsWriter, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case Code
            Case NVARCHAR, NCHAR, BIGVARCHR, BIGCHAR, BIGVARBIN, BIGBINARY, XML
                Dim b As Byte() = Nothing
                If Not isNull Then
                    If Code = BIGVARBIN OrElse Code = BIGBINARY Then
                        b = If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(v.ToString()))
                    Else
                        b = StringEncoding().GetBytes(AsText(v))
                    End If
                End If
                If IsPlp Then
                    If isNull Then w.I64(-1) : Return
                    w.I64(b.Length)
                    If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
                    w.I32(0)
                Else
                    If isNull Then w.U16(&HFFFF) : Return
                    If b.Length > Len Then ReDim Preserve b(Len - 1)
                    w.U16(b.Length) : w.Bytes(b)
                End If
                Return
        End Select
        If isNull Then w.U8(0) : Return
        Select Case Code
            Case INTN
                w.U8(Len)
                Select Case Len
                    Case 1 : w.U8(Convert.ToByte(v))
                    Case 2 : w.U16(Convert.ToInt16(v))
                    Case 4 : w.I32(Convert.ToInt32(v))
                    Case Else : w.I64(Convert.ToInt64(v))
                End Select
            Case BITN
                w.U8(1) : w.U8(If(AsBool(v), 1, 0))
            Case FLTN
                w.U8(Len)
                If Len = 4 Then w.Bytes(BitConverter.GetBytes(Convert.ToSingle(v))) Else w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case MONEYN
                Dim m = CLng(Math.Round(Convert.ToDecimal(v) * 10000D))
                w.U8(Len)
                If Len = 4 Then
                    w.I32(CInt(m))
                Else
                    w.I32(CInt(m >> 32)) : w.U32(CUInt(m And &HFFFFFFFFL))
                End If
            Case DECIMALN, NUMERICN
                Dim d = Math.Round(Convert.ToDecimal(v), Scale, MidpointRounding.AwayFromZero)
                Dim mag = BigInteger.Abs(New BigInteger(d * CDec(Math.Pow(10, Scale))))
                Dim mb = mag.ToByteArray()
                Dim bytes(15) As Byte
                Array.Copy(mb, bytes, Math.Min(16, mb.Length))
                ' Every value is written as 17 bytes (a sign byte plus 16 bytes of magnitude),
                ' whatever the precision. SQL Server uses the shorter 5, 9 or 13 byte forms for
                ' smaller precisions.
                w.U8(17) : w.U8(If(d < 0, 0, 1)) : w.Bytes(bytes)
            Case DATETIMN
                Dim dt = AsDate(v)
                Dim days = CInt(Math.Floor((dt.Date - Base1900).TotalDays))
                Dim t300 = CLng(Math.Round(dt.TimeOfDay.Ticks / (TimeSpan.TicksPerSecond / 300.0)))
                If t300 >= 25920000 Then t300 = 25919999
                w.U8(8) : w.I32(days) : w.U32(CUInt(t300))
            Case DATEN
                Dim days = CInt((AsDate(v).Date - New DateTime(1, 1, 1)).TotalDays)
                w.U8(3) : w.U8(days) : w.U8(days >> 8) : w.U8(days >> 16)
            Case TIMEN
                Dim ts = If(TypeOf v Is TimeSpan, DirectCast(v, TimeSpan), If(TypeOf v Is TimeOnly, DirectCast(v, TimeOnly).ToTimeSpan(), AsDate(v).TimeOfDay))
                w.U8(5) : WriteTime(w, ts.Ticks)
            Case DATETIME2N
                Dim dt = AsDate(v)
                Dim days = CInt((dt.Date - New DateTime(1, 1, 1)).TotalDays)
                w.U8(8) : WriteTime(w, dt.TimeOfDay.Ticks) : w.U8(days) : w.U8(days >> 8) : w.U8(days >> 16)
            Case GUIDTYPE
                Dim g = If(TypeOf v Is Guid, DirectCast(v, Guid), New Guid(v.ToString()))
                w.U8(16) : w.Bytes(g.ToByteArray())
            Case Else
                ' Fixed-length codes, datetimeoffset, and the text, ntext and image codes cannot
                ' be written as values here. SQL Server sends all of them in ROW tokens.
                Throw New NotSupportedException("cannot write TDS type 0x" & Code.ToString("X2"))
        End Select
    End Sub

    ''' <summary>time with scale 7 (5 bytes of 100 ns units).</summary>
    Private Shared Sub WriteTime(w As TdsWriter, ticks As Long)
        For i = 0 To 4
            w.U8(CInt(ticks And &HFF)) : ticks >>= 8
        Next
    End Sub

    Public Shared Function AsText(v As Object) As String
        If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
        If TypeOf v Is DateTime Then Return DirectCast(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff")
        If TypeOf v Is Decimal Then Return DirectCast(v, Decimal).ToString(Globalization.CultureInfo.InvariantCulture)
        If TypeOf v Is Double Then Return DirectCast(v, Double).ToString("R", Globalization.CultureInfo.InvariantCulture)
        If TypeOf v Is Byte() Then Return "0x" & Convert.ToHexString(DirectCast(v, Byte()))
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Shared Function AsBool(v As Object) As Boolean
        If TypeOf v Is Boolean Then Return CBool(v)
        If TypeOf v Is String Then
            Dim s = DirectCast(v, String).Trim()
            Return s = "1" OrElse s.Equals("true", StringComparison.OrdinalIgnoreCase)
        End If
        Return Convert.ToDecimal(v) <> 0
    End Function

    Public Shared Function AsDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return DirectCast(v, DateTime)
        If TypeOf v Is DateTimeOffset Then Return DirectCast(v, DateTimeOffset).DateTime
        If TypeOf v Is DateOnly Then Return DirectCast(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        Return DateTime.Parse(v.ToString(), Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The PostgreSQL type a value of this TDS type is bound as.</summary>
    Public Function PgType() As String
        Select Case Code
            Case INT1, INT2 : Return "smallint"
            Case INT4 : Return "integer"
            Case INT8 : Return "bigint"
            Case INTN : Return If(Len <= 2, "smallint", If(Len = 4, "integer", "bigint"))
            Case BIT, BITN : Return "boolean"
            Case FLT4 : Return "real"
            Case FLT8 : Return "double precision"
            Case FLTN : Return If(Len = 4, "real", "double precision")
            Case MONEY, MONEY4, MONEYN, DECIMALN, NUMERICN : Return "numeric"
            Case DATETIM8, DATETIM4, DATETIMN, DATETIME2N : Return "timestamp"
            Case DATETIMEOFFSETN : Return "timestamptz"
            Case DATEN : Return "date"
            Case TIMEN : Return "time"
            Case GUIDTYPE : Return "uuid"
            Case BIGVARBIN, BIGBINARY, IMAGE, BINARYTYPE, VARBINARYTYPE : Return "bytea"
        End Select
        Return "text"
    End Function

    Public Function Clone() As TdsType
        Return DirectCast(MemberwiseClone(), TdsType)
    End Function
End Class
