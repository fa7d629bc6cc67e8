' STAND-IN for Microsoft SQL Server, which cannot be had here, for the program's SQL Server mode
' (t_path.conexion = 2: SqlClient on BDEXP). A console program, run with mono:
'   mono SqlServerStub.exe --port 14330 --user sa --password secret --data <folder>
' It listens on 127.0.0.1 and answers System.Data.SqlClient in the part of TDS that the program uses:
' pre-login without encryption, login with the one user and password it was started with (others are
' refused with "Login failed", as SQL Server does), SQL batches and sp_executesql calls (the
' parameterised commands), and the begin, commit and rollback of a local transaction. Each database
' (Initial Catalog) is the SQLite file <folder>/<name>.db, made from the project's schema script:
' sqlite3 <folder>/Inventario.db < src/db/Inventario.sql.
' Statements run there through Mono.Data.Sqlite, @name parameters bound by name; the answer is the
' result set's columns and rows, the affected row count, or the error. With --port 0 a free port is
' taken. The first line written to standard output says where it listens.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Data.Sqlite

Module Program
    Public User As String = "sa"
    Public Password As String = ""
    Public DataFolder As String = "."

    Function Main(ByVal args As String()) As Integer
        Dim port As Integer = 1433
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = Integer.Parse(args(i + 1))
                Case "--user" : User = args(i + 1)
                Case "--password" : Password = args(i + 1)
                Case "--data" : DataFolder = args(i + 1)
                Case Else
                    Console.Error.WriteLine("usage: SqlServerStub.exe --port N --user U --password P --data FOLDER")
                    Return 2
            End Select
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Listening on 127.0.0.1," & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Console.Out.Flush()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New Session(client)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

    ''' <summary>The SQLite file of a database name.</summary>
    Public Function DatabasePath(ByVal name As String) As String
        Return Path.Combine(DataFolder, name & ".db")
    End Function
End Module

''' <summary>One client connection: reads its messages and answers each.</summary>
Public Class Session
    Private Const PacketSize As Integer = 4096
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private database As String = ""
    Private packetId As Integer
    ''' <summary>While the client holds a transaction: the database's connection, in that transaction.</summary>
    Private transaction As SqliteConnection

    Public Sub New(ByVal client As TcpClient)
        Me.client = client
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : If Not Login(message) Then Exit Do
                    Case &H1, &H3
                        If database = "" Then Exit Do
                        Send(If(type = &H1, Batch(message), Rpc(message)))
                    Case &HE
                        If database = "" Then Exit Do
                        Send(TransactionRequest(message))
                    Case &H6 ' attention (cancel): nothing is running, so acknowledge at once
                        Dim w As New TdsWriter
                        Tokens.Done(w, &HFD, Tokens.DoneAttention, 0, 0)
                        Send(w.ToArray())
                    Case Else : Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            ' A transaction still open when the client goes is rolled back, as SQL Server does.
            If transaction IsNot Nothing Then transaction.Dispose()
            client.Close()
        End Try
    End Sub

    ''' <summary>The data of one message (its packets up to the one marked last), or Nothing at end of stream.</summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream
        Do
            Dim header As Byte() = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim part As Byte() = ReadExactly(header(2) * 256 + header(3) - 8)
            If part Is Nothing Then Return Nothing
            body.Write(part, 0, part.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(result, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return result
    End Function

    ''' <summary>Sends a response (packet type 4) cut into packets of PacketSize.</summary>
    Private Sub Send(ByVal data As Byte())
        Dim offset As Integer = 0
        Do
            Dim count As Integer = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last As Boolean = offset + count >= data.Length
            Dim packet(count + 7) As Byte
            packet(0) = 4
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((count + 8) >> 8)
            packet(3) = CByte((count + 8) And &HFF)
            packet(5) = 51
            packetId = (packetId + 1) Mod 256
            packet(6) = CByte(packetId)
            Array.Copy(data, offset, packet, 8, count)
            stream.Write(packet, 0, packet.Length)
            offset += count
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>Pre-login answer: server version, no encryption, default instance, no MARS.</summary>
    Private Sub PreLogin()
        Dim options As Byte()() = {
            New Byte() {0, 11, 0, 8, 52, 0, 0},   ' VERSION 11.0.2100.0
            New Byte() {1, 2},                      ' ENCRYPTION: ENCRYPT_NOT_SUP
            New Byte() {2, 0},                      ' INSTOPT: the instance matches
            New Byte() {4, 0}}                      ' MARS: off
        Dim w As New TdsWriter
        Dim offset As Integer = options.Length * 5 + 1
        For Each opt As Byte() In options
            w.WriteByte(opt(0))
            w.WriteByte(offset >> 8) : w.WriteByte(offset)
            w.WriteByte((opt.Length - 1) >> 8) : w.WriteByte(opt.Length - 1)
            offset += opt.Length - 1
        Next
        w.WriteByte(&HFF)
        For Each opt As Byte() In options
            w.Buffer.Write(opt, 1, opt.Length - 1)
        Next
        Send(w.ToArray())
    End Sub

    ''' <summary>LOGIN7: checks the user, the password and the database; True when the session may go on.</summary>
    Private Function Login(ByVal message As Byte()) As Boolean
        Dim r As New TdsReader(message)
        Dim version As UInteger = BitConverter.ToUInt32(message, 4)
        Dim userName As String = r.TextAt(40)
        Dim scrambled As Byte() = r.BytesAt(44)
        ' The password is sent with each byte's halves swapped and then XORed with &HA5.
        For i As Integer = 0 To scrambled.Length - 1
            Dim b As Integer = scrambled(i) Xor &HA5
            scrambled(i) = CByte(((b << 4) And &HF0) Or (b >> 4))
        Next
        Dim pass As String = Text.Encoding.Unicode.GetString(scrambled)
        Dim name As String = r.TextAt(68)
        If name = "" Then name = "master"

        Dim w As New TdsWriter
        If userName <> Program.User OrElse pass <> Program.Password Then
            Tokens.ErrorToken(w, 18456, 1, 14, "Login failed for user '" & userName & "'.")
            Tokens.Done(w, &HFD, Tokens.DoneError, 0, 0)
            Send(w.ToArray())
            Return False
        End If
        If Not File.Exists(DatabasePath(name)) Then
            Tokens.ErrorToken(w, 4060, 1, 11, "Cannot open database """ & name & """ requested by the login. The login failed.")
            Tokens.ErrorToken(w, 18456, 1, 14, "Login failed for user '" & userName & "'.")
            Tokens.Done(w, &HFD, Tokens.DoneError, 0, 0)
            Send(w.ToArray())
            Return False
        End If
        database = name

        Dim env As New TdsWriter ' ENVCHANGE 1: database
        env.WriteByte(1) : env.WriteBVarChar(name) : env.WriteBVarChar("master")
        w.WriteToken(&HE3, env)
        env = New TdsWriter ' ENVCHANGE 7: collation SQL_Latin1_General_CP1_CI_AS
        env.WriteByte(7) : env.WriteByte(5) : env.WriteBytes(New Byte() {&H9, &H4, &HD0, 0, &H34}) : env.WriteByte(0)
        w.WriteToken(&HE3, env)
        Dim ack As New TdsWriter ' LOGINACK: the client's TDS version (high byte first), program name and version
        ack.WriteByte(1)
        ack.WriteByte(CInt(version >> 24)) : ack.WriteByte(CInt((version >> 16) And &HFF))
        ack.WriteByte(CInt((version >> 8) And &HFF)) : ack.WriteByte(CInt(version And &HFF))
        ack.WriteBVarChar("Microsoft SQL Server")
        ack.WriteBytes(New Byte() {11, 0, 8, 52})
        w.WriteToken(&HAD, ack)
        env = New TdsWriter ' ENVCHANGE 4: packet size
        env.WriteByte(4) : env.WriteBVarChar(CStr(PacketSize)) : env.WriteBVarChar(CStr(PacketSize))
        w.WriteToken(&HE3, env)
        If (message(27) And &H10) <> 0 Then
            w.WriteByte(&HAE) : w.WriteByte(&HFF) ' FEATUREEXTACK: no optional feature taken
        End If
        Tokens.Done(w, &HFD, 0, 0, 0)
        Send(w.ToArray())
        Return True
    End Function

    ''' <summary>SQL batch: the headers, then the text.</summary>
    Private Function Batch(ByVal message As Byte()) As Byte()
        Dim r As New TdsReader(message)
        r.Position = r.ReadInt() ' ALL_HEADERS: its total length comes first
        Return Runner.Execute(DatabasePath(database), r.ReadChars(r.Remaining \ 2), New List(Of KeyValuePair(Of String, Object)), False, transaction)
    End Function

    ''' <summary>RPC: only sp_executesql (statement, declarations, then the named values).</summary>
    Private Function Rpc(ByVal message As Byte()) As Byte()
        Dim r As New TdsReader(message)
        r.Position = r.ReadInt()
        Dim nameLength As Integer = r.ReadUShort()
        Dim proc As String
        If nameLength = &HFFFF Then
            Dim id As Integer = r.ReadUShort()
            proc = If(id = 10, "sp_executesql", "#" & id)
        Else
            proc = r.ReadChars(nameLength)
        End If
        r.ReadUShort() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            While r.Remaining > 0
                Dim name As String = r.ReadBVarChar()
                r.ReadByte() ' status flags
                values.Add(New KeyValuePair(Of String, Object)(name, r.ReadParamValue()))
            End While
        Catch ex As NotSupportedException
            Return Tokens.Failure(ex.Message, 50000, True)
        End Try
        If Not String.Equals(proc, "sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            Return Tokens.Failure("Could not find stored procedure '" & proc & "'.", 2812, True)
        End If
        Return Runner.Execute(DatabasePath(database), CStr(values(0).Value), values.Skip(2).ToList(), True, transaction)
    End Function

    ''' <summary>Transaction manager request: begin (5), commit (7) or rollback (8) of the one local
    ''' transaction, answered with its ENVCHANGE (8, 9 or 10) carrying the transaction's descriptor.</summary>
    Private Function TransactionRequest(ByVal message As Byte()) As Byte()
        Dim r As New TdsReader(message)
        r.Position = r.ReadInt()
        Dim request As Integer = r.ReadUShort()
        Dim env As New TdsWriter
        If request = 5 Then
            transaction = New SqliteConnection("Data Source=" & DatabasePath(database) & ";Version=3")
            transaction.Open()
            Using cmd As New SqliteCommand("BEGIN", transaction)
                cmd.ExecuteNonQuery()
            End Using
            env.WriteByte(8) : env.WriteByte(8) : env.WriteLong(1) : env.WriteByte(0)
        ElseIf (request = 7 OrElse request = 8) AndAlso transaction IsNot Nothing Then
            Using cmd As New SqliteCommand(If(request = 7, "COMMIT", "ROLLBACK"), transaction)
                cmd.ExecuteNonQuery()
            End Using
            transaction.Dispose()
            transaction = Nothing
            env.WriteByte(If(request = 7, 9, 10)) : env.WriteByte(0) : env.WriteByte(8) : env.WriteLong(1)
        Else
            Return Tokens.Failure("The transaction request " & request & " is not supported.", 50000, False)
        End If
        Dim w As New TdsWriter
        w.WriteToken(&HE3, env)
        Tokens.Done(w, &HFD, 0, 0, 0)
        Return w.ToArray()
    End Function
End Class
