' STAND-IN for Microsoft SQL Server (see SqlServerStub.vb): runs a statement on the database's SQLite
' file and writes the answer as TDS tokens (COLMETADATA, ROW, DONE / DONEINPROC, RETURNSTATUS,
' DONEPROC, ERROR).
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Module Tokens
    Public Const DoneMore As Integer = &H1
    Public Const DoneError As Integer = &H2
    Public Const DoneCount As Integer = &H10
    Public Const DoneAttention As Integer = &H20

    ''' <summary>DONE (&HFD), DONEPROC (&HFE) or DONEINPROC (&HFF).</summary>
    Public Sub Done(ByVal w As TdsWriter, ByVal token As Integer, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        w.WriteByte(token)
        w.WriteUShort(status)
        w.WriteUShort(command)
        w.WriteLong(count)
    End Sub

    Public Sub ErrorToken(ByVal w As TdsWriter, ByVal number As Integer, ByVal state As Integer, ByVal severity As Integer, ByVal message As String)
        Dim body As New TdsWriter
        body.WriteInt(number)
        body.WriteByte(state)
        body.WriteByte(severity)
        body.WriteUsVarChar(message)
        body.WriteBVarChar("SQLSERVERSTUB")
        body.WriteBVarChar("")
        body.WriteInt(1)
        w.WriteToken(&HAA, body)
    End Sub

    ''' <summary>A whole answer that reports one error.</summary>
    Public Function Failure(ByVal message As String, ByVal number As Integer, ByVal rpc As Boolean) As Byte()
        Dim w As New TdsWriter
        ErrorToken(w, number, 1, 16, message)
        Done(w, If(rpc, &HFE, &HFD), DoneError, 0, 0)
        Return w.ToArray()
    End Function
End Module

