' Stand-in for SQL Server, written from the program's calls: reading and writing TDS values and tokens.
Imports System.Data.SqlTypes
Imports System.Numerics

' Reads the little-endian fields of a client message.
Public Class TdsReader
    Public Data As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), pos As Integer)
        Me.Data = data
        Me.Pos = pos
    End Sub

    Public Function AtEnd() As Boolean
        Return Pos >= Data.Length
    End Function

    Public Function ReadByte() As Integer
        Pos += 1
        Return Data(Pos - 1)
    End Function

    Public Function ReadUShort() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function

    Public Function ReadInt() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Data, Pos - 4)
    End Function

    Public Function ReadUInt() As Long
        Pos += 4
        Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function

    Public Function ReadLong() As Long
        Pos += 8
        Return BitConverter.ToInt64(Data, Pos - 8)
    End Function

    Public Function ReadBytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    Public Function ReadUnicode(chars As Integer) As String
        Dim s As String = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function

    Public Function ReadBVarChar() As String
        Return ReadUnicode(ReadByte())
    End Function

    ' Partially length-prefixed data (the MAX types): total length, then chunks up to a zero chunk.
    Public Function ReadPlp() As Byte()
        Dim total As Long = ReadLong()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n As Integer = ReadInt()
            If n = 0 Then Exit Do
            ms.Write(Data, Pos, n)
            Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ' One parameter value with its TYPE_INFO, as the client sends it in an RPC request.
    ' Returns DBNull for NULL; kind and scale tell the declared type (see TdsWriter.WriteValue).
    Public Function ReadTypedValue(ByRef kind As String, ByRef scale As Integer) As Object
        Dim t As Integer = ReadByte()
        scale = 0
        Select Case t
            Case &H1F : kind = "S" : Return DBNull.Value
            ' TINYINT and SMALLINT parameters are given kind I4 here, so an output parameter of
            ' either type comes back as INT, unlike SQL Server, which returns the declared type.
            Case &H30 : kind = "I4" : Return CByte(ReadByte())
            Case &H32 : kind = "BIT" : Return ReadByte() <> 0
            Case &H34 : kind = "I4" : Pos += 2 : Return BitConverter.ToInt16(Data, Pos - 2)
            Case &H38 : kind = "I4" : Return ReadInt()
            Case &H7F : kind = "I8" : Return ReadLong()
            Case &H3B : kind = "F4" : Pos += 4 : Return BitConverter.ToSingle(Data, Pos - 4)
            Case &H3E : kind = "F8" : Pos += 8 : Return BitConverter.ToDouble(Data, Pos - 8)
            Case &H3D : kind = "DT" : Return ReadDateTime(8)
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                Dim maxLen As Integer = ReadByte()
                Dim n As Integer = ReadByte()
                kind = If(t = &H26, If(maxLen = 8, "I8", "I4"), If(t = &H68, "BIT", If(t = &H6D, "F8", If(t = &H6F, "DT", If(t = &H6E, "DEC", "S")))))
                If t = &H6E Then scale = 4
                If n = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26
                        If n = 1 Then Return CByte(ReadByte())
                        If n = 2 Then Pos += 2 : Return BitConverter.ToInt16(Data, Pos - 2)
                        If n = 4 Then Return ReadInt()
                        Return ReadLong()
                    Case &H68 : Return ReadByte() <> 0
                    Case &H6D
                        Pos += n
                        If n = 4 Then Return BitConverter.ToSingle(Data, Pos - 4)
                        Return BitConverter.ToDouble(Data, Pos - 8)
                    Case &H6F : Return ReadDateTime(n)
                    Case &H6E
                        If n = 4 Then Return CDec(ReadInt()) / 10000D
                        Dim hi As Long = ReadInt()
                        Dim lo As Long = ReadUInt()
                        Return CDec(hi * 4294967296L + lo) / 10000D
                    Case Else : Return New Guid(ReadBytes(16)).ToString()
                End Select
            Case &H6A, &H6C
                ReadByte()
                ReadByte()
                scale = ReadByte()
                kind = "DEC"
                Dim n As Integer = ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim sign As Integer = ReadByte()
                Dim mag As Byte() = ReadBytes(n - 1)
                Dim bi As New BigInteger(mag.Concat(New Byte() {0}).ToArray())
                Dim d As Decimal = CDec(bi.ToString()) / CDec(BigInteger.Pow(10, scale).ToString())
                Return If(sign = 0, -d, d)
            Case &H28
                kind = "DT"
                Dim n As Integer = ReadByte()
                If n = 0 Then Return DBNull.Value
                Return New DateTime(1, 1, 1).AddDays(Read3())
            Case &H29, &H2A, &H2B
                scale = ReadByte()
                Dim n As Integer = ReadByte()
                kind = If(t = &H29, "S", "DT")
                If n = 0 Then Return DBNull.Value
                Dim timeLen As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim units As Long = 0
                For i As Integer = timeLen - 1 To 0 Step -1
                    units = units * 256 + Data(Pos + i)
                Next
                Pos += timeLen
                Dim time As TimeSpan = TimeSpan.FromTicks(units * CLng(10 ^ (7 - scale)))
                If t = &H29 Then Return time.ToString()
                Dim value As DateTime = New DateTime(1, 1, 1).AddDays(Read3()).Add(time)
                ' The two offset bytes of a DATETIMEOFFSET are skipped and the value loses its
                ' offset, which SQL Server keeps.
                If t = &H2B Then Pos += 2
                Return value
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim maxLen As Integer = ReadUShort()
                Dim binary As Boolean = (t = &HA5 Or t = &HAD)
                ' The five collation bytes are skipped, so VARCHAR text is always decoded with
                ' code page 874, whatever collation the client sends; SQL Server uses the
                ' parameter's own collation.
                If Not binary Then Pos += 5
                kind = If(binary, "BIN", "S")
                Dim bytes As Byte()
                If maxLen = &HFFFF Then
                    bytes = ReadPlp()
                Else
                    Dim n As Integer = ReadUShort()
                    bytes = If(n = &HFFFF, Nothing, ReadBytes(n))
                End If
                If bytes Is Nothing Then Return DBNull.Value
                If binary Then Return bytes
                If t = &HE7 Or t = &HEF Then Return Encoding.Unicode.GetString(bytes)
                Return Thai.GetString(bytes)
            Case &H23, &H63, &H22
                ReadInt()
                If t <> &H22 Then Pos += 5
                kind = If(t = &H22, "BIN", "S")
                Dim n As Integer = ReadInt()
                If n = -1 Then Return DBNull.Value
                Dim bytes As Byte() = ReadBytes(n)
                If t = &H22 Then Return bytes
                If t = &H63 Then Return Encoding.Unicode.GetString(bytes)
                Return Thai.GetString(bytes)
        End Select
        ' Other types, such as xml, sql_variant or table-valued parameters, throw here. Rpc does
        ' not catch the exception, so it reaches Run, which logs it and closes the connection; SQL
        ' Server accepts these types.
        Throw New NotSupportedException("TDS parameter type 0x" & t.ToString("X2") & " is not handled by the stand-in")
    End Function

    Private Function Read3() As Integer
        Pos += 3
        Return Data(Pos - 3) + Data(Pos - 2) * 256 + Data(Pos - 1) * 65536
    End Function

    Private Function ReadDateTime(n As Integer) As DateTime
        If n = 4 Then
            Dim days As Integer = ReadUShort()
            Dim minutes As Integer = ReadUShort()
            Return New DateTime(1900, 1, 1).AddDays(days).AddMinutes(minutes)
        End If
        Dim d As Integer = ReadInt()
        Dim ticks As Long = ReadUInt()
        Return New DateTime(1900, 1, 1).AddDays(d).AddMilliseconds(Math.Round(ticks * 10 / 3.0))
    End Function
