' Stand-in for SQL Server, the back office database ZalleNo reaches through SqlClient. Not the
' real server: a TDS listener on 127.0.0.1 that logs in one SQL login or a Windows login (integrated
' security, its SSPI token taken as given), serves one database held in a SQLite file, runs the
' transactions that SqlTransaction asks for on it, and hands the SQL of batches and sp_executesql
' calls to SQLite (Microsoft.Data.Sqlite) after the few rewrites the project's SQL needs (Engine.vb).
' Usage: dotnet SqlServer.dll PORT USER PASSWORD DATABASE_FILE [SCRIPT.sql ...]
' The database's name is the file's name without extension; the scripts build it when the file
' does not exist yet.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program

    Private User, Password As String
    Private Database As Engine

    Sub Main(args As String())
        User = args(1)
        Password = args(2)
        Database = New Engine(args(3), args.Skip(4).ToArray())
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0) & ", database " & Database.Name)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim tds As New TdsStream(client.GetStream())
            Dim session As Engine.Session = Nothing
            Try
                Do
                    Dim type As Byte
                    Dim message = tds.ReadMessage(type)
                    If message Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 ' PRELOGIN
                            tds.WriteMessage(4, PreLoginReply())
                        Case &H10 ' LOGIN7
                            Dim reply As New TdsWriter
                            session = Login(message, reply, tds)
                            tds.WriteMessage(4, reply.ToArray())
                            If session Is Nothing Then Exit Do
                        Case &H1 ' SQL batch
                            Dim reader As New TdsReader(message)
                            reader.SkipAllHeaders()
                            Dim sql = reader.ReadUnicode(CInt((message.Length - reader.BaseStream.Position) \ 2))
                            tds.WriteMessage(4, session.Run(sql, New Dictionary(Of String, Object), False))
                        Case &H3 ' RPC
                            tds.WriteMessage(4, Rpc(message, session))
                        Case &HE ' transaction manager request
                            tds.WriteMessage(4, Transaction(message, session))
                        Case &H6 ' attention
                            Dim reply As New TdsWriter
                            reply.WriteDone(&HFD, &H20, 0)
                            tds.WriteMessage(4, reply.ToArray())
                        Case Else
                            Dim reply As New TdsWriter
                            reply.WriteError(40000, "Message type " & type & " is not served.", 16)
                            reply.WriteDone(&HFD, 2, 0)
                            tds.WriteMessage(4, reply.ToArray())
                    End Select
                Loop
            Catch ex As Exception
                Console.WriteLine("Connection closed: " & ex.Message)
            Finally
                If session IsNot Nothing Then session.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>Version, no encryption (so the login and all that follows travel in clear), no MARS.</summary>
    Private Function PreLoginReply() As Byte()
        Dim options As Byte()() = {New Byte() {16, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim reply As New List(Of Byte)
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            reply.AddRange({CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        reply.Add(&HFF)
        For Each optionData In options
            reply.AddRange(optionData)
        Next
        Return reply.ToArray()
    End Function

    Private Function Login(message As Byte(), reply As TdsWriter, tds As TdsStream) As Engine.Session
        Dim field = Function(position As Integer) As String
                        Dim offset = BitConverter.ToUInt16(message, position), length = BitConverter.ToUInt16(message, position + 2)
                        Return Encoding.Unicode.GetString(message, offset, length * 2)
                    End Function
        Dim userName = field(40)
        Dim passwordOffset = BitConverter.ToUInt16(message, 44), passwordLength = BitConverter.ToUInt16(message, 46)
        Dim passwordBytes = message.Skip(passwordOffset).Take(passwordLength * 2).Select(Function(b) CByte((((b Xor &HA5) And &HF) << 4) Or ((b Xor &HA5) >> 4))).ToArray()
        Dim requestedDatabase = field(68)
        ' Integrated security (fIntSecurity) with an SSPI token is a Windows login: no SQL login to check.
        Dim windowsLogin = (message(25) And &H80) <> 0 AndAlso BitConverter.ToUInt16(message, 80) > 0
        If Not windowsLogin AndAlso (userName <> User OrElse Encoding.Unicode.GetString(passwordBytes) <> Password) Then
            reply.WriteError(18456, "Login failed for user '" & userName & "'.", 14)
            reply.WriteDone(&HFD, 2, 0)
            Return Nothing
        End If
        If requestedDatabase <> "" AndAlso Not requestedDatabase.Equals(Database.Name, StringComparison.OrdinalIgnoreCase) AndAlso Not requestedDatabase.Equals("master", StringComparison.OrdinalIgnoreCase) Then
            reply.WriteError(4060, "Cannot open database """ & requestedDatabase & """ requested by the login. The login failed.", 11)
            reply.WriteDone(&HFD, 2, 0)
            Return Nothing
        End If
        tds.PacketSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(message, 8)))
        reply.WriteEnvChange(1, Database.Name, "master")
        reply.WriteToken(&HE3, Sub(w)
                                   w.Write(CByte(7))
                                   w.Write(CByte(5))
                                   w.Write(Engine.Collation)
                                   w.Write(CByte(0))
                               End Sub)
        reply.WriteEnvChange(2, "us_english", "")
        reply.WriteEnvChange(4, tds.PacketSize.ToString(), "4096")
        reply.WriteToken(&HAD, Sub(w)
                                   w.Write(CByte(1))
                                   w.Write(New Byte() {&H74, 0, 0, 4})
                                   w.WriteBVarChar("Microsoft SQL Server")
                                   w.Write(New Byte() {16, 0, 0, 0})
                               End Sub)
        If (message(27) And &H10) <> 0 Then
            reply.Write(CByte(&HAE))
            reply.Write(CByte(&HFF))
        End If
        reply.WriteDone(&HFD, 0, 0)
        Return Database.Open()
    End Function

    ''' <summary>
    ''' Begin (5), commit (7) or rollback (8) of the transaction that a SqlTransaction asks for, run on
    ''' the session's SQLite connection; the reply names the transaction by an 8-byte descriptor.
    ''' </summary>
    Private Function Transaction(message As Byte(), session As Engine.Session) As Byte()
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        Dim request = reader.ReadUInt16()
        Dim reply As New TdsWriter
        Dim descriptor = BitConverter.GetBytes(1L)
        Try
            session.Execute(If(request = 5, "BEGIN", If(request = 7, "COMMIT", "ROLLBACK")))
        Catch ex As Exception
            reply.WriteError(3902, ex.Message, 16)
            reply.WriteDone(&HFD, 2, 0)
            Return reply.ToArray()
        End Try
        reply.WriteToken(&HE3, Sub(w)
                                   w.Write(CByte(If(request = 5, 8, If(request = 7, 9, 10))))
                                   If request <> 5 Then w.Write(CByte(0))
                                   w.Write(CByte(8))
                                   w.Write(descriptor)
                                   If request = 5 Then w.Write(CByte(0))
                               End Sub)
        reply.WriteDone(&HFD, 0, 0)
        Return reply.ToArray()
    End Function

    ''' <summary>sp_executesql (procedure 10): the statement, its declarations, then the values.</summary>
    Private Function Rpc(message As Byte(), session As Engine.Session) As Byte()
        Dim reader As New TdsReader(message)
        reader.SkipAllHeaders()
        Dim nameLength = reader.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, "#" & reader.ReadUInt16(), reader.ReadUnicode(nameLength))
        reader.ReadUInt16() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While Not reader.AtEnd
            Dim name As String = Nothing
            Dim value = reader.ReadParameter(name)
            values.Add(New KeyValuePair(Of String, Object)(name, value))
        End While
        If procedure <> "#10" AndAlso procedure.ToLowerInvariant() <> "sp_executesql" Then
            Dim reply As New TdsWriter
            reply.WriteError(2812, "Could not find stored procedure '" & procedure & "'.", 16)
            reply.WriteDone(&HFE, 2, 0)
            Return reply.ToArray()
        End If
        Dim parameters = values.Skip(2).ToDictionary(Function(p) p.Key, Function(p) p.Value)
        Return session.Run(CStr(values(0).Value), parameters, True)
    End Function

End Module
