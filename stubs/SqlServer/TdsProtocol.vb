' A stand-in for SQL Server, for this project's tests and example (not a product).
' TDS packets and the token stream: reading client messages, writing server replies.

''' <summary>
''' Reads whole TDS messages (packets up to the one with the end-of-message bit) and writes
''' replies split into packets of the negotiated size.
''' </summary>
Public Class TdsPacketStream

    Private ReadOnly stream As Stream
    Public PacketSize As Integer = 4096

    Public Sub New(ByVal stream As Stream)
        Me.stream = stream
    End Sub

    ''' <summary>
    ''' Returns the payload of the next message, or Nothing when the client has gone.
    ''' </summary>
    Public Function ReadMessage(ByRef messageType As Byte, ByRef status As Byte) As Byte()
        Dim payload As New MemoryStream
        Dim header(7) As Byte
        Dim first As Boolean = True
        Do
            If Not ReadExact(header, 8) Then Return Nothing
            If first Then
                messageType = header(0)
                status = header(1)
                first = False
            End If
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            Dim data(length - 9) As Byte
            If length > 8 AndAlso Not ReadExact(data, length - 8) Then Return Nothing
            payload.Write(data, 0, length - 8)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return payload.ToArray()
    End Function

    Private Function ReadExact(ByVal buffer As Byte(), ByVal count As Integer) As Boolean
        Dim offset As Integer = 0
        While offset < count
            Dim n As Integer = stream.Read(buffer, offset, count - offset)
            If n <= 0 Then Return False
            offset += n
        End While
        Return True
    End Function

    Public Sub WriteMessage(ByVal messageType As Byte, ByVal payload As Byte())
        Dim chunk As Integer = PacketSize - 8
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Dim output As New MemoryStream
        Do
            Dim size As Integer = Math.Min(chunk, payload.Length - offset)
            Dim last As Boolean = offset + size >= payload.Length
            output.WriteByte(messageType)
            output.WriteByte(If(last, CByte(1), CByte(0)))
            output.WriteByte(CByte((size + 8) >> 8))
            output.WriteByte(CByte((size + 8) And &HFF))
            output.WriteByte(0)
            output.WriteByte(51)
            output.WriteByte(CByte(packetId And &HFF))
            output.WriteByte(0)
            output.Write(payload, offset, size)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
        Dim bytes As Byte() = output.ToArray()
        stream.Write(bytes, 0, bytes.Length)
        stream.Flush()
    End Sub

End Class

''' <summary>
''' Reads little-endian values from a message payload.
''' </summary>
Public Class PayloadReader

    Public ReadOnly Data As Byte()
    Public Position As Integer

    Public Sub New(ByVal data As Byte(), Optional ByVal position As Integer = 0)
        Me.Data = data
        Me.Position = position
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

    Public Function ReadUShort() As Integer
        Position += 2
        Return BitConverter.ToUInt16(Data, Position - 2)
    End Function

    Public Function ReadInt() As Integer
        Position += 4
        Return BitConverter.ToInt32(Data, Position - 4)
    End Function

    Public Function ReadULong() As ULong
        Position += 8
        Return BitConverter.ToUInt64(Data, Position - 8)
    End Function

    Public Function ReadBytes(ByVal count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(Data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Function ReadUnicode(ByVal chars As Integer) As String
        Dim text As String = Encoding.Unicode.GetString(Data, Position, chars * 2)
        Position += chars * 2
        Return text
    End Function

    ''' <summary>
    ''' A B_VARCHAR: a one-byte character count, then UTF-16 text.
    ''' </summary>
    Public Function ReadBVarChar() As String
        Return ReadUnicode(ReadByte())
    End Function

    ''' <summary>
    ''' A partially length-prefixed value: total length, then chunks until a zero-length one.
    ''' Nothing for NULL.
    ''' </summary>
    Public Function ReadPlp() As Byte()
        Dim total As ULong = ReadULong()
        If total = ULong.MaxValue Then Return Nothing
        Dim result As New MemoryStream
        Do
            Dim chunk As Integer = ReadInt()
            If chunk = 0 Then Exit Do
            result.Write(Data, Position, chunk)
            Position += chunk
        Loop
        Return result.ToArray()
    End Function

End Class

''' <summary>
''' Builds a token stream in little-endian order.
''' </summary>
Public Class TokenWriter

    Private ReadOnly output As New MemoryStream

    Public Function ToArray() As Byte()
        Return output.ToArray()
    End Function

    Public Sub WriteByte(ByVal value As Integer)
        output.WriteByte(CByte(value And &HFF))
    End Sub

    Public Sub WriteBytes(ByVal value As Byte())
        output.Write(value, 0, value.Length)
    End Sub

    Public Sub WriteUShort(ByVal value As Integer)
        WriteBytes(BitConverter.GetBytes(CUShort(value And &HFFFF)))
    End Sub

    Public Sub WriteInt(ByVal value As Integer)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteLong(ByVal value As Long)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteBVarChar(ByVal value As String)
        WriteByte(value.Length)
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Public Sub WriteUsVarChar(ByVal value As String)
        WriteUShort(value.Length)
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Public Sub WritePlp(ByVal value As Byte())
        If value Is Nothing Then
            WriteLong(-1)
            Return
        End If
        WriteLong(value.Length)
        If value.Length > 0 Then
            WriteInt(value.Length)
            WriteBytes(value)
        End If
        WriteInt(0)
    End Sub

    ''' <summary>
    ''' DONE (&amp;HFD), DONEPROC (&amp;HFE) or DONEINPROC (&amp;HFF) with status, command and row count.
    ''' </summary>
    Public Sub WriteDone(ByVal token As Integer, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        WriteByte(token)
        WriteUShort(status)
        WriteUShort(command)
        WriteLong(count)
    End Sub

    Public Sub WriteError(ByVal message As String, Optional ByVal number As Integer = 50000)
        Dim body As New TokenWriter
        body.WriteInt(number)
        body.WriteByte(1)
        body.WriteByte(16)
        body.WriteUsVarChar(message)
        body.WriteBVarChar("STANDIN")
        body.WriteBVarChar("")
        body.WriteInt(1)
        Dim bytes As Byte() = body.ToArray()
        WriteByte(&HAA)
        WriteUShort(bytes.Length)
        WriteBytes(bytes)
    End Sub

    ''' <summary>
    ''' An ENVCHANGE token: its body (type, new value, old value) is given already encoded.
    ''' </summary>
    Public Sub WriteEnvChange(ByVal body As Byte())
        WriteByte(&HE3)
        WriteUShort(body.Length)
        WriteBytes(body)
    End Sub

End Class
