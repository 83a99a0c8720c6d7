' A stand-in for SQL Server, for this project's tests and example (not a product).
' TDS data types: reading parameter types and values into SQLite's storage form, and writing
' column metadata and values from SQLite's values.

''' <summary>
''' A TDS type as it travels in TYPE_INFO: the type byte (always a nullable form when written),
''' the maximum length (-1 for MAX, sent as a partially length-prefixed value), precision and scale.
''' </summary>
Public Class TdsType

    Public Name As String = ""
    Public Type As Byte
    Public MaxLength As Integer
    Public Precision As Byte
    Public Scale As Byte

    Public Const DateTimeFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Public Const DateTimeOffsetFormat As String = "yyyy-MM-dd HH:mm:ss.fffffffzzz"

    Friend Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Public Shared Function Make(ByVal type As Byte, ByVal maxLength As Integer, Optional ByVal precision As Integer = 0, Optional ByVal scale As Integer = 0) As TdsType
        Return New TdsType With {.Type = type, .MaxLength = maxLength, .Precision = CByte(precision), .Scale = CByte(scale)}
    End Function

    Shared Sub New()
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
    End Sub

    Private Shared ReadOnly Property Ansi As Encoding
        Get
            Return Encoding.GetEncoding(1252)
        End Get
    End Property

    Private ReadOnly Property IsPlp As Boolean
        Get
            Return Type = &HF1 OrElse (MaxLength = -1 AndAlso (Type = &HA7 OrElse Type = &HAF OrElse Type = &HE7 OrElse Type = &HEF OrElse Type = &HA5 OrElse Type = &HAD))
        End Get
    End Property

    ''' <summary>
    ''' The TDS type for a SQL Server type name such as VARCHAR(50), NVARCHAR(-1) (MAX),
    ''' DECIMAL(9,2) or UNIQUEIDENTIFIER; SQLite's own names map to their nearest types.
    ''' </summary>
    Public Shared Function FromSqlName(ByVal declared As String) As TdsType
        Dim m As Match = Regex.Match(If(declared, "").Trim(), "^([A-Za-z_ ]+?)\s*(?:\(\s*(-?\d+|max)\s*(?:,\s*(\d+)\s*)?\))?$", RegexOptions.IgnoreCase)
        Dim name As String = m.Groups(1).Value.ToLowerInvariant()
        Dim size As Integer = If(m.Groups(2).Success AndAlso m.Groups(2).Value.ToLowerInvariant() <> "max", CInt(m.Groups(2).Value), -1)
        Dim scale As Integer = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
        Select Case name
            Case "uniqueidentifier" : Return Make(&H24, 16)
            Case "int", "integer" : Return Make(&H26, 4)
            Case "bigint" : Return Make(&H26, 8)
            Case "smallint" : Return Make(&H26, 2)
            Case "tinyint" : Return Make(&H26, 1)
            Case "bit", "boolean" : Return Make(&H68, 1)
            Case "float", "double", "real" : Return Make(&H6D, If(name = "real", 4, 8))
            Case "decimal", "numeric" : Return Make(&H6A, 17, If(size > 0, size, 18), scale)
            Case "money" : Return Make(&H6E, 8)
            Case "smallmoney" : Return Make(&H6E, 4)
            Case "datetime" : Return Make(&H6F, 8)
            Case "smalldatetime" : Return Make(&H6F, 4)
            Case "date" : Return Make(&H28, 3)
            Case "time" : Return Make(&H29, 5, 0, 7)
            Case "datetime2" : Return Make(&H2A, 8, 0, 7)
            Case "datetimeoffset" : Return Make(&H2B, 10, 0, 7)
            Case "varchar" : Return Make(&HA7, If(size > 0 AndAlso size <= 8000, size, -1))
            Case "char" : Return Make(&HAF, If(size > 0 AndAlso size <= 8000, size, -1))
            Case "nvarchar", "sysname" : Return Make(&HE7, If(size > 0 AndAlso size <= 4000, size * 2, -1))
            Case "nchar" : Return Make(&HEF, If(size > 0 AndAlso size <= 4000, size * 2, -1))
            Case "text" : Return Make(&HA7, -1)
            Case "xml" : Return Make(&HF1, -1)
            Case "varbinary", "binary", "image", "blob" : Return Make(&HA5, If(size > 0 AndAlso size <= 8000, size, -1))
            Case "timestamp", "rowversion" : Return Make(&HA5, 8)
            Case Else : Return Make(&HE7, -1)
        End Select
    End Function

    ''' <summary>
    ''' Reads TYPE_INFO as a client sends it for a parameter.
    ''' </summary>
    Public Shared Function Read(ByVal reader As PayloadReader) As TdsType
        Dim t As New TdsType With {.Type = reader.ReadByte()}
        Select Case t.Type
            Case &H30 : t.Type = &H26 : t.MaxLength = 1
            Case &H34 : t.Type = &H26 : t.MaxLength = 2
            Case &H38 : t.Type = &H26 : t.MaxLength = 4
            Case &H7F : t.Type = &H26 : t.MaxLength = 8
            Case &H32 : t.Type = &H68 : t.MaxLength = 1
            Case &H3B : t.Type = &H6D : t.MaxLength = 4
            Case &H3E : t.Type = &H6D : t.MaxLength = 8
            Case &H7A : t.Type = &H6E : t.MaxLength = 4
            Case &H3C : t.Type = &H6E : t.MaxLength = 8
            Case &H3A : t.Type = &H6F : t.MaxLength = 4
            Case &H3D : t.Type = &H6F : t.MaxLength = 8
            Case &H24, &H26, &H68, &H6D, &H6E, &H6F
                t.MaxLength = reader.ReadByte()
            Case &H6A, &H6C
                t.Type = &H6A
                t.MaxLength = reader.ReadByte()
                t.Precision = reader.ReadByte()
                t.Scale = reader.ReadByte()
            Case &H28
                t.MaxLength = 3
            Case &H29, &H2A, &H2B
                t.Scale = reader.ReadByte()
            Case &HA5, &HAD
                t.MaxLength = reader.ReadUShort()
                If t.MaxLength = &HFFFF Then t.MaxLength = -1
            Case &HA7, &HAF, &HE7, &HEF
                t.MaxLength = reader.ReadUShort()
                If t.MaxLength = &HFFFF Then t.MaxLength = -1
                ' The five collation bytes a client sends are skipped, and ReadValue decodes every
                ' varchar and char value with code page 1252; SQL Server decodes such text with
                ' the code page of the collation sent with it.
                reader.ReadBytes(5)
            Case &H23, &H63, &H22
                reader.ReadInt()
                If t.Type <> &H22 Then reader.ReadBytes(5)
            Case &HF1
                If reader.ReadByte() <> 0 Then
                    reader.ReadBVarChar()
                    reader.ReadBVarChar()
                    reader.ReadUnicode(reader.ReadUShort())
                End If
                t.MaxLength = -1
            Case Else
                ' Types not listed here, such as sql_variant or table-valued parameters, throw;
                ' SQL Server accepts both as parameter types.
                Throw New NotSupportedException("The stand-in does not take TDS type 0x" & t.Type.ToString("X2") & ".")
        End Select
        Return t
    End Function

    ''' <summary>
    ''' Reads a parameter value and returns it in the stand-in's SQLite storage form: Guid and
    ''' dates as text, bit, integers and scale-0 decimals as Long, other decimals and float as Double,
    ''' strings, bytes; DBNull for NULL.
    ''' </summary>
    Public Function ReadValue(ByVal reader As PayloadReader) As Object
        Dim bytes As Byte()
        Select Case Type
            Case &H23, &H63, &H22
                Dim length As Integer = reader.ReadInt()
                If length = -1 Then Return DBNull.Value
                bytes = reader.ReadBytes(length)
                If Type = &H23 Then Return Ansi.GetString(bytes)
                If Type = &H63 Then Return Encoding.Unicode.GetString(bytes)
                Return bytes
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF, &HF1
                If IsPlp Then
                    bytes = reader.ReadPlp()
                Else
                    Dim length As Integer = reader.ReadUShort()
                    bytes = If(length = &HFFFF, Nothing, reader.ReadBytes(length))
                End If
                If bytes Is Nothing Then Return DBNull.Value
                Select Case Type
                    Case &HA7, &HAF : Return Ansi.GetString(bytes)
                    Case &HE7, &HEF : Return Encoding.Unicode.GetString(bytes)
                    Case &HF1 : Return Encoding.Unicode.GetString(bytes).TrimStart(ChrW(&HFEFF))
                    Case Else : Return bytes
                End Select
        End Select
        Dim size As Integer = reader.ReadByte()
        If size = 0 Then Return DBNull.Value
        bytes = reader.ReadBytes(size)
        Select Case Type
            Case &H24 : Return New Guid(bytes).ToString().ToUpperInvariant()
            Case &H26
                Select Case size
                    Case 1 : Return CLng(bytes(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(bytes, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(bytes, 0))
                    Case Else : Return BitConverter.ToInt64(bytes, 0)
                End Select
            Case &H68 : Return If(bytes(0) <> 0, 1L, 0L)
            Case &H6D : Return If(size = 4, CDbl(BitConverter.ToSingle(bytes, 0)), BitConverter.ToDouble(bytes, 0))
            Case &H6E
                If size = 4 Then Return BitConverter.ToInt32(bytes, 0) / 10000.0
                Return ((CLng(BitConverter.ToInt32(bytes, 0)) << 32) Or BitConverter.ToUInt32(bytes, 4)) / 10000.0
            Case &H6A
                Dim magnitude As New BigInteger(bytes.Skip(1).Concat({CByte(0)}).ToArray())
                If Scale = 0 AndAlso magnitude <= Long.MaxValue Then Return If(bytes(0) = 0, -CLng(magnitude), CLng(magnitude))
                Dim value As Double = CDbl(CDec(magnitude) / CDec(Math.Pow(10, Scale)))
                Return If(bytes(0) = 0, -value, value)
            Case &H6F
                If size = 4 Then
                    Return BaseDate.AddDays(BitConverter.ToUInt16(bytes, 0)).AddMinutes(BitConverter.ToUInt16(bytes, 2)).ToString(DateTimeFormat, CultureInfo.InvariantCulture)
                End If
                Dim ticks As Long = BitConverter.ToUInt32(bytes, 4)
                Return BaseDate.AddDays(BitConverter.ToInt32(bytes, 0)).AddTicks(ticks * 10000000L \ 300L).ToString(DateTimeFormat, CultureInfo.InvariantCulture)
            Case &H28
                Return ReadDate(bytes, 0).ToString(DateTimeFormat, CultureInfo.InvariantCulture)
            Case &H29
                Return New DateTime(ReadTime(bytes, size)).ToString("HH:mm:ss.fffffff", CultureInfo.InvariantCulture)
            Case &H2A
                Return ReadDate(bytes, size - 3).AddTicks(ReadTime(bytes, size - 3)).ToString(DateTimeFormat, CultureInfo.InvariantCulture)
            Case &H2B
                Dim utc As DateTime = ReadDate(bytes, size - 5).AddTicks(ReadTime(bytes, size - 5))
                Dim offset As TimeSpan = TimeSpan.FromMinutes(BitConverter.ToInt16(bytes, size - 2))
                Return New DateTimeOffset(utc, TimeSpan.Zero).ToOffset(offset).ToString(DateTimeOffsetFormat, CultureInfo.InvariantCulture)
        End Select
        Return DBNull.Value
    End Function

    Private Shared Function ReadDate(ByVal bytes As Byte(), ByVal offset As Integer) As DateTime
        Dim days As Integer = bytes(offset) Or (CInt(bytes(offset + 1)) << 8) Or (CInt(bytes(offset + 2)) << 16)
        Return DateTime.MinValue.AddDays(days)
    End Function

    Private Function ReadTime(ByVal bytes As Byte(), ByVal length As Integer) As Long
        Dim value As Long = 0
        For i As Integer = length - 1 To 0 Step -1
            value = (value << 8) Or bytes(i)
        Next
        Return value * CLng(Math.Pow(10, 7 - Scale))
    End Function

    ''' <summary>
    ''' Writes TYPE_INFO for a column or a returned parameter.
    ''' </summary>
    Public Sub WriteInfo(ByVal w As TokenWriter)
        ' Only the nullable forms are written, each with a length byte, even for a column that
        ' allows no nulls; SQL Server describes a NOT NULL column such as an int by its
        ' fixed-length type, with no length byte.
        w.WriteByte(Type)
        Select Case Type
            Case &H24, &H26, &H68, &H6D, &H6E, &H6F
                w.WriteByte(MaxLength)
            Case &H6A
                ' Every decimal is described and sent with length 17 here. SQL Server sizes it by
                ' precision instead, as 5, 9, 13 or 17 bytes for precisions up to 9, 19, 28 and
                ' 38.
                w.WriteByte(17)
                w.WriteByte(Precision)
                w.WriteByte(Scale)
            Case &H29, &H2A, &H2B
                w.WriteByte(Scale)
            Case &HA5, &HAD
                w.WriteUShort(If(MaxLength = -1, &HFFFF, MaxLength))
            Case &HA7, &HAF, &HE7, &HEF
                w.WriteUShort(If(MaxLength = -1, &HFFFF, MaxLength))
                ' The same collation is written for every character column; SQL Server writes each
                ' column's own collation.
                w.WriteBytes(Collation)
            Case &HF1
                w.WriteByte(0)
        End Select
    End Sub

    ''' <summary>
    ''' Writes a value (as SQLite gives it, or as a parameter was read) in this type.
    ''' </summary>
    Public Sub WriteValue(ByVal w As TokenWriter, ByVal value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case Type
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF, &HF1
                Dim bytes As Byte() = Nothing
                If Not isNull Then
                    If Type = &HA5 OrElse Type = &HAD Then
                        bytes = If(TypeOf value Is Byte(), DirectCast(value, Byte()), Encoding.UTF8.GetBytes(AsText(value)))
                    ElseIf Type = &HA7 OrElse Type = &HAF Then
                        bytes = Ansi.GetBytes(AsText(value))
                    Else
                        bytes = Encoding.Unicode.GetBytes(AsText(value))
                    End If
                End If
                If IsPlp Then
                    w.WritePlp(bytes)
                ElseIf bytes Is Nothing Then
                    w.WriteUShort(&HFFFF)
                Else
                    w.WriteUShort(bytes.Length)
                    w.WriteBytes(bytes)
                End If
                Return
        End Select
        If isNull Then
            w.WriteByte(0)
            Return
        End If
        Select Case Type
            Case &H24
                w.WriteByte(16)
                w.WriteBytes(If(TypeOf value Is Byte(), New Guid(DirectCast(value, Byte())), Guid.Parse(AsText(value))).ToByteArray())
            Case &H26
                Dim number As Long = Convert.ToInt64(value, CultureInfo.InvariantCulture)
                w.WriteByte(MaxLength)
                Select Case MaxLength
                    Case 1 : w.WriteByte(CInt(number))
                    Case 2 : w.WriteUShort(CInt(number))
                    Case 4 : w.WriteInt(CInt(number))
                    Case Else : w.WriteLong(number)
                End Select
            Case &H68
                w.WriteByte(1)
                w.WriteByte(If(AsBoolean(value), 1, 0))
            Case &H6D
                w.WriteByte(MaxLength)
                If MaxLength = 4 Then
                    w.WriteBytes(BitConverter.GetBytes(Convert.ToSingle(value, CultureInfo.InvariantCulture)))
                Else
                    w.WriteBytes(BitConverter.GetBytes(Convert.ToDouble(value, CultureInfo.InvariantCulture)))
                End If
            Case &H6E
                Dim units As Long = CLng(Math.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture) * 10000D))
                w.WriteByte(MaxLength)
                If MaxLength = 4 Then
                    w.WriteInt(CInt(units))
                Else
                    w.WriteInt(CInt(units >> 32))
                    w.WriteBytes(BitConverter.GetBytes(CUInt(units And &HFFFFFFFFL)))
                End If
            Case &H6A
                Dim number As Decimal = Math.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture), Scale, MidpointRounding.AwayFromZero)
                Dim scaled As New BigInteger(Decimal.Truncate(Math.Abs(number) * CDec(Math.Pow(10, Scale))))
                Dim magnitude(15) As Byte
                Dim raw As Byte() = scaled.ToByteArray()
                Array.Copy(raw, magnitude, Math.Min(raw.Length, 16))
                w.WriteByte(17)
                w.WriteByte(If(number < 0, 0, 1))
                w.WriteBytes(magnitude)
            Case &H6F
                Dim d As DateTime = AsDate(value)
                If MaxLength = 4 Then
                    Dim minutes As Integer = CInt(Math.Round(d.TimeOfDay.TotalMinutes))
                    w.WriteByte(4)
                    w.WriteUShort((d.Date - BaseDate).Days + minutes \ 1440)
                    w.WriteUShort(minutes Mod 1440)
                Else
                    Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / 10000000.0))
                    Dim days As Integer = (d.Date - BaseDate).Days
                    If ticks >= 300L * 86400L Then
                        days += 1
                        ticks = 0
                    End If
                    w.WriteByte(8)
                    w.WriteInt(days)
                    w.WriteInt(CInt(ticks))
                End If
            Case &H28
                w.WriteByte(3)
                WriteDays(w, AsDate(value))
            Case &H29
                ' Time, datetime2 and datetimeoffset always carry five time bytes here, whatever
                ' the scale. SQL Server uses three bytes for scales 0 to 2 and four for scales 3
                ' and 4, so the lengths 5, 8 and 10 written here match it only at scales 5 to 7.
                w.WriteByte(5)
                WriteTime(w, AsDate(value).TimeOfDay.Ticks)
            Case &H2A
                Dim d As DateTime = AsDate(value)
                w.WriteByte(8)
                WriteTime(w, d.TimeOfDay.Ticks)
                WriteDays(w, d)
            Case &H2B
                Dim dto As DateTimeOffset = AsDateTimeOffset(value)
                Dim utc As DateTime = dto.UtcDateTime
                w.WriteByte(10)
                WriteTime(w, utc.TimeOfDay.Ticks)
                WriteDays(w, utc)
                w.WriteUShort(CInt(dto.Offset.TotalMinutes))
        End Select
    End Sub

    Private Shared Sub WriteDays(ByVal w As TokenWriter, ByVal d As DateTime)
        Dim days As Integer = CInt(d.Date.Ticks \ TimeSpan.TicksPerDay)
        w.WriteByte(days)
        w.WriteByte(days >> 8)
        w.WriteByte(days >> 16)
    End Sub

    Private Sub WriteTime(ByVal w As TokenWriter, ByVal ticks As Long)
        Dim units As Long = ticks \ CLng(Math.Pow(10, 7 - Scale))
        For i As Integer = 0 To 4
            w.WriteByte(CInt((units >> (8 * i)) And &HFF))
        Next
    End Sub

    Public Shared Function AsText(ByVal value As Object) As String
        If TypeOf value Is Double Then Return DirectCast(value, Double).ToString("R", CultureInfo.InvariantCulture)
        If TypeOf value Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(value, Byte()))
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function AsBoolean(ByVal value As Object) As Boolean
        If TypeOf value Is String Then
            Dim text As String = DirectCast(value, String).Trim()
            Return text = "1" OrElse String.Equals(text, "true", StringComparison.OrdinalIgnoreCase)
        End If
        Return Convert.ToDouble(value, CultureInfo.InvariantCulture) <> 0
    End Function

    ''' <summary>
    ''' A date from the stand-in's text form; a text with an offset keeps its clock time.
    ''' </summary>
    Public Shared Function AsDate(ByVal value As Object) As DateTime
        If TypeOf value Is DateTime Then Return DirectCast(value, DateTime)
        Dim text As String = AsText(value).Trim()
        If Regex.IsMatch(text, "[+-]\d\d:\d\d$") AndAlso text.Length > 10 Then
            Return DateTimeOffset.Parse(text, CultureInfo.InvariantCulture).DateTime
        End If
        Return DateTime.Parse(text, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces)
    End Function

    Public Shared Function AsDateTimeOffset(ByVal value As Object) As DateTimeOffset
        Dim text As String = AsText(value).Trim()
        If Regex.IsMatch(text, "[+-]\d\d:\d\d$") AndAlso text.Length > 10 Then
            Return DateTimeOffset.Parse(text, CultureInfo.InvariantCulture)
        End If
        Return New DateTimeOffset(DateTime.SpecifyKind(AsDate(text), DateTimeKind.Unspecified), TimeSpan.Zero)
    End Function

End Class
