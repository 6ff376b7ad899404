' Reading and writing the little-endian TDS data types ([MS-TDS] 2.2.5).

Imports System.IO
Imports System.Text

''' <summary>Reads the data of one TDS message.</summary>
Friend Class TdsReader

    Private ReadOnly _data As Byte()
    Private _position As Integer

    Public Sub New(data As Byte())
        _data = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return _position >= _data.Length
        End Get
    End Property

    Public ReadOnly Property Remaining As Integer
        Get
            Return _data.Length - _position
        End Get
    End Property

    Public Function Peek() As Integer
        Return _data(_position)
    End Function

    Public Function ReadByte() As Integer
        Dim value = _data(_position)
        _position += 1
        Return value
    End Function

    Public Function ReadBytes(count As Integer) As Byte()
        If count < 0 OrElse _position + count > _data.Length Then Throw New InvalidDataException("TDS message is shorter than its contents.")
        Dim value(count - 1) As Byte
        Array.Copy(_data, _position, value, 0, count)
        _position += count
        Return value
    End Function

    Public Function ReadUInt16() As Integer
        Dim value = BitConverter.ToUInt16(_data, _position)
        _position += 2
        Return value
    End Function

    Public Function ReadInt16() As Short
        Dim value = BitConverter.ToInt16(_data, _position)
        _position += 2
        Return value
    End Function

    Public Function ReadInt32() As Integer
        Dim value = BitConverter.ToInt32(_data, _position)
        _position += 4
        Return value
    End Function

    Public Function ReadUInt32() As UInteger
        Dim value = BitConverter.ToUInt32(_data, _position)
        _position += 4
        Return value
    End Function

    Public Function ReadInt64() As Long
        Dim value = BitConverter.ToInt64(_data, _position)
        _position += 8
        Return value
    End Function

    ''' <summary>An unsigned little-endian integer of 1 to 8 bytes.</summary>
    Public Function ReadUnsigned(count As Integer) As Long
        Dim value As Long = 0
        For i = 0 To count - 1
            value = value Or (CLng(ReadByte()) << (8 * i))
        Next
        Return value
    End Function

    Public Function ReadUnicode(characters As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(characters * 2))
    End Function

    ''' <summary>B_VARCHAR: a length in characters (one byte), then UCS-2 text.</summary>
    Public Function ReadBVarChar() As String
        Return ReadUnicode(ReadByte())
    End Function

    ''' <summary>Skips ALL_HEADERS, which starts SQL batch, RPC and transaction manager requests.</summary>
    Public Sub SkipAllHeaders()
        Dim totalLength = ReadInt32()
        _position += totalLength - 4
    End Sub

    ''' <summary>A value with a two-byte length (0xFFFF is NULL, returned as Nothing).</summary>
    Public Function ReadUShortLengthBytes() As Byte()
        Dim length = ReadUInt16()
        Return If(length = &HFFFF, Nothing, ReadBytes(length))
    End Function

    ''' <summary>A value with a four-byte length (-1 is NULL, returned as Nothing).</summary>
    Public Function ReadLongLengthBytes() As Byte()
        Dim length = ReadInt32()
        Return If(length = -1, Nothing, ReadBytes(length))
    End Function

    ''' <summary>A partially length-prefixed (PLP) value: total length, then chunks (NULL is returned as Nothing).</summary>
    Public Function ReadPlpBytes() As Byte()
        Dim totalLength = ReadInt64()
        If totalLength = -1 Then Return Nothing
        Using buffer As New MemoryStream()
            Do
                Dim chunkLength = ReadInt32()
                If chunkLength = 0 Then Exit Do
                buffer.Write(ReadBytes(chunkLength), 0, chunkLength)
            Loop
            Return buffer.ToArray()
        End Using
    End Function

End Class

''' <summary>Builds the data of one TDS message.</summary>
Friend Class TdsWriter

    Private ReadOnly _buffer As New MemoryStream()
    Private ReadOnly _writer As BinaryWriter

    Public Sub New()
        _writer = New BinaryWriter(_buffer)
    End Sub

    Public Function ToArray() As Byte()
        _writer.Flush()
        Return _buffer.ToArray()
    End Function

    Public Sub WriteByte(value As Integer)
        _writer.Write(CByte(value And &HFF))
    End Sub

    Public Sub WriteBytes(value As Byte())
        _writer.Write(value)
    End Sub

    Public Sub WriteUInt16(value As Integer)
        _writer.Write(CUShort(value And &HFFFF))
    End Sub

    Public Sub WriteInt32(value As Integer)
        _writer.Write(value)
    End Sub

    Public Sub WriteUInt32(value As UInteger)
        _writer.Write(value)
    End Sub

    Public Sub WriteInt64(value As Long)
        _writer.Write(value)
    End Sub

    Public Sub WriteDouble(value As Double)
        _writer.Write(value)
    End Sub

    Public Sub WriteSingle(value As Single)
        _writer.Write(value)
    End Sub

    ''' <summary>The low count bytes of a little-endian integer.</summary>
    Public Sub WriteUnsigned(value As Long, count As Integer)
        For i = 0 To count - 1
            WriteByte(CInt((value >> (8 * i)) And &HFF))
        Next
    End Sub

    Private Sub WriteUnicode(value As String)
        _writer.Write(Encoding.Unicode.GetBytes(value))
    End Sub

    ''' <summary>B_VARCHAR: a length in characters (one byte), then UCS-2 text.</summary>
    Public Sub WriteBVarChar(value As String)
        If value.Length > 255 Then value = value.Substring(0, 255)
        WriteByte(value.Length)
        WriteUnicode(value)
    End Sub

    ''' <summary>US_VARCHAR: a length in characters (two bytes), then UCS-2 text.</summary>
    Public Sub WriteUsVarChar(value As String)
        If value.Length > 65535 Then value = value.Substring(0, 65535)
        WriteUInt16(value.Length)
        WriteUnicode(value)
    End Sub

    ''' <summary>A token with a two-byte length before its body.</summary>
    Public Sub WriteToken(token As Integer, body As TdsWriter)
        Dim bytes = body.ToArray()
        WriteByte(token)
        WriteUInt16(bytes.Length)
        WriteBytes(bytes)
    End Sub

    Public Sub Append(other As TdsWriter)
        WriteBytes(other.ToArray())
    End Sub

End Class
