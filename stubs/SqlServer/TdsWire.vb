' Stand-in for Microsoft SQL Server (with SqlServerStandIn's other files): the TDS wire format that SqlClient
' speaks - packets, and the tokens and typed values inside them.

Public Class TdsMessage
    Public Property Type As Byte
    Public Property Status As Byte
    Public Property Data As Byte()
End Class

Public Module TdsPackets
    Public Const StatusEom As Byte = &H1
    Public Const StatusResetConnection As Byte = &H8

    ' One message: packets up to the one with the EOM bit. Nothing when the client has gone.
    Public Function ReadMessage(s As Stream) As TdsMessage
        Dim header(7) As Byte
        Dim body As New MemoryStream()
        Dim msg As TdsMessage = Nothing
        Do
            If Not ReadFull(s, header, 8) Then Return Nothing
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim part(length - 9) As Byte
            If length > 8 AndAlso Not ReadFull(s, part, length - 8) Then Return Nothing
            If msg Is Nothing Then msg = New TdsMessage With {.Type = header(0), .Status = header(1)}
            body.Write(part, 0, part.Length)
        Loop Until (header(1) And StatusEom) <> 0
        msg.Data = body.ToArray()
        Return msg
    End Function

    Private Function ReadFull(s As Stream, buffer As Byte(), count As Integer) As Boolean
        Dim done = 0
        While done < count
            Dim n = s.Read(buffer, done, count - done)
            If n <= 0 Then Return False
            done += n
        End While
        Return True
    End Function

    ' Sends a message split into packets of the negotiated size (header included).
    Public Sub WriteMessage(s As Stream, type As Byte, payload As Byte(), packetSize As Integer, spid As Integer)
        Dim room = packetSize - 8
        Dim offset = 0
        Dim packetId = 1
        Dim output As New MemoryStream()
        Do
            Dim n = Math.Min(room, payload.Length - offset)
            Dim last = offset + n >= payload.Length
            output.WriteByte(type)
            output.WriteByte(If(last, StatusEom, CByte(0)))
            output.WriteByte(CByte((n + 8) >> 8)) : output.WriteByte(CByte((n + 8) And &HFF))
            output.WriteByte(CByte((spid >> 8) And &HFF)) : output.WriteByte(CByte(spid And &HFF))
            output.WriteByte(CByte(packetId And &HFF)) : output.WriteByte(0)
            output.Write(payload, offset, n)
            offset += n
            packetId += 1
            If last Then Exit Do
        Loop
        s.Write(output.GetBuffer(), 0, CInt(output.Length))
        s.Flush()
    End Sub
End Module

