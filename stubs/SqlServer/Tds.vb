' Stand-in for SQL Server (see Program.vb): the TDS messages it reads and writes.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' One TDS connection: reads whole messages (packets joined up to the end-of-message flag) and
''' writes replies split into packets.
''' </summary>
Public Class TdsStream
    ''' <summary>
    ''' Each server-sent packet here carries 0 in the two SPID bytes (header bytes 4 and 5); SQL
    ''' Server puts the session's process ID there.
    ''' </summary>
    Private ReadOnly _stream As NetworkStream
    Public PacketSize As Integer = 4096

    Public Sub New(stream As NetworkStream)
        _stream = stream
    End Sub

    Private Sub ReadExactly(buffer As Byte(), count As Integer)
        Dim offset = 0
        While offset < count
            Dim read = _stream.Read(buffer, offset, count - offset)
            If read = 0 Then Throw New EndOfStreamException()
            offset += read
        End While
    End Sub

    ''' <summary>The next message's type and payload; Nothing when the client has gone.</summary>
    Public Function ReadMessage(ByRef type As Byte) As Byte()
        Dim payload As New MemoryStream
        Dim header(7) As Byte
        Do
            Try
                ReadExactly(header, 8)
            Catch ex As Exception When TypeOf ex Is EndOfStreamException OrElse TypeOf ex Is IOException
                Return Nothing
            End Try
            type = header(0)
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim body(length - 9) As Byte
            ReadExactly(body, length - 8)
            payload.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return payload.ToArray()
        Loop
    End Function

    Public Sub WriteMessage(type As Byte, data As Byte())
        Dim offset = 0, packet As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + size >= data.Length
            Dim header As Byte() = {type, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packet, 0}
            _stream.Write(header, 0, 8)
            _stream.Write(data, offset, size)
            offset += size
            packet = CByte((packet + 1) And &HFF)
            If last Then Exit Do
        Loop
        _stream.Flush()
    End Sub
End Class

''' <summary>Builds the tokens of a reply.</summary>
Public Class TdsWriter
    Inherits BinaryWriter

    Public Sub New()
        MyBase.New(New MemoryStream, Encoding.Unicode)
    End Sub

    Public Function ToArray() As Byte()
        Flush()
        Return CType(BaseStream, MemoryStream).ToArray()
    End Function

    ''' <summary>B_VARCHAR: a length byte and UCS-2 text.</summary>
    Public Sub WriteBVarChar(text As String)
        Write(CByte(text.Length))
        Write(Encoding.Unicode.GetBytes(text))
    End Sub

    ''' <summary>US_VARCHAR: a two-byte length and UCS-2 text.</summary>
    Public Sub WriteUsVarChar(text As String)
        Write(CUShort(text.Length))
        Write(Encoding.Unicode.GetBytes(text))
    End Sub

    ''' <summary>A token with a two-byte length before its body.</summary>
    Public Sub WriteToken(token As Byte, body As Action(Of TdsWriter))
        Dim inner As New TdsWriter
        body(inner)
        Dim bytes = inner.ToArray()
        Write(token)
        Write(CUShort(bytes.Length))
        Write(bytes)
    End Sub

    Public Sub WriteEnvChange(type As Byte, newValue As String, oldValue As String)
        WriteToken(&HE3, Sub(w)
                             w.Write(type)
                             w.WriteBVarChar(newValue)
                             w.WriteBVarChar(oldValue)
                         End Sub)
    End Sub

    ''' <summary>DONE, DONEPROC or DONEINPROC; a count after a SELECT (0xC1) is rows read, else rows changed.</summary>
    Public Sub WriteDone(token As Byte, status As UShort, rowCount As Long, Optional command As UShort = 0)
        Write(token)
        Write(status)
        Write(command)
        Write(rowCount)
    End Sub

    Public Sub WriteError(number As Integer, message As String, severity As Byte)
        WriteToken(&HAA, Sub(w)
                             w.Write(number)
                             w.Write(CByte(1))
                             w.Write(severity)
                             w.WriteUsVarChar(message)
                             ' The server name is always "SqlServerStandIn", the procedure name is
                             ' empty, and the state byte and line number are always 1; SQL Server
                             ' reports its own name, procedure, state and the line that failed.
                             w.WriteBVarChar("SqlServerStandIn")
                             w.WriteBVarChar("")
                             w.Write(1)
                         End Sub)
    End Sub