Module Runner
    Private Const SelectCommand As Integer = &HC1

    ''' <summary>Runs sql with its named values, on the open connection of a transaction if one is
    ''' given, else on the file at path; the answer's tokens.</summary>
    Public Function Execute(ByVal path As String, ByVal sql As String, ByVal values As List(Of KeyValuePair(Of String, Object)), ByVal rpc As Boolean, ByVal transaction As SqliteConnection) As Byte()
        Dim w As New TdsWriter
        Dim affected As Integer
        Try
            Using conn As New SqliteConnection("Data Source=" & path & ";Version=3")
                If transaction Is Nothing Then conn.Open()
                Using cmd As New SqliteCommand(BindNames(sql, values), If(transaction, conn))
                    For i As Integer = 0 To values.Count - 1
                        cmd.Parameters.AddWithValue("@p" & i, values(i).Value)
                    Next
                    Using reader As SqliteDataReader = cmd.ExecuteReader()
                        Do
                            If reader.FieldCount > 0 Then
                                Dim rows As Integer = WriteResult(w, reader)
                                Done(w, If(rpc, &HFF, &HFD), DoneMore Or DoneCount, SelectCommand, rows)
                            End If
                        Loop While reader.NextResult()
                        affected = reader.RecordsAffected
                    End Using
                End Using
            End Using
        Catch ex As SqliteException
            ' Every SQLite error becomes number 50000, state 1 and severity 16 here, while SQL
            ' Server sends the number of the actual error; the rows already written to w for
            ' earlier statements are also dropped, whereas SQL Server still delivers result sets
            ' produced before the failing statement.
            Return Failure(ex.Message.Replace(Environment.NewLine, " "), 50000, rpc)
        Catch ex As ArgumentException
            Return Failure(ex.Message, 137, rpc)
        End Try

        Dim command As Integer = StatementCommand(sql)
        Dim countStatus As Integer = If(command = SelectCommand, 0, DoneCount)
        If rpc Then
            If command <> SelectCommand Then Done(w, &HFF, DoneMore Or DoneCount, command, Math.Max(affected, 0))
            w.WriteByte(&H79) : w.WriteInt(0) ' RETURNSTATUS 0
            Done(w, &HFE, 0, 0, 0)
        Else
            Done(w, &HFD, countStatus, command, If(countStatus = 0, 0, Math.Max(affected, 0)))
        End If
        Return w.ToArray()
    End Function

    ''' <summary>The TDS command code of a statement's first keyword (SELECT, INSERT, DELETE, UPDATE).</summary>
    Private Function StatementCommand(ByVal sql As String) As Integer
        Select Case Regex.Match(sql, "^\s*(\w+)").Groups(1).Value.ToUpperInvariant()
            Case "SELECT" : Return SelectCommand
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

    ''' <summary>Replaces each @name outside quotes with @pN, N being its value's place (names ignore case,
    ''' as in SQL Server). An undeclared name is refused as SQL Server does.</summary>
    Private Function BindNames(ByVal sql As String, ByVal values As List(Of KeyValuePair(Of String, Object))) As String
        Dim result As New StringBuilder
        Dim quote As Char = Nothing
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If quote <> Nothing Then
                If c = quote Then quote = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                quote = c
            ElseIf c = "["c Then
                quote = "]"c
            ElseIf c = "@"c Then
                Dim m As Match = Regex.Match(sql.Substring(i), "^@[\w@#$]+")
                Dim index As Integer = values.FindIndex(Function(v) String.Equals(v.Key.TrimStart("@"c), m.Value.Substring(1), StringComparison.OrdinalIgnoreCase))
                If index < 0 Then Throw New ArgumentException("Must declare the scalar variable """ & m.Value & """.")
                result.Append("@p" & index)
                i += m.Length
                Continue While
            End If
            result.Append(c)
            i += 1
        End While
        Return result.ToString()
    End Function

    Private Enum Kind
        Int
        BigInt
        Dec
        Float
        Text
        LongText
        Binary
    End Enum

    ''' <summary>COLMETADATA and one ROW per row; returns the row count.</summary>
    Private Function WriteResult(ByVal w As TdsWriter, ByVal reader As SqliteDataReader) As Integer
        Dim count As Integer = reader.FieldCount
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim row(count - 1) As Object
            For i As Integer = 0 To count - 1
                Try
                    row(i) = reader.GetValue(i)
                Catch ex As FormatException ' a value that does not fit its column's declared type
                    row(i) = reader.GetString(i)
                End Try
            Next
            rows.Add(row)
        End While

        w.WriteByte(&H81)
        w.WriteUShort(count)
        Dim kinds(count - 1) As Kind
        Dim precision(count - 1) As Integer, scale(count - 1) As Integer
        For i As Integer = 0 To count - 1
            kinds(i) = ColumnKind(reader.GetDataTypeName(i), rows, i, precision(i), scale(i))
            w.WriteInt(0) ' user type
            w.WriteUShort(1) ' nullable
            Select Case kinds(i)
                Case Kind.Int, Kind.BigInt
                    w.WriteByte(&H26) : w.WriteByte(If(kinds(i) = Kind.Int, 4, 8))
                Case Kind.Dec
                    w.WriteByte(&H6A) : w.WriteByte(1 + MagnitudeLength(precision(i))) : w.WriteByte(precision(i)) : w.WriteByte(scale(i))
                Case Kind.Float
                    w.WriteByte(&H6D) : w.WriteByte(8)
                Case Kind.Text, Kind.LongText
                    w.WriteByte(&HE7) : w.WriteUShort(If(kinds(i) = Kind.Text, 8000, &HFFFF))
                    w.WriteBytes(New Byte() {&H9, &H4, &HD0, 0, &H34})
                Case Kind.Binary
                    w.WriteByte(&HA5) : w.WriteUShort(&HFFFF)
            End Select
            w.WriteBVarChar(reader.GetName(i))
        Next

        For Each row As Object() In rows
            w.WriteByte(&HD1)
            For i As Integer = 0 To count - 1
                WriteValue(w, kinds(i), precision(i), scale(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    ''' <summary>The column's TDS type: from its declared SQLite type when every value fits it, else from the values.</summary>
    Private Function ColumnKind(ByVal declared As String, ByVal rows As List(Of Object()), ByVal i As Integer, ByRef precision As Integer, ByRef scale As Integer) As Kind
        declared = If(declared, "").ToUpperInvariant()
        Dim present As List(Of Object) = rows.Select(Function(r) r(i)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
        Dim allWhole As Boolean = present.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer)
        Dim allNumbers As Boolean = present.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal)
        Dim untyped As Boolean = declared = "" AndAlso present.Count > 0

        If present.All(Function(v) TypeOf v Is Byte()) AndAlso (present.Count > 0 OrElse declared.Contains("BLOB")) Then Return Kind.Binary
        If allNumbers AndAlso (declared.Contains("DEC") OrElse declared.Contains("NUM") OrElse declared.Contains("MONEY")) Then
            Dim m As Match = Regex.Match(declared, "\((\d+)\s*(?:,\s*(\d+))?\)")
            precision = If(m.Success, Integer.Parse(m.Groups(1).Value), 18)
            scale = If(m.Groups(2).Success, Integer.Parse(m.Groups(2).Value), 0)
            Dim limit As Decimal = CDec(Math.Pow(10, Math.Min(precision - scale, 28)))
            ' A value too wide for the declared precision, which a SQL Server decimal column could
            ' not hold, makes this stub widen the column's precision to 38 instead of failing.
            If present.Any(Function(v) Math.Abs(Convert.ToDecimal(v)) >= limit) Then precision = 38
            Return Kind.Dec
        End If
        If allWhole AndAlso (declared.Contains("INT") OrElse untyped) Then
            If present.All(Function(v) Convert.ToInt64(v) >= Integer.MinValue AndAlso Convert.ToInt64(v) <= Integer.MaxValue) Then Return Kind.Int
            Return Kind.BigInt
        End If
        If allNumbers AndAlso (declared.Contains("REAL") OrElse declared.Contains("FLOA") OrElse declared.Contains("DOUB") OrElse untyped) Then Return Kind.Float
        If present.Any(Function(v) AsText(v).Length > 4000) Then Return Kind.LongText
        Return Kind.Text
    End Function

    Private Function MagnitudeLength(ByVal precision As Integer) As Integer
        If precision <= 9 Then Return 4
        If precision <= 19 Then Return 8
        If precision <= 28 Then Return 12
        Return 16
    End Function

    Private Function AsText(ByVal value As Object) As String
        If TypeOf value Is DateTime Then Return CType(value, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        If TypeOf value Is Byte() Then Return Encoding.UTF8.GetString(CType(value, Byte()))
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    Private Sub WriteValue(ByVal w As TdsWriter, ByVal k As Kind, ByVal precision As Integer, ByVal scale As Integer, ByVal value As Object)
        Dim isNull As Boolean = TypeOf value Is DBNull
        Select Case k
            Case Kind.Int
                If isNull Then
                    w.WriteByte(0)
                Else
                    w.WriteByte(4)
                    w.WriteInt(Convert.ToInt32(value))
                End If
            Case Kind.BigInt
                If isNull Then
                    w.WriteByte(0)
                Else
                    w.WriteByte(8)
                    w.WriteLong(Convert.ToInt64(value))
                End If
            Case Kind.Float
                If isNull Then
                    w.WriteByte(0)
                Else
                    w.WriteByte(8)
                    w.WriteBytes(BitConverter.GetBytes(Convert.ToDouble(value)))
                End If
            Case Kind.Dec
                If isNull Then
                    w.WriteByte(0)
                Else
                    ' Sign byte (1 = positive), then the value times 10^scale as an unsigned integer.
                    Dim d As Decimal = Math.Round(Convert.ToDecimal(value), scale, MidpointRounding.AwayFromZero)
                    Dim whole As Decimal = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, scale)))
                    Dim bits As Integer() = Decimal.GetBits(whole)
                    Dim length As Integer = MagnitudeLength(precision)
                    w.WriteByte(1 + length)
                    w.WriteByte(If(d < 0, 0, 1))
                    For part As Integer = 0 To length \ 4 - 1
                        w.WriteInt(If(part < 3, bits(part), 0))
                    Next
                End If
            Case Kind.Text
                If isNull Then
                    w.WriteUShort(&HFFFF)
                Else
                    Dim bytes As Byte() = Encoding.Unicode.GetBytes(AsText(value))
                    w.WriteUShort(bytes.Length) : w.WriteBytes(bytes)
                End If
            Case Kind.LongText
                If isNull Then
                    w.WriteLong(-1)
                Else
                    w.WritePlp(Encoding.Unicode.GetBytes(AsText(value)))
                End If
            Case Kind.Binary
                If isNull Then
                    w.WriteLong(-1)
                Else
                    w.WritePlp(CType(value, Byte()))
                End If
        End Select
    End Sub
End Module
