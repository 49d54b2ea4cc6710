' A stand-in for SQL Server (see Program.vb): SQL Server's column types on the wire, the values of the
' client's parameters, and how both meet SQLite's values.

Imports System.Numerics

Friend Enum ColumnKind
    Int
    Bit
    Float
    [Decimal]
    DateTime
    Text
    Binary
End Enum

Friend Class ConversionError
    Inherits Exception

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class

' One result column: its name and the SQL Server type it is sent as.
Friend Class ColumnInfo

    Public Name As String
    Public Kind As ColumnKind
    ' Int: 1, 2, 4 or 8 bytes; Float: 4 or 8; Text: characters; Binary: bytes (-1 for max).
    Public Size As Integer
    Public Precision As Integer
    Public Scale As Integer

    Private Shared ReadOnly Epoch As New Date(1900, 1, 1)

    Public Sub New(name As String, kind As ColumnKind, size As Integer, Optional precision As Integer = 0, Optional scale As Integer = 0)
        Me.Name = name
        Me.Kind = kind
        Me.Size = size
        Me.Precision = precision
        Me.Scale = scale
    End Sub

    ' The column type for a declared SQL Server type ("int", "varchar(50)", "decimal(18, 2)", ...);
    ' Nothing for a type it does not know.
    Public Shared Function FromDeclared(name As String, declared As String) As ColumnInfo
        If String.IsNullOrEmpty(declared) Then Return Nothing
        Dim m As Match = Regex.Match(declared, "^\s*(\w+)\s*(?:\(\s*(\w+)\s*(?:,\s*(\d+)\s*)?\))?")
        If Not m.Success Then Return Nothing
        Dim arg1 As String = m.Groups(2).Value
        Dim arg2 As String = m.Groups(3).Value
        Select Case m.Groups(1).Value.ToLowerInvariant()
            Case "int", "integer" : Return New ColumnInfo(name, ColumnKind.Int, 4)
            Case "bigint" : Return New ColumnInfo(name, ColumnKind.Int, 8)
            Case "smallint" : Return New ColumnInfo(name, ColumnKind.Int, 2)
            Case "tinyint" : Return New ColumnInfo(name, ColumnKind.Int, 1)
            Case "bit" : Return New ColumnInfo(name, ColumnKind.Bit, 1)
            Case "float" : Return New ColumnInfo(name, ColumnKind.Float, If(arg1 <> "" AndAlso CInt(arg1) <= 24, 4, 8))
            Case "real" : Return New ColumnInfo(name, ColumnKind.Float, 4)
            Case "decimal", "numeric"
                Return New ColumnInfo(name, ColumnKind.Decimal, 0, If(arg1 = "", 18, CInt(arg1)), If(arg2 = "", 0, CInt(arg2)))
            ' Money and smallmoney go out as decimal(19, 4) and decimal(10, 4), so the client
            ' reads them as decimal columns rather than as money columns.
            Case "money" : Return New ColumnInfo(name, ColumnKind.Decimal, 0, 19, 4)
            Case "smallmoney" : Return New ColumnInfo(name, ColumnKind.Decimal, 0, 10, 4)
            ' All four date types go out as datetime, with its 1/300-second steps and no date-only
            ' type. SQL Server sends date and datetime2 as their own types, with up to
            ' 100-nanosecond precision.
            Case "datetime", "smalldatetime", "date", "datetime2"
                Return New ColumnInfo(name, ColumnKind.DateTime, 8)
            ' Every text type, varchar and char included, goes out as nvarchar in UTF-16, and
            ' char(n) is not padded with spaces, unlike SQL Server.
            Case "varchar", "nvarchar", "char", "nchar"
                ' A text type without its length is declared (max) (the schema drops "(max)").
                Dim size As Integer = If(arg1 = "" OrElse arg1.ToLowerInvariant() = "max", -1, CInt(arg1))
                Return New ColumnInfo(name, ColumnKind.Text, If(size > 4000, -1, size))
            Case "text", "ntext", "xml" : Return New ColumnInfo(name, ColumnKind.Text, -1)
            ' uniqueidentifier goes out as 36-character text, so the client reads a string where
            ' SQL Server would send a Guid.
            Case "uniqueidentifier" : Return New ColumnInfo(name, ColumnKind.Text, 36)
            ' binary(n) goes out as varbinary and is not padded to n bytes, unlike SQL Server.
            Case "varbinary", "binary"
                Dim size As Integer = If(arg1 = "" OrElse arg1.ToLowerInvariant() = "max", -1, CInt(arg1))
                Return New ColumnInfo(name, ColumnKind.Binary, If(size > 8000, -1, size))
            Case "image" : Return New ColumnInfo(name, ColumnKind.Binary, -1)
        End Select
        Return Nothing
    End Function

    ' The column type of an expression, from the values SQLite gave for it.
    Public Shared Function FromValues(name As String, rows As List(Of Object()), index As Integer) As ColumnInfo
        Dim hasInteger, hasReal, hasText, hasBlob As Boolean
        Dim wide As Boolean
        Dim longest As Integer
        For Each row As Object() In rows
            Dim value As Object = row(index)
            If TypeOf value Is Long Then
                hasInteger = True
                Dim n As Long = CLng(value)
                If n > Integer.MaxValue OrElse n < Integer.MinValue Then wide = True
            ElseIf TypeOf value Is Double Then
                hasReal = True
            ElseIf TypeOf value Is String Then
                hasText = True
                longest = Math.Max(longest, CStr(value).Length)
            ElseIf TypeOf value Is Byte() Then
                hasBlob = True
            End If
        Next
        If hasBlob Then Return New ColumnInfo(name, ColumnKind.Binary, -1)
        If hasText Then Return New ColumnInfo(name, ColumnKind.Text, If(longest > 4000, -1, 4000))
        If hasReal Then Return New ColumnInfo(name, ColumnKind.Float, 8)
        If hasInteger AndAlso wide Then Return New ColumnInfo(name, ColumnKind.Int, 8)
        Return New ColumnInfo(name, ColumnKind.Int, 4)
    End Function

    Private Shared Function DecimalLength(precision As Integer) As Integer
        If precision <= 9 Then Return 5
        If precision <= 19 Then Return 9
        If precision <= 28 Then Return 13
        Return 17
    End Function

    Public Sub WriteTypeInfo(w As TdsWriter)
        Select Case Kind
            Case ColumnKind.Int
                w.WriteByte(&H26) : w.WriteByte(Size)
            Case ColumnKind.Bit
                w.WriteByte(&H68) : w.WriteByte(1)
            Case ColumnKind.Float
                w.WriteByte(&H6D) : w.WriteByte(Size)
            Case ColumnKind.Decimal
                w.WriteByte(&H6A) : w.WriteByte(DecimalLength(Precision)) : w.WriteByte(Precision) : w.WriteByte(Scale)
            Case ColumnKind.DateTime
                w.WriteByte(&H6F) : w.WriteByte(8)
            Case ColumnKind.Text
                w.WriteByte(&HE7) : w.WriteUShort(If(Size < 0, &HFFFF, 2 * Size)) : w.WriteBytes(TdsWriter.Collation)
            Case ColumnKind.Binary
                w.WriteByte(&HA5) : w.WriteUShort(If(Size < 0, &HFFFF, Size))
        End Select
    End Sub

    Public Sub WriteValue(w As TdsWriter, value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case Kind
            Case ColumnKind.Int
                If isNull Then w.WriteByte(0) : Return
                Dim n As Long = ToInteger(value)
                w.WriteByte(Size)
                Select Case Size
                    ' For sizes 1 and 2, a value out of range keeps only its low bytes, with none
                    ' of the overflow error that SQL Server's conversion would raise.
                    Case 1 : w.WriteByte(CInt(n And &HFF))
                    Case 2 : w.WriteUShort(CInt(n And &HFFFF))
                    Case 4 : w.WriteInt(CInt(n))
                    Case Else : w.WriteLong(n)
                End Select
            Case ColumnKind.Bit
                If isNull Then w.WriteByte(0) : Return
                w.WriteByte(1)
                w.WriteByte(If(ToInteger(value) <> 0, 1, 0))
            Case ColumnKind.Float
                If isNull Then w.WriteByte(0) : Return
                Dim d As Double = ToDouble(value)
                w.WriteByte(Size)
                If Size = 4 Then w.WriteBytes(BitConverter.GetBytes(CSng(d))) Else w.WriteBytes(BitConverter.GetBytes(d))
            Case ColumnKind.Decimal
                If isNull Then w.WriteByte(0) : Return
                Dim d As Decimal = Math.Round(ToDecimal(value), Scale, MidpointRounding.AwayFromZero)
                Dim scaled As BigInteger = New BigInteger(Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, Scale))))
                Dim length As Integer = DecimalLength(Precision)
                Dim bytes(length - 2) As Byte
                Dim magnitude As Byte() = scaled.ToByteArray()
                ' Digits beyond the length that the precision allows are cut off without error,
                ' where SQL Server raises an arithmetic overflow.
                Array.Copy(magnitude, bytes, Math.Min(magnitude.Length, bytes.Length))
                w.WriteByte(length)
                w.WriteByte(If(d < 0, 0, 1))
                w.WriteBytes(bytes)
            Case ColumnKind.DateTime
                If isNull Then w.WriteByte(0) : Return
                Dim dt As Date = ToDateTime(value)
                Dim days As Integer = CInt((dt.Date - Epoch).TotalDays)
                Dim ticks As Long = CLng(Math.Round(dt.TimeOfDay.TotalMilliseconds * 0.3))
                If ticks >= 300L * 86400L Then days += 1 : ticks = 0
                w.WriteByte(8)
                w.WriteInt(days)
                w.WriteInt(CInt(ticks))
            Case ColumnKind.Text
                Dim bytes As Byte() = If(isNull, Nothing, Encoding.Unicode.GetBytes(ToText(value)))
                WriteVarBytes(w, bytes)
            Case ColumnKind.Binary
                Dim bytes As Byte() = Nothing
                If Not isNull Then bytes = If(TypeOf value Is Byte(), CType(value, Byte()), Encoding.UTF8.GetBytes(ToText(value)))
                WriteVarBytes(w, bytes)
        End Select
    End Sub

    Private Sub WriteVarBytes(w As TdsWriter, bytes As Byte())
        If Size >= 0 Then
            If bytes Is Nothing Then w.WriteUShort(&HFFFF) : Return
            w.WriteUShort(bytes.Length)
            w.WriteBytes(bytes)
        Else
            If bytes Is Nothing Then w.WriteLong(-1) : Return
            w.WriteLong(bytes.Length)
            If bytes.Length > 0 Then
                w.WriteInt(bytes.Length)
                w.WriteBytes(bytes)
            End If
            w.WriteInt(0)
        End If
    End Sub

    ' Values as SQLite holds them (Long, Double, String, Byte()) made into the column's type; text that
    ' does not convert fails as SQL Server's conversion would.
    Public Shared Function ToInteger(value As Object) As Long
        If TypeOf value Is Long Then Return CLng(value)
        If TypeOf value Is Double Then Return CLng(Math.Truncate(CDbl(value)))
        If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
        Dim n As Long
        Dim s As String = ToText(value).Trim()
        If Long.TryParse(s, NumberStyles.Integer, CultureInfo.InvariantCulture, n) Then Return n
        Dim d As Double
        ' Text with a fraction or an exponent, and "true" and "false", still become integers here,
        ' while SQL Server fails to convert such varchar to int.
        If Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return CLng(Math.Truncate(d))
        If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1
        If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0
        Throw New ConversionError("Conversion failed when converting the varchar value '" & s & "' to data type int.")
    End Function

    Public Shared Function ToDouble(value As Object) As Double
        If TypeOf value Is Long Then Return CLng(value)
        If TypeOf value Is Double Then Return CDbl(value)
        Dim d As Double
        If Double.TryParse(ToText(value).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
        Throw New ConversionError("Error converting data type varchar to float.")
    End Function

    Public Shared Function ToDecimal(value As Object) As Decimal
        If TypeOf value Is Long Then Return CLng(value)
        If TypeOf value Is Double Then Return CDec(CDbl(value))
        Dim d As Decimal
        If Decimal.TryParse(ToText(value).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
        Throw New ConversionError("Error converting data type varchar to numeric.")
    End Function

    Private Shared ReadOnly DateFormats As String() = {
        "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyyMMdd", "yyyyMMdd HH:mm:ss"}

    Public Shared Function ToDateTime(value As Object) As Date
        If TypeOf value Is Date Then Return CDate(value)
        Dim s As String = ToText(value).Trim()
        Dim dt As Date
        If Date.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, dt) Then Return dt
        If Date.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, dt) Then Return dt
        Throw New ConversionError("Conversion failed when converting date and/or time from character string.")
    End Function

    Public Shared Function ToText(value As Object) As String
        If TypeOf value Is Double Then Return CDbl(value).ToString("R", CultureInfo.InvariantCulture)
        If TypeOf value Is Byte() Then Return Encoding.UTF8.GetString(CType(value, Byte()))
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    ' How a date and time is kept in SQLite (text that sorts in time order); GETDATE() gives the same.
    Public Shared Function DateText(value As Date) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

