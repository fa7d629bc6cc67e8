' STAND-IN for Microsoft SQL Server (see SqlServerStub.vb): reading and writing the TDS data that
' the program's SqlClient sends and expects. Integers are little-endian unless noted; text is UCS-2.
Imports System.IO
Imports System.Text

''' <summary>Reads a request message (all its packets joined, headers removed).</summary>
Public Class TdsReader
    Private ReadOnly data As Byte()
    Public Position As Integer

    Public Sub New(ByVal data As Byte())
        Me.data = data
    End Sub

    Public ReadOnly Property Remaining As Integer
        Get
            Return data.Length - Position
        End Get
    End Property

    Public Function ReadByte() As Byte
        Position += 1
        Return data(Position - 1)
    End Function

    Public Function ReadBytes(ByVal count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Function ReadUShort() As Integer
        Position += 2
        Return BitConverter.ToUInt16(data, Position - 2)
    End Function

    Public Function ReadInt() As Integer
        Position += 4
        Return BitConverter.ToInt32(data, Position - 4)
    End Function

    Public Function ReadUInt() As UInteger
        Position += 4
        Return BitConverter.ToUInt32(data, Position - 4)
    End Function

    Public Function ReadLong() As Long
        Position += 8
        Return BitConverter.ToInt64(data, Position - 8)
    End Function

    Public Function ReadChars(ByVal count As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(count * 2))
    End Function

    ''' <summary>B_VARCHAR: a byte count of characters, then the characters.</summary>
    Public Function ReadBVarChar() As String
        Return ReadChars(ReadByte())
    End Function

    ''' <summary>Text at an offset/length pair of the login record (the record starts at 0).</summary>
    Public Function TextAt(ByVal offsetPos As Integer) As String
        Dim offset As Integer = BitConverter.ToUInt16(data, offsetPos)
        Dim length As Integer = BitConverter.ToUInt16(data, offsetPos + 2)
        Return Encoding.Unicode.GetString(data, offset, length * 2)
    End Function

    Public Function BytesAt(ByVal offsetPos As Integer) As Byte()
        Dim offset As Integer = BitConverter.ToUInt16(data, offsetPos)
        Dim length As Integer = BitConverter.ToUInt16(data, offsetPos + 2) * 2
        Dim result(length - 1) As Byte
        Array.Copy(data, offset, result, 0, length)
        Return result
    End Function

    ''' <summary>PLP data (varchar(max) and the like): total length, then chunks ending with a zero chunk.</summary>
    Public Function ReadPlp() As Byte()
        Dim total As Long = ReadLong()
        If total = -1 Then Return Nothing
        Dim buffer As New MemoryStream
        Do
            Dim chunk As Integer = ReadInt()
            If chunk = 0 Then Exit Do
            buffer.Write(ReadBytes(chunk), 0, chunk)
        Loop
        Return buffer.ToArray()
    End Function

    ''' <summary>An RPC parameter's TYPE_INFO and value, as the .NET value SQLite is given.</summary>
    Public Function ReadParamValue() As Object
        Dim type As Byte = ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN, BITN, FLTN, MONEYN, DATETIMN: max length, then length + data
                ReadByte()
                Dim length As Integer = ReadByte()
                If length = 0 Then Return DBNull.Value
                Return FixedValue(type, length)
            Case &H6A, &H6C ' DECIMALN, NUMERICN: max length, precision, scale, then length, sign, magnitude
                ReadByte() : ReadByte()
                Dim scale As Integer = ReadByte()
                Dim length As Integer = ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive As Boolean = ReadByte() = 1
                Dim magnitude As Byte() = ReadBytes(length - 1)
                Dim parts(3) As Integer
                For i As Integer = 0 To Math.Min(magnitude.Length \ 4, 3) - 1
                    parts(i) = BitConverter.ToInt32(magnitude, i * 4)
                Next
                Return New Decimal(parts(0), parts(1), parts(2), Not positive, CByte(scale))
            Case &HE7, &HEF, &HA5, &HAD ' NVARCHAR, NCHAR, BIGVARBINARY, BIGBINARY: max length (&HFFFF = PLP)
                Dim maxLength As Integer = ReadUShort()
                Dim unicode As Boolean = type = &HE7 OrElse type = &HEF
                If unicode Then ReadBytes(5) ' collation
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = ReadPlp()
                Else
                    Dim length As Integer = ReadUShort()
                    bytes = If(length = &HFFFF, Nothing, ReadBytes(length))
                End If
                If bytes Is Nothing Then Return DBNull.Value
                If unicode Then Return Encoding.Unicode.GetString(bytes)
                Return bytes
            Case &H22, &H63 ' IMAGE, NTEXT: max length, (collation), then 4-byte length + data
                ReadInt()
                If type = &H63 Then ReadBytes(5)
                Dim length As Integer = ReadInt()
                If length = -1 Then Return DBNull.Value
                Dim bytes As Byte() = ReadBytes(length)
                If type = &H63 Then Return Encoding.Unicode.GetString(bytes)
                Return bytes
            Case &H30, &H32, &H34, &H38, &H7F, &H3E, &H3D ' INT1, BIT, INT2, INT4, INT8, FLT8, DATETIME
                Return FixedValue(type, FixedLength(type))
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
        End Select
    End Function

    Private Shared Function FixedLength(ByVal type As Byte) As Integer
        Select Case type
            Case &H30, &H32 : Return 1
            Case &H34 : Return 2
            Case &H38 : Return 4
            Case Else : Return 8
        End Select
    End Function

    ''' <summary>A number, bit or datetime of the given length (the N types name their family).</summary>
    Private Function FixedValue(ByVal type As Byte, ByVal length As Integer) As Object
        Select Case type
            Case &H6D, &H3E ' float
                If length = 4 Then Return CDbl(BitConverter.ToSingle(ReadBytes(4), 0))
                Return BitConverter.ToDouble(ReadBytes(8), 0)
            Case &H6E ' money in ten-thousandths; the high half comes first
                If length = 4 Then Return ReadInt() / 10000D
                Dim high As Long = ReadInt()
                Return ((high << 32) Or ReadUInt()) / 10000D
            Case &H6F, &H3D ' datetime: days from 1900-01-01 and 1/300 s (smalldatetime: days and minutes)
                Dim base As New DateTime(1900, 1, 1)
                If length = 4 Then Return base.AddDays(ReadUShort()).AddMinutes(ReadUShort())
                Dim days As Integer = ReadInt()
                Return base.AddDays(days).AddMilliseconds(Math.Round(ReadUInt() * 10 / 3.0))
            Case &H68, &H32 ' bit
                Return ReadByte() <> 0
            Case Else ' integers
                Select Case length
                    Case 1 : Return CInt(ReadByte())
                    Case 2 : Return CInt(BitConverter.ToInt16(ReadBytes(2), 0))
                    Case 4 : Return ReadInt()
                    Case Else : Return ReadLong()
                End Select
        End Select
    End Function
End Class

''' <summary>Builds a response message (the tokens); Session cuts it into packets.</summary>
Public Class TdsWriter
    Public ReadOnly Buffer As New MemoryStream

    Public Sub WriteByte(ByVal value As Integer)
        Buffer.WriteByte(CByte(value And &HFF))
    End Sub

    Public Sub WriteBytes(ByVal value As Byte())
        Buffer.Write(value, 0, value.Length)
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

    ''' <summary>A token whose body is preceded by its 2-byte length (ENVCHANGE, LOGINACK, ERROR).</summary>
    Public Sub WriteToken(ByVal token As Integer, ByVal body As TdsWriter)
        WriteByte(token)
        WriteUShort(CInt(body.Buffer.Length))
        WriteBytes(body.Buffer.ToArray())
    End Sub

    Public Sub WritePlp(ByVal value As Byte())
        WriteLong(value.Length)
        If value.Length > 0 Then
            WriteInt(value.Length)
            WriteBytes(value)
        End If
        WriteInt(0)
    End Sub

    Public Function ToArray() As Byte()
        Return Buffer.ToArray()
    End Function
End Class