End Class

''' <summary>Reads the values of an RPC's parameters.</summary>
Public Class TdsReader
    Inherits BinaryReader

    Public Sub New(data As Byte())
        MyBase.New(New MemoryStream(data), Encoding.Unicode)
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return BaseStream.Position >= BaseStream.Length
        End Get
    End Property

    Public Function ReadUnicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(chars * 2))
    End Function

    ''' <summary>Skips the ALL_HEADERS block that starts batches and RPCs.</summary>
    Public Sub SkipAllHeaders()
        Dim total = ReadInt32()
        BaseStream.Position += total - 4
    End Sub

    ''' <summary>One parameter: its name and its value as a .NET value (DBNull for NULL).</summary>
    Public Function ReadParameter(ByRef name As String) As Object
        name = ReadUnicode(ReadByte())
        ' The status byte, which in TDS marks output parameters, is read and dropped.
        ReadByte() ' status flags
        Dim type = ReadByte()
        Select Case type
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD ' n/varchar, n/char, varbinary, binary
                Dim maxLength = ReadUInt16()
                If type <> &HA5 AndAlso type <> &HAD Then ReadBytes(5) ' collation
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = ReadPlp()
                Else
                    Dim length = ReadUInt16()
                    If length = &HFFFF Then Return DBNull.Value
                    bytes = ReadBytes(length)
                End If
                If bytes Is Nothing Then Return DBNull.Value
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(bytes)
                ' The five collation bytes skipped above are ignored, so char and varchar are
                ' always decoded as Latin-1; SQL Server decodes them with the code page of the
                ' sent collation.
                If type = &HA7 OrElse type = &HAF Then Return Encoding.Latin1.GetString(bytes)
                Return bytes
            Case &H23, &H63, &H22 ' text, ntext, image
                ReadInt32()
                If type <> &H22 Then ReadBytes(5) ' collation
                Dim length = ReadInt32()
                If length = -1 Then Return DBNull.Value
                Dim bytes = ReadBytes(length)
                If type = &H63 Then Return Encoding.Unicode.GetString(bytes)
                If type = &H23 Then Return Encoding.Latin1.GetString(bytes)
                Return bytes
            Case &H26 ' INTN
                ReadByte()
                Select Case ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CLng(ReadByte())
                    Case 2 : Return CLng(ReadInt16())
                    Case 4 : Return CLng(ReadInt32())
                    Case Else : Return ReadInt64()
                End Select
            Case &H68 ' BITN
                ReadByte()
                If ReadByte() = 0 Then Return DBNull.Value
                Return CLng(ReadByte())
            Case &H6D ' FLTN
                ReadByte()
                Select Case ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return CDbl(ReadSingle())
                    Case Else : Return ReadDouble()
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                ReadByte()
                ReadByte()
                Dim scale = ReadByte()
                Dim length = ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = ReadByte() = 1
                Dim magnitude = New Numerics.BigInteger(ReadBytes(length - 1).Concat({CByte(0)}).ToArray())
                Dim value = CDec(magnitude) / CDec(Math.Pow(10, scale))
                Return If(positive, value, -value)
            Case &H6E ' MONEYN
                ReadByte()
                Select Case ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return ReadInt32() / 10000D
                    Case Else
                        Dim high = CLng(ReadInt32()), low = CLng(ReadUInt32())
                        Return ((high << 32) Or low) / 10000D
                End Select
            Case &H6F ' DATETIMN
                ReadByte()
                Select Case ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4
                        Dim days = ReadUInt16(), minutes = ReadUInt16()
                        Return New Date(1900, 1, 1).AddDays(days).AddMinutes(minutes)
                    Case Else
                        Dim days = ReadInt32(), ticks = ReadUInt32()
                        Return New Date(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0))
                End Select
            Case Else
                ' Any type outside the cases above, such as uniqueidentifier, date, time or
                ' datetime2, fails the whole RPC here; SQL Server accepts those types.
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not served.")
        End Select
    End Function

    Private Function ReadPlp() As Byte()
        Dim total = ReadUInt64()
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk = ReadInt32()
            If chunk = 0 Then Exit Do
            data.Write(ReadBytes(chunk), 0, chunk)
        Loop
        Return data.ToArray()
    End Function
End Class
