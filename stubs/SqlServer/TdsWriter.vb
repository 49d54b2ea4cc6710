' A stand-in for SQL Server (see Program.vb): the TDS tokens it answers with, and the reader of the
' client's messages.

Friend Class TdsWriter

    ' The collation sent with every text column and with the login: LCID 0x0409, code page 1252,
    ' case-insensitive (SQL_Latin1_General_CP1_CI_AS).
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly buffer As New MemoryStream()

    Public ReadOnly Property Length As Long
        Get
            Return buffer.Length
        End Get
    End Property

    Public Sub WriteByte(value As Integer)
        buffer.WriteByte(CByte(value And &HFF))
    End Sub

    Public Sub WriteUShort(value As Integer)
        WriteByte(value)
        WriteByte(value >> 8)
    End Sub

    Public Sub WriteInt(value As Integer)
        buffer.Write(BitConverter.GetBytes(value), 0, 4)
    End Sub

    Public Sub WriteLong(value As Long)
        buffer.Write(BitConverter.GetBytes(value), 0, 8)
    End Sub

    Public Sub WriteBytes(value As Byte())
        buffer.Write(value, 0, value.Length)
    End Sub

    Public Sub Append(other As TdsWriter)
        other.buffer.WriteTo(buffer)
    End Sub

    ' B_VARCHAR: a byte with the length in characters, then UTF-16.
    Public Sub WriteBVarChar(value As String)
        WriteByte(value.Length)
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    ' US_VARCHAR: two bytes with the length in characters, then UTF-16.
    Public Sub WriteUsVarChar(value As String)
        WriteUShort(value.Length)
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    ' ENVCHANGE with byte values (each B_VARBYTE).
    Public Sub EnvChange(type As Integer, newValue As Byte(), oldValue As Byte())
        WriteByte(&HE3)
        WriteUShort(3 + newValue.Length + oldValue.Length)
        WriteByte(type)
        WriteByte(newValue.Length)
        WriteBytes(newValue)
        WriteByte(oldValue.Length)
        WriteBytes(oldValue)
    End Sub

    ' ENVCHANGE with text values (each B_VARCHAR).
    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        WriteByte(&HE3)
        WriteUShort(3 + 2 * (newValue.Length + oldValue.Length))
        WriteByte(type)
        WriteBVarChar(newValue)
        WriteBVarChar(oldValue)
    End Sub

    Public Sub LoginAck()
        Const ProgName As String = "Microsoft SQL Server"
        WriteByte(&HAD)
        WriteUShort(1 + 4 + 1 + 2 * ProgName.Length + 4)
        WriteByte(1)                                   ' SQL_TSQL
        WriteBytes(New Byte() {&H74, &H0, &H0, &H4})   ' TDS 7.4
        WriteBVarChar(ProgName)
        WriteBytes(New Byte() {11, 0, 8, 52})          ' 11.0.2100
    End Sub

    ' DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF).
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        WriteByte(token)
        WriteUShort(status)
        WriteUShort(curCmd)
        WriteLong(count)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        WriteByte(&H79)
        WriteInt(value)
    End Sub

    Public Sub [Error](number As Integer, severity As Integer, message As String)
        Const ServerName As String = "localhost"
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        WriteByte(&HAA)
        WriteUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * ServerName.Length + 1 + 4)
        WriteInt(number)
        WriteByte(1)
        WriteByte(severity)
        WriteUsVarChar(message)
        WriteBVarChar(ServerName)
        WriteBVarChar("")
        WriteInt(1)
    End Sub

    Public Sub ColMetadata(columns As IList(Of ColumnInfo))
        WriteByte(&H81)
        WriteUShort(columns.Count)
        For Each column As ColumnInfo In columns
            WriteInt(0)           ' user type
            WriteUShort(&H9)      ' nullable, updatable unknown
            column.WriteTypeInfo(Me)
            WriteBVarChar(column.Name)
        Next
    End Sub

    Public Sub Row(columns As IList(Of ColumnInfo), values As Object())
        WriteByte(&HD1)
        For i As Integer = 0 To columns.Count - 1
            columns(i).WriteValue(Me, values(i))
        Next
    End Sub

    ' Sends what was written as one message of packets of the given size and empties the buffer.
    Public Sub Send(stream As Stream, type As Integer, packetSize As Integer)
        Dim data As Byte() = buffer.ToArray()
        buffer.SetLength(0)
        Dim room As Integer = packetSize - 8
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(room, data.Length - offset)
            Dim last As Boolean = offset + size >= data.Length
            Dim header As Byte() = {CByte(type), CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF),
                                    0, 0, CByte(packetId And &HFF), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

End Class

' Reads the fields of one message from the client.
Friend Class TdsReader

    Private ReadOnly data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte())
        Me.data = data
    End Sub

    Public ReadOnly Property Remaining As Integer
        Get
            Return data.Length - Position
        End Get
    End Property

    Public Function ReadByte() As Integer
        Position += 1
        Return data(Position - 1)
    End Function

    Public Function ReadUShort() As Integer
        Position += 2
        Return BitConverter.ToUInt16(data, Position - 2)
    End Function

    Public Function ReadInt() As Integer
        Position += 4
        Return BitConverter.ToInt32(data, Position - 4)
    End Function

    Public Function ReadUInt() As Long
        Position += 4
        Return BitConverter.ToUInt32(data, Position - 4)
    End Function

    Public Function ReadLong() As Long
        Position += 8
        Return BitConverter.ToInt64(data, Position - 8)
    End Function

    Public Function ReadBytes(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Function ReadUnicode(chars As Integer) As String
        Position += 2 * chars
        Return Encoding.Unicode.GetString(data, Position - 2 * chars, 2 * chars)
    End Function

    Public Function ReadBVarChar() As String
        Return ReadUnicode(ReadByte())
    End Function

    Public Function ReadUsVarChar() As String
        Return ReadUnicode(ReadUShort())
    End Function

    ' Skips ALL_HEADERS (its first four bytes hold its own length).
    Public Sub SkipAllHeaders()
        Dim total As Integer = BitConverter.ToInt32(data, Position)
        Position += total
    End Sub

    ' A PLP value: total length (or unknown), then chunks each with its length, ended by a zero length.
    ' Returns Nothing for NULL.
    Public Function ReadPlp() As Byte()
        Dim total As Long = ReadLong()
        If total = -1 Then Return Nothing
        Dim result As New MemoryStream()
        Do
            Dim chunk As Integer = ReadInt()
            If chunk = 0 Then Exit Do
            result.Write(data, Position, chunk)
            Position += chunk
        Loop
        Return result.ToArray()
    End Function

End Class