' Reads little-endian values from a message body.
Public Class TdsReader
    Public ReadOnly Data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte())
        Me.Data = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Position >= Data.Length
        End Get
    End Property

    Public Function ReadByte() As Byte
        Position += 1
        Return Data(Position - 1)
    End Function

    Public Function ReadUInt16() As Integer
        Position += 2
        Return BitConverter.ToUInt16(Data, Position - 2)
    End Function

    Public Function ReadInt16() As Short
        Position += 2
        Return BitConverter.ToInt16(Data, Position - 2)
    End Function

    Public Function ReadInt32() As Integer
        Position += 4
        Return BitConverter.ToInt32(Data, Position - 4)
    End Function

    Public Function ReadUInt32() As UInteger
        Position += 4
        Return BitConverter.ToUInt32(Data, Position - 4)
    End Function

    Public Function ReadInt64() As Long
        Position += 8
        Return BitConverter.ToInt64(Data, Position - 8)
    End Function

    Public Function ReadBytes(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(Data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Function ReadUnicode(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Position, chars * 2)
        Position += chars * 2
        Return s
    End Function

    Public Function ReadBVarchar() As String
        Return ReadUnicode(ReadByte())
    End Function

    ' ALL_HEADERS before a batch, RPC or transaction request (TDS 7.2+): skipped, the descriptor is known here.
    Public Sub SkipAllHeaders()
        Dim total = BitConverter.ToInt32(Data, Position)
        If total >= 4 AndAlso Position + total <= Data.Length Then Position += total
    End Sub

    ' Little-endian unsigned integer of the given byte count.
    Public Function ReadUnsigned(count As Integer) As ULong
        Dim v As ULong = 0
        For i = count - 1 To 0 Step -1
            v = (v << 8) Or Data(Position + i)
        Next
        Position += count
        Return v
    End Function
End Class

' Builds a message body: tokens and values, little-endian.
Public Class TdsWriter
    Private ReadOnly buffer As New MemoryStream()

    ' SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Const TokenDone As Byte = &HFD
    Public Const TokenDoneProc As Byte = &HFE
    Public Const TokenDoneInProc As Byte = &HFF
    Public Const DoneMore As Integer = &H1
    Public Const DoneError As Integer = &H2
    Public Const DoneCount As Integer = &H10
    Public Const DoneAttention As Integer = &H20

    Public Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function

    Public Sub WriteByte(b As Byte)
        buffer.WriteByte(b)
    End Sub

    Public Sub WriteBytes(b As Byte())
        buffer.Write(b, 0, b.Length)
    End Sub

    Public Sub WriteUInt16(v As Integer)
        buffer.WriteByte(CByte(v And &HFF)) : buffer.WriteByte(CByte((v >> 8) And &HFF))
    End Sub

    Public Sub WriteInt32(v As Integer)
        WriteBytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub WriteInt64(v As Long)
        WriteBytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub WriteUnsigned(v As ULong, count As Integer)
        For i = 0 To count - 1
            buffer.WriteByte(CByte((v >> (8 * i)) And &HFFUL))
        Next
    End Sub

    Public Sub WriteBVarchar(s As String)
        If s Is Nothing Then s = ""
        If s.Length > 255 Then s = s.Substring(0, 255)
        buffer.WriteByte(CByte(s.Length))
        WriteBytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub WriteUsVarchar(s As String)
        If s Is Nothing Then s = ""
        If s.Length > 65535 Then s = s.Substring(0, 65535)
        WriteUInt16(s.Length)
        WriteBytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' A token with a two-byte length in front of its body.
    Private Sub WriteToken(token As Byte, body As TdsWriter)
        Dim b = body.ToArray()
        buffer.WriteByte(token)
        WriteUInt16(b.Length)
        WriteBytes(b)
    End Sub

    Public Sub WriteEnvChange(type As Byte, newValue As String, oldValue As String)
        Dim body As New TdsWriter()
        body.WriteByte(type)
        body.WriteBVarchar(newValue)
        body.WriteBVarchar(oldValue)
        WriteToken(&HE3, body)
    End Sub

    Public Sub WriteEnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Dim body As New TdsWriter()
        body.WriteByte(type)
        body.WriteByte(CByte(newValue.Length)) : body.WriteBytes(newValue)
        body.WriteByte(CByte(oldValue.Length)) : body.WriteBytes(oldValue)
        WriteToken(&HE3, body)
    End Sub

    Public Sub WriteLoginAck(programName As String)
        Dim body As New TdsWriter()
        body.WriteByte(1)                          ' SQL_TSQL
        ' The acknowledged TDS version is always 7.4, whatever the client offered in LOGIN7; SQL
        ' Server acknowledges the version agreed with that client.
        body.WriteBytes({&H74, &H0, &H0, &H4})     ' TDS 7.4
        body.WriteBVarchar(programName)
        body.WriteBytes({16, 0, 16, 0})            ' 16.0.4096 (SQL Server 2022)
        WriteToken(&HAD, body)
    End Sub

    Public Sub WriteError(number As Integer, state As Byte, severity As Byte, message As String, serverName As String)
        Dim body As New TdsWriter()
        body.WriteInt32(number)
        body.WriteByte(state)
        body.WriteByte(severity)
        body.WriteUsVarchar(message)
        body.WriteBVarchar(serverName)
        body.WriteBVarchar("")
        ' The procedure name is always empty and the line number always 1, while SQL Server
        ' reports the procedure and the batch line where the error arose.
        body.WriteInt32(1)
        WriteToken(&HAA, body)
    End Sub

    Public Sub WriteDone(token As Byte, status As Integer, curCmd As Integer, count As Long)
        buffer.WriteByte(token)
        WriteUInt16(status)
        WriteUInt16(curCmd)
        WriteInt64(count)
    End Sub

    Public Sub WriteReturnStatus(value As Integer)
        buffer.WriteByte(&H79)
        WriteInt32(value)
    End Sub

    ' ---- result sets ----

    Public Sub WriteColMetadata(columns As IList(Of TdsColumn))
        buffer.WriteByte(&H81)
        WriteUInt16(columns.Count)
        For Each c In columns
            WriteInt32(0)          ' user type
            ' Every column is reported nullable, where SQL Server reports each column's real
            ' nullability from its definition.
            WriteUInt16(&H9)       ' nullable, updatability unknown
            WriteByte(c.TypeByte)
            Select Case c.Kind
                Case "int", "bigint", "smallint", "tinyint", "bit", "float", "real", "datetime", "uniqueidentifier"
                    WriteByte(CByte(c.Length))
                Case "decimal"
                    WriteByte(CByte(c.Length)) : WriteByte(c.Precision) : WriteByte(c.Scale)
                Case "datetime2", "time"
                    ' datetime2 and time always carry scale 7 here; SQL Server sends the column's
                    ' declared fractional-second scale and sizes the values to match it.
                    WriteByte(7)
                Case "date"
                Case "nvarchar"
                    ' The length is 8000 or the (max) marker depending on the rows actually
                    ' returned, not the declared column size that SQL Server reports.
                    WriteUInt16(If(c.Plp, &HFFFF, 8000)) : WriteBytes(Collation)
                Case "varbinary"
                    WriteUInt16(If(c.Plp, &HFFFF, 8000))
            End Select
            WriteBVarchar(c.Name)
        Next
    End Sub

    Public Sub WriteRow(columns As IList(Of TdsColumn), values As Object())
        buffer.WriteByte(&HD1)
        For i = 0 To columns.Count - 1
            WriteValue(columns(i), If(i < values.Length, values(i), DBNull.Value))
        Next
    End Sub

    Private Sub WriteValue(c As TdsColumn, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Kind
            Case "nvarchar", "varbinary"
                Dim bytes As Byte() = Nothing
                If Not isNull Then bytes = TdsValues.ToBytes(c.Kind, v)
                If c.Plp Then
                    If isNull Then WriteUnsigned(ULong.MaxValue, 8) : Return
                    WriteInt64(bytes.Length)
                    If bytes.Length > 0 Then WriteInt32(bytes.Length) : WriteBytes(bytes)
                    WriteInt32(0)
                Else
                    If isNull Then WriteUInt16(&HFFFF) : Return
                    WriteUInt16(bytes.Length) : WriteBytes(bytes)
                End If
                Return
        End Select
        If isNull Then WriteByte(0) : Return
        Select Case c.Kind
            Case "int", "bigint", "smallint", "tinyint"
                WriteByte(CByte(c.Length)) : WriteBytes(BitConverter.GetBytes(Convert.ToInt64(v)).Take(c.Length).ToArray())
            Case "bit"
                WriteByte(1) : WriteByte(If(TdsValues.ToBoolean(v), CByte(1), CByte(0)))
            Case "float"
                WriteByte(8) : WriteBytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case "real"
                WriteByte(4) : WriteBytes(BitConverter.GetBytes(Convert.ToSingle(v)))
            Case "decimal"
                Dim magnitude = TdsValues.ScaledMagnitude(Convert.ToDecimal(v), c.Scale)
                WriteByte(CByte(c.Length))
                WriteByte(If(magnitude.Sign < 0, CByte(0), CByte(1)))
                Dim bytes = BigInteger.Abs(magnitude).ToByteArray(True, False)
                Dim fixedBytes(c.Length - 2) As Byte
                Array.Copy(bytes, fixedBytes, Math.Min(bytes.Length, fixedBytes.Length))
                WriteBytes(fixedBytes)
            Case "datetime"
                Dim d = TdsValues.ToDateTime(v)
                Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                Dim ticks300 = (d.TimeOfDay.Ticks * 3 + 50000) \ 100000
                If ticks300 >= 300L * 86400 Then days += 1 : ticks300 = 0
                WriteByte(8) : WriteInt32(days) : WriteUnsigned(CULng(ticks300), 4)
            Case "datetime2"
                Dim d = TdsValues.ToDateTime(v)
                WriteByte(8) : WriteUnsigned(CULng(d.TimeOfDay.Ticks), 5) : WriteUnsigned(CULng(d.Date.Ticks \ TimeSpan.TicksPerDay), 3)
            Case "date"
                Dim d = TdsValues.ToDateTime(v)
                WriteByte(3) : WriteUnsigned(CULng(d.Date.Ticks \ TimeSpan.TicksPerDay), 3)
            Case "time"
                Dim t = If(TypeOf v Is TimeSpan, CType(v, TimeSpan), TdsValues.ToDateTime(v).TimeOfDay)
                WriteByte(5) : WriteUnsigned(CULng(t.Ticks), 5)
            Case "uniqueidentifier"
                Dim g = If(TypeOf v Is Guid, CType(v, Guid), Guid.Parse(v.ToString()))
                WriteByte(16) : WriteBytes(g.ToByteArray())
        End Select
    End Sub
End Class

' One result column as it goes on the wire.
Public Class TdsColumn
    Public Name As String
    Public Kind As String
    Public TypeByte As Byte
    Public Length As Integer
    Public Precision As Byte
    Public Scale As Byte
    Public Plp As Boolean

    ' Wire form of an engine column; the rows decide decimal precision/scale when the engine left them open
    ' and whether strings/binaries need the (max) form.
    Public Shared Function FromSqlColumn(col As SqlColumn, rows As List(Of Object()), index As Integer) As TdsColumn
        Dim c As New TdsColumn With {.Name = col.Name}
        Dim kind = If(col.SqlType, "nvarchar").ToLowerInvariant().Trim()
        If kind.Contains("(") Then kind = kind.Substring(0, kind.IndexOf("(")).Trim()
        Select Case kind
            Case "numeric", "money", "smallmoney" : kind = "decimal"
            ' Every character type, including varchar, char, text and xml, goes out as nvarchar,
            ' whereas SQL Server sends each with its own type code (varchar in its collation's
            ' code page, xml as xml).
            Case "varchar", "char", "nchar", "text", "ntext", "xml", "sysname" : kind = "nvarchar"
            Case "binary", "image", "timestamp", "rowversion" : kind = "varbinary"
            ' smalldatetime goes out as the 8-byte datetime form, where SQL Server sends it in the
            ' 4-byte form.
            Case "smalldatetime" : kind = "datetime"
            ' datetimeoffset becomes datetime2 and its offset is not sent; SQL Server sends
            ' datetimeoffset with the offset in minutes.
            Case "datetimeoffset" : kind = "datetime2"
        End Select
        c.Kind = kind
        Select Case kind
            Case "int" : c.TypeByte = &H26 : c.Length = 4
            Case "bigint" : c.TypeByte = &H26 : c.Length = 8
            Case "smallint" : c.TypeByte = &H26 : c.Length = 2
            Case "tinyint" : c.TypeByte = &H26 : c.Length = 1
            Case "bit" : c.TypeByte = &H68 : c.Length = 1
            Case "float" : c.TypeByte = &H6D : c.Length = 8
            Case "real" : c.TypeByte = &H6D : c.Length = 4
            Case "datetime" : c.TypeByte = &H6F : c.Length = 8
            Case "datetime2" : c.TypeByte = &H2A
            Case "date" : c.TypeByte = &H28
            Case "time" : c.TypeByte = &H29
            Case "uniqueidentifier" : c.TypeByte = &H24 : c.Length = 16
            Case "varbinary" : c.TypeByte = &HA5
            Case "decimal"
                c.TypeByte = &H6A
                c.Precision = col.Precision : c.Scale = col.Scale
                Dim open = c.Precision = 0
                Dim digits = 1
                For Each r In rows
                    If index < r.Length AndAlso r(index) IsNot Nothing AndAlso Not IsDBNull(r(index)) Then
                        Dim d = Convert.ToDecimal(r(index))
                        If open Then c.Scale = CByte(Math.Max(c.Scale, Math.Min(18, (Decimal.GetBits(d)(3) >> 16) And &HFF)))
                        digits = Math.Max(digits, Decimal.Truncate(Math.Abs(d)).ToString(CultureInfo.InvariantCulture).Length)
                    End If
                Next
                c.Scale = CByte(Math.Min(CInt(c.Scale), 37))
                ' When the engine gives no precision, 38 is reported and the scale is the largest
                ' found in the rows (capped at 18), whereas SQL Server reports the precision and
                ' scale the column was declared with.
                c.Precision = CByte(Math.Min(38, Math.Max(If(open, 38, CInt(c.Precision)), digits + c.Scale)))
                c.Length = If(c.Precision <= 9, 5, If(c.Precision <= 19, 9, If(c.Precision <= 28, 13, 17)))
            Case Else
                c.Kind = "nvarchar" : c.TypeByte = &HE7
        End Select
        ' The (max) form is chosen only when a returned value exceeds 8000 bytes, so an empty or
        ' short result from a (max) column is described as a sized column, unlike SQL Server,
        ' which follows the column's declared type.
        If c.Kind = "nvarchar" OrElse c.Kind = "varbinary" Then
            For Each r In rows
                If index < r.Length AndAlso r(index) IsNot Nothing AndAlso Not IsDBNull(r(index)) AndAlso TdsValues.ToBytes(c.Kind, r(index)).Length > 8000 Then
                    c.Plp = True : Exit For
                End If
            Next
        End If
        Return c
    End Function
End Class

' Conversions between .NET values and TDS values.
Public Module TdsValues
    Public Function ToBytes(kind As String, v As Object) As Byte()
        If kind = "varbinary" Then
            If TypeOf v Is Byte() Then Return CType(v, Byte())
            If TypeOf v Is Guid Then Return CType(v, Guid).ToByteArray()
            Return Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
        End If
        Dim s As String
        If TypeOf v Is DateTime Then
            s = CType(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        ElseIf TypeOf v Is Boolean Then
            s = If(CBool(v), "1", "0")
        ElseIf TypeOf v Is Byte() Then
            s = "0x" & Convert.ToHexString(CType(v, Byte()))
        Else
            s = Convert.ToString(v, CultureInfo.InvariantCulture)
        End If
        Return Encoding.Unicode.GetBytes(s)
    End Function

    Public Function ToBoolean(v As Object) As Boolean
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            Return s = "1" OrElse s.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse s.Equals("t", StringComparison.OrdinalIgnoreCase)
        End If
        Return Convert.ToBoolean(v)
    End Function

    Public Function ToDateTime(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CType(v, DateTime)
        If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).DateTime
        If TypeOf v Is DateOnly Then Return CType(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        Return Convert.ToDateTime(v, CultureInfo.InvariantCulture)
    End Function

    ' The value times 10^scale as an integer, rounded half away from zero as SQL Server does.
    Public Function ScaledMagnitude(d As Decimal, scale As Integer) As BigInteger
        If scale < 28 Then d = Math.Round(d, scale, MidpointRounding.AwayFromZero)
        Dim bits = Decimal.GetBits(d)
        Dim m = (New BigInteger(CUInt(bits(2) And &HFFFFFFFFL)) << 64) Or (New BigInteger(CUInt(bits(1) And &HFFFFFFFFL)) << 32) Or New BigInteger(CUInt(bits(0) And &HFFFFFFFFL))
        Dim s = (bits(3) >> 16) And &HFF
        If s < scale Then m *= BigInteger.Pow(10, scale - s)
        If s > scale Then m /= BigInteger.Pow(10, s - scale)
        If bits(3) < 0 Then m = -m
        Return m
    End Function

    ' ---- RPC parameters ----

    ' Reads TYPE_INFO and the value of one RPC parameter; typeName gets the T-SQL type it stands for.
    Public Function ReadParamValue(r As TdsReader, ByRef typeName As String) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H30 : typeName = "tinyint" : Return r.ReadByte()
            Case &H34 : typeName = "smallint" : Return r.ReadInt16()
            Case &H38 : typeName = "int" : Return r.ReadInt32()
            Case &H7F : typeName = "bigint" : Return r.ReadInt64()
            Case &H32 : typeName = "bit" : Return r.ReadByte() <> 0
            Case &H3B : typeName = "real" : Return BitConverter.ToSingle(r.ReadBytes(4), 0)
            Case &H3E : typeName = "float" : Return BitConverter.ToDouble(r.ReadBytes(8), 0)
            Case &H3D : typeName = "datetime" : Return ReadDateTime(r, 8)
            Case &H3A : typeName = "smalldatetime" : Return ReadDateTime(r, 4)
            Case &H3C : typeName = "money" : Return ReadMoney(r, 8)
            Case &H7A : typeName = "smallmoney" : Return ReadMoney(r, 4)
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                Dim maxLen = r.ReadByte()
                Dim len = r.ReadByte()
                Select Case t
                    Case &H26 : typeName = If(maxLen = 8, "bigint", If(maxLen = 2, "smallint", If(maxLen = 1, "tinyint", "int")))
                    Case &H68 : typeName = "bit"
                    Case &H6D : typeName = If(maxLen = 4, "real", "float")
                    Case &H6F : typeName = If(maxLen = 4, "smalldatetime", "datetime")
                    Case &H6E : typeName = If(maxLen = 4, "smallmoney", "money")
                    Case &H24 : typeName = "uniqueidentifier"
                End Select
                If len = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26
                        Select Case len
                            Case 1 : Return r.ReadByte()
                            Case 2 : Return r.ReadInt16()
                            Case 4 : Return r.ReadInt32()
                            Case Else : Return r.ReadInt64()
                        End Select
                    Case &H68 : Return r.ReadByte() <> 0
                    Case &H6D : Return If(len = 4, CObj(BitConverter.ToSingle(r.ReadBytes(4), 0)), CObj(BitConverter.ToDouble(r.ReadBytes(8), 0)))
                    Case &H6F : Return ReadDateTime(r, len)
                    Case &H6E : Return ReadMoney(r, len)
                    Case Else : Return New Guid(r.ReadBytes(16))
                End Select
            Case &H6A, &H6C
                r.ReadByte()
                Dim precision = r.ReadByte(), scale = r.ReadByte()
                typeName = $"decimal({precision},{scale})"
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim mag = New BigInteger(r.ReadBytes(len - 1), True, False)
                Dim d As Decimal
                If scale <= 28 AndAlso mag < (BigInteger.One << 96) Then
                    Dim bytes = mag.ToByteArray(True, False)
                    Dim full(11) As Byte
                    Array.Copy(bytes, full, Math.Min(12, bytes.Length))
                    d = New Decimal(BitConverter.ToInt32(full, 0), BitConverter.ToInt32(full, 4), BitConverter.ToInt32(full, 8), False, scale)
                Else
                    d = Decimal.Parse(mag.ToString().PadLeft(scale + 1, "0"c).Insert(mag.ToString().PadLeft(scale + 1, "0"c).Length - scale, "."), CultureInfo.InvariantCulture)
                End If
                Return If(positive, d, -d)
            Case &H28
                typeName = "date"
                If r.ReadByte() = 0 Then Return DBNull.Value
                Return New DateTime(CLng(r.ReadUnsigned(3)) * TimeSpan.TicksPerDay)
            Case &H29, &H2A, &H2B
                Dim scale = r.ReadByte()
                typeName = If(t = &H29, "time", If(t = &H2A, "datetime2", "datetimeoffset")) & $"({scale})"
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim timeLen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim ticks = CLng(r.ReadUnsigned(timeLen)) * CLng(Math.Pow(10, 7 - scale))
                If t = &H29 Then Return New TimeSpan(ticks)
                Dim d = New DateTime(CLng(r.ReadUnsigned(3)) * TimeSpan.TicksPerDay + ticks)
                If t = &H2B Then d = d.AddMinutes(r.ReadInt16())
                Return d
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim maxLen = r.ReadUInt16()
                Dim unicode = t = &HE7 OrElse t = &HEF
                Dim binary = t = &HA5 OrElse t = &HAD
                ' The five collation bytes are skipped and char, varchar and text values are later
                ' decoded as Latin-1, while SQL Server decodes them with the code page of the
                ' collation sent.
                If Not binary Then r.ReadBytes(5)
                Dim baseName = If(unicode, If(t = &HE7, "nvarchar", "nchar"), If(binary, If(t = &HA5, "varbinary", "binary"), If(t = &HA7, "varchar", "char")))
                typeName = baseName & If(maxLen = &HFFFF, "(max)", $"({If(unicode, maxLen \ 2, maxLen)})")
                Dim bytes As Byte()
                If maxLen = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim len = r.ReadUInt16()
                    bytes = If(len = &HFFFF, Nothing, r.ReadBytes(len))
                End If
                If bytes Is Nothing Then Return DBNull.Value
                Return Decode(bytes, unicode, binary)
            Case &H63, &H23, &H22
                r.ReadInt32()
                If t <> &H22 Then r.ReadBytes(5)
                typeName = If(t = &H63, "ntext", If(t = &H23, "text", "image"))
                Dim len = r.ReadInt32()
                If len = -1 Then Return DBNull.Value
                Return Decode(r.ReadBytes(len), t = &H63, t = &H22)
            ' Types not listed above, such as sql_variant, xml, user-defined types or table-valued
            ' parameters, give error 8009 here, while SQL Server accepts them as RPC parameters.
            Case Else
                Throw New SqlServerError(8009, $"The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Parameter type 0x{t:X2} is not supported here.", 1)
        End Select
    End Function

    Private Function Decode(bytes As Byte(), unicode As Boolean, binary As Boolean) As Object
        If binary Then Return bytes
        If unicode Then Return Encoding.Unicode.GetString(bytes)
        Return Encoding.Latin1.GetString(bytes)
    End Function

    Private Function ReadPlp(r As TdsReader) As Byte()
        Dim total = r.ReadUnsigned(8)
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim chunk = r.ReadInt32()
            If chunk = 0 Then Exit Do
            ms.Write(r.Data, r.Position, chunk)
            r.Position += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Function ReadDateTime(r As TdsReader, len As Integer) As DateTime
        Dim baseDate As New DateTime(1900, 1, 1)
        If len = 4 Then
            Dim days = r.ReadUInt16()
            Return baseDate.AddDays(days).AddMinutes(r.ReadUInt16())
        End If
        Dim d = r.ReadInt32()
        Dim t300 = CLng(r.ReadUInt32())
        Return baseDate.AddDays(d).AddTicks((t300 * 100000 + 1) \ 3)
    End Function

    Private Function ReadMoney(r As TdsReader, len As Integer) As Decimal
        If len = 4 Then Return r.ReadInt32() / 10000D
        Dim hi = CLng(r.ReadInt32())
        Dim lo = CLng(r.ReadUInt32())
        Return ((hi << 32) Or lo) / 10000D
    End Function
End Module