End Class

' Builds a server message: little-endian fields, tokens and typed values.
Public Class TdsWriter
    Public Buf As New MemoryStream

    ' Thai (LCID 0x041E, sort id 0): the client sends VARCHAR text in code page 874.
    Public Shared ReadOnly Collation As Byte() = {&H1E, &H4, &HD0, &H0, &H0}

    Public Sub WriteByte(b As Integer)
        Buf.WriteByte(CByte(b And &HFF))
    End Sub

    Public Sub WriteUShort(v As Integer)
        WriteByte(v)
        WriteByte(v >> 8)
    End Sub

    Public Sub WriteInt(v As Integer)
        WriteBytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub WriteLong(v As Long)
        WriteBytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub WriteBytes(b As Byte())
        Buf.Write(b, 0, b.Length)
    End Sub

    Public Sub WriteBVarChar(s As String)
        WriteByte(s.Length)
        WriteBytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub WriteUsVarChar(s As String)
        WriteUShort(s.Length)
        WriteBytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' ENVCHANGE with string values (database 1, language 2, packet size 4).
    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        WriteByte(&HE3)
        WriteUShort(3 + 2 * (newValue.Length + oldValue.Length))
        WriteByte(type)
        WriteBVarChar(newValue)
        WriteBVarChar(oldValue)
    End Sub

    ' ENVCHANGE with binary values (collation 7, begin 8, commit 9, rollback 10, reset ack 18).
    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        WriteByte(&HE3)
        WriteUShort(3 + newValue.Length + oldValue.Length)
        WriteByte(type)
        WriteByte(newValue.Length)
        WriteBytes(newValue)
        WriteByte(oldValue.Length)
        WriteBytes(oldValue)
    End Sub

    Public Sub LoginAck()
        ' Every login is answered with this fixed name and version, not the values a real SQL
        ' Server reports.
        Dim name As String = "NORRIREX SQL stand-in"
        WriteByte(&HAD)
        WriteUShort(1 + 4 + 1 + 2 * name.Length + 4)
        WriteByte(1)
        WriteBytes(New Byte() {&H74, 0, 0, 4})
        WriteBVarChar(name)
        WriteBytes(New Byte() {11, 0, 0, 1})
    End Sub

    ' DONE (&HFD), DONEPROC (&HFE) or DONEINPROC (&HFF). Status: 1 more, 2 error, &H10 count, &H20 attention.
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        WriteByte(token)
        WriteUShort(status)
        WriteUShort(curCmd)
        WriteLong(count)
    End Sub

    Public Sub ErrorToken(number As Integer, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server As String = "127.0.0.1"
        WriteByte(&HAA)
        WriteUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4)
        WriteInt(number)
        WriteByte(1)
        WriteByte(16)
        WriteUsVarChar(message)
        WriteBVarChar(server)
        WriteBVarChar("")
        WriteInt(1)
    End Sub

    ' Column kind for a value type read from MariaDB.
    Public Shared Function KindOf(t As Type) As String
        If t Is GetType(String) Then Return "S"
        If t Is GetType(Integer) Or t Is GetType(Short) Or t Is GetType(SByte) Or t Is GetType(Byte) Or t Is GetType(UShort) Then Return "I4"
        If t Is GetType(Long) Or t Is GetType(UInteger) Or t Is GetType(ULong) Then Return "I8"
        If t Is GetType(Decimal) Then Return "DEC"
        If t Is GetType(Double) Then Return "F8"
        If t Is GetType(Single) Then Return "F4"
        If t Is GetType(DateTime) Then Return "DT"
        If t Is GetType(Byte()) Then Return "BIN"
        If t Is GetType(Boolean) Then Return "BIT"
        Return "S"
    End Function

    ' TYPE_INFO: strings as NVARCHAR(MAX), binary as VARBINARY(MAX), the rest as nullable fixed types.
    Public Sub WriteTypeInfo(kind As String, scale As Integer)
        Select Case kind
            ' Every string column or output value is described as NVARCHAR(MAX) and binary as
            ' VARBINARY(MAX), not with the declared type and length that SQL Server reports.
            Case "S" : WriteByte(&HE7) : WriteUShort(&HFFFF) : WriteBytes(Collation)
            Case "BIN" : WriteByte(&HA5) : WriteUShort(&HFFFF)
            Case "I4" : WriteByte(&H26) : WriteByte(4)
            Case "I8" : WriteByte(&H26) : WriteByte(8)
            Case "F8" : WriteByte(&H6D) : WriteByte(8)
            Case "F4" : WriteByte(&H6D) : WriteByte(4)
            Case "BIT" : WriteByte(&H68) : WriteByte(1)
            Case "DT" : WriteByte(&H6F) : WriteByte(8)
            Case "DEC" : WriteByte(&H6A) : WriteByte(17) : WriteByte(38) : WriteByte(scale)
        End Select
    End Sub

    Public Sub WriteValue(kind As String, scale As Integer, v As Object)
        ' Datetimes before 1753-01-01, which SQL Server's datetime cannot hold, are sent as NULL.
        If v Is Nothing OrElse TypeOf v Is DBNull OrElse (kind = "DT" AndAlso CDate(v) < New DateTime(1753, 1, 1)) Then
            If kind = "S" Or kind = "BIN" Then WriteLong(-1) Else WriteByte(0)
            Return
        End If
        Select Case kind
            Case "S", "BIN"
                Dim b As Byte()
                If kind = "BIN" Then
                    b = CType(v, Byte())
                ElseIf TypeOf v Is Byte() Then
                    b = Encoding.Unicode.GetBytes(Encoding.UTF8.GetString(CType(v, Byte())))
                Else
                    b = Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                End If
                WriteLong(b.Length)
                If b.Length > 0 Then
                    WriteInt(b.Length)
                    WriteBytes(b)
                End If
                WriteInt(0)
            Case "I4" : WriteByte(4) : WriteInt(Convert.ToInt32(v))
            Case "I8" : WriteByte(8) : WriteLong(Convert.ToInt64(v))
            Case "F8" : WriteByte(8) : WriteBytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case "F4" : WriteByte(4) : WriteBytes(BitConverter.GetBytes(Convert.ToSingle(v)))
            Case "BIT" : WriteByte(1) : WriteByte(If(Convert.ToBoolean(v), 1, 0))
            Case "DT"
                Dim d As DateTime = Convert.ToDateTime(v)
                Dim ticks As Long = CLng(Math.Round((d - d.Date).TotalMilliseconds * 0.3))
                WriteByte(8)
                WriteInt((d.Date - New DateTime(1900, 1, 1)).Days)
                WriteInt(CInt(Math.Min(ticks, 25919999)))
            Case "DEC"
                Dim sd As SqlDecimal = SqlDecimal.ConvertToPrecScale(New SqlDecimal(Convert.ToDecimal(v)), 38, scale)
                WriteByte(17)
                WriteByte(If(sd.IsPositive, 1, 0))
                For Each part As Integer In sd.Data
                    WriteInt(part)
                Next
        End Select
    End Sub

    ' A MariaDB result set as COLMETADATA and ROW tokens; returns the number of rows.
    Public Function ResultSet(rdr As MySqlDataReader) As Long
        Dim n As Integer = rdr.FieldCount
        Dim kinds(n - 1) As String
        Dim scales(n - 1) As Integer
        Dim schema = rdr.GetColumnSchema()
        WriteByte(&H81)
        WriteUShort(n)
        For i As Integer = 0 To n - 1
            kinds(i) = KindOf(rdr.GetFieldType(i))
            If kinds(i) = "DEC" Then scales(i) = Math.Min(If(schema(i).NumericScale, 4), 28)
            WriteInt(0)
            WriteUShort(&H1)
            WriteTypeInfo(kinds(i), scales(i))
            WriteBVarChar(rdr.GetName(i))
        Next
        Dim rows As Long = 0
        While rdr.Read()
            WriteByte(&HD1)
            For i As Integer = 0 To n - 1
                WriteValue(kinds(i), scales(i), If(rdr.IsDBNull(i), DBNull.Value, rdr.GetValue(i)))
            Next
            rows += 1
        End While
        Return rows
    End Function

    ' RETURNVALUE for an output parameter of a stored procedure.
    Public Sub ReturnValue(ordinal As Integer, name As String, kind As String, scale As Integer, v As Object)
        WriteByte(&HAC)
        WriteUShort(ordinal)
        WriteBVarChar(name)
        WriteByte(1)
        WriteInt(0)
        WriteUShort(&H1)
        WriteTypeInfo(kind, scale)
        WriteValue(kind, scale, v)
    End Sub
End Class