End Class

' The value of one RPC parameter, read from its TYPE_INFO and data and made into what SQLite binds.
Friend Module ParameterValues

    Private ReadOnly Epoch As New Date(1900, 1, 1)

    Public Function Read(r As TdsReader) As Object
        Dim type As Integer = r.ReadByte()
        Select Case type
            Case &H1F : Return DBNull.Value                                ' NULLTYPE
            Case &H30 : Return CLng(r.ReadByte())                          ' INT1
            Case &H32 : Return CLng(r.ReadByte())                          ' BIT
            Case &H34 : Return CLng(BitConverter.ToInt16(r.ReadBytes(2), 0))          ' INT2
            Case &H38 : Return CLng(r.ReadInt())                           ' INT4
            Case &H7F : Return r.ReadLong()                                ' INT8
            Case &H3B : Return CDbl(BitConverter.ToSingle(r.ReadBytes(4), 0))
            Case &H3E : Return BitConverter.ToDouble(r.ReadBytes(8), 0)
            Case &H3D : Return DateTime8(r)
            Case &H3A : Return DateTime4(r)
            Case &H3C : Return Money8(r)
            ' Money parameters become Double here and lose digits beyond its precision, where SQL
            ' Server keeps money and decimal values exact.
            Case &H7A : Return CDbl(r.ReadInt() / 10000D)
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24                         ' INTN, BITN, FLTN, MONEYN, DATETIMN, GUID
                r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26
                        Select Case length
                            Case 1 : Return CLng(r.ReadByte())
                            Case 2 : Return CLng(BitConverter.ToInt16(r.ReadBytes(2), 0))
                            Case 4 : Return CLng(r.ReadInt())
                            Case Else : Return r.ReadLong()
                        End Select
                    Case &H68 : Return CLng(If(r.ReadByte() <> 0, 1, 0))
                    Case &H6D
                        If length = 4 Then Return CDbl(BitConverter.ToSingle(r.ReadBytes(4), 0))
                        Return BitConverter.ToDouble(r.ReadBytes(8), 0)
                    Case &H6E
                        If length = 4 Then Return CDbl(r.ReadInt() / 10000D)
                        Return Money8(r)
                    Case &H6F
                        If length = 4 Then Return DateTime4(r)
                        Return DateTime8(r)
                    Case Else
                        Return New Guid(r.ReadBytes(16)).ToString().ToUpperInvariant()
                End Select
            Case &H6A, &H6C                                                 ' DECIMALN, NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale As Integer = r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive As Boolean = r.ReadByte() = 1
                Dim magnitude As Byte() = r.ReadBytes(length - 1)
                Dim unsigned(magnitude.Length) As Byte
                Array.Copy(magnitude, unsigned, magnitude.Length)
                ' Decimal parameters also become Double, so large or long values lose digits.
                Dim value As Double = CDbl(New BigInteger(unsigned)) / Math.Pow(10, scale)
                Return If(positive, value, -value)
            Case &H28                                                       ' DATEN
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Return ColumnInfo.DateText(New Date(1, 1, 1).AddDays(Days3(r)))
            Case &H29, &H2A, &H2B                                           ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale As Integer = r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim timeLength As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim timeBytes(7) As Byte
                Array.Copy(r.ReadBytes(timeLength), timeBytes, timeLength)
                Dim time As Long = BitConverter.ToInt64(timeBytes, 0) * CLng(Math.Pow(10, 7 - scale))
                If type = &H29 Then Return New TimeSpan(time).ToString()
                Dim dt As Date = New Date(1, 1, 1).AddDays(Days3(r)).AddTicks(time)
                ' The offset is added to the UTC time and then dropped, so a datetimeoffset
                ' parameter arrives as local time text with no offset. Every date and time
                ' parameter keeps only milliseconds.
                If type = &H2B Then dt = dt.AddMinutes(BitConverter.ToInt16(r.ReadBytes(2), 0))
                Return ColumnInfo.DateText(dt)
            Case &HA7, &HAF, &HE7, &HEF                                     ' (N)VARCHAR, (N)CHAR
                Dim maxLength As Integer = r.ReadUShort()
                Dim collation As Byte() = r.ReadBytes(5)
                Dim bytes As Byte() = VarBytes(r, maxLength)
                If bytes Is Nothing Then Return DBNull.Value
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(bytes)
                Return CodePage(collation).GetString(bytes)
            Case &HA5, &HAD                                                 ' VARBINARY, BINARY
                Dim bytes As Byte() = VarBytes(r, r.ReadUShort())
                If bytes Is Nothing Then Return DBNull.Value
                Return bytes
            Case &H63, &H23, &H22                                           ' NTEXT, TEXT, IMAGE
                r.ReadInt()
                Dim collation As Byte() = If(type = &H22, Nothing, r.ReadBytes(5))
                Dim length As Integer = r.ReadInt()
                If length < 0 Then Return DBNull.Value
                Dim bytes As Byte() = r.ReadBytes(length)
                If type = &H63 Then Return Encoding.Unicode.GetString(bytes)
                If type = &H23 Then Return CodePage(collation).GetString(bytes)
                Return bytes
        End Select
        ' Any other type, such as a table-valued, xml or sql_variant parameter, fails the whole
        ' call, though SQL Server accepts them.
        Throw New NotSupportedException("The parameter type 0x" & type.ToString("X2") & " is not supported.")
    End Function

    Private Function VarBytes(r As TdsReader, maxLength As Integer) As Byte()
        If maxLength = &HFFFF Then Return r.ReadPlp()
        Dim length As Integer = r.ReadUShort()
        If length = &HFFFF Then Return Nothing
        Return r.ReadBytes(length)
    End Function

    Private Function CodePage(collation As Byte()) As Encoding
        ' The client encodes varchar values in the code page of the collation it was given at login.
        Return Encoding.GetEncoding(1252)
    End Function

    Private Function DateTime8(r As TdsReader) As Object
        Dim days As Integer = r.ReadInt()
        Dim ticks As Long = r.ReadUInt()
        Return ColumnInfo.DateText(Epoch.AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0)))
    End Function

    Private Function DateTime4(r As TdsReader) As Object
        Dim days As Integer = r.ReadUShort()
        Dim minutes As Integer = r.ReadUShort()
        Return ColumnInfo.DateText(Epoch.AddDays(days).AddMinutes(minutes))
    End Function

    Private Function Money8(r As TdsReader) As Object
        Dim high As Long = r.ReadInt()
        Dim low As Long = r.ReadUInt()
        Return CDbl(((high << 32) Or low) / 10000D)
    End Function

    Private Function Days3(r As TdsReader) As Integer
        Dim b As Byte() = r.ReadBytes(3)
        Return b(0) Or (b(1) << 8) Or (b(2) << 16)
    End Function

End Module
