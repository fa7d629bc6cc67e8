' STAND-IN for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and
' which cannot be had off Windows. It is compiled as source into the program, so these types are
' used in place of System.Data's own. Only the members the program calls are here.
' A connection's Data Source is a SQLite file (backslashes are path separators), opened through
' Mono.Data.Sqlite; "?" markers bind by position and Jet's "Delete * from" runs as "Delete from".
Imports System.Data.Common
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        VarBinary = 204
    End Enum

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ''' <summary>The value of one key of the connection string, or "".</summary>
        Friend Function Part(ByVal name As String) As String
            For Each item As String In ConnectionString.Split(";"c)
                Dim eq As Integer = item.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(item.Substring(0, eq).Trim(), name, StringComparison.OrdinalIgnoreCase) Then
                    Return item.Substring(eq + 1).Trim()
                End If
            Next
            Return ""
        End Function

        Friend ReadOnly Property FilePath As String
            Get
                Return Part("Data Source").Replace("\"c, IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = FilePath
            ' Jet does not create a database that is missing.
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("Could not find file '" & path & "'.", path)
            Inner = New SqliteConnection("Data Source=" & path & ";Version=3")
            Inner.Open()
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            ' Unlike System.Data's OleDbConnection, which throws InvalidOperationException when a
            ' transaction is begun on a closed connection, this stub has no check of its own;
            ' before the first Open, Inner is Nothing and the call fails with a
            ' NullReferenceException.
            Return New OleDbTransaction With {.Inner = Inner.BeginTransaction()}
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    ''' <summary>A local transaction: the SQLite transaction of the connection's file.</summary>
    Public Class OleDbTransaction
        Friend Inner As SqliteTransaction

        Public Sub Commit()
            Inner.Commit()
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String = ""
        Public Property Value As Object
        Public Property OleDbType As OleDbType
        Public Property Size As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            ' Unlike System.Data's collection, which throws ArgumentNullException for a Nothing
            ' parameter, this stub's Add accepts and stores Nothing.
            MyBase.Add(parameter)
            Return parameter
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = name, .Value = value})
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String = ""
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>The command as SQLite runs it: positional markers become @p0, @p1, ...</summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim sql As New StringBuilder
            Dim quoted As Boolean = False
            Dim marker As Integer = 0
            For Each c As Char In CommandText
                If c = "'"c Then quoted = Not quoted
                If c = "?"c AndAlso Not quoted Then
                    sql.Append(" @p" & marker & " ")
                    marker += 1
                Else
                    sql.Append(c)
                End If
            Next
            Dim text As String = Regex.Replace(sql.ToString(), "^\s*delete\s+\*\s+from\b", "DELETE FROM", RegexOptions.IgnoreCase)
            Dim cmd As New SqliteCommand(text, Connection.Inner)
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Inner
            ' A marker beyond the parameter count is left without a value in this stub, whereas
            ' Jet refuses such a command with "No value given for one or more required
            ' parameters".
            For i As Integer = 0 To Math.Min(marker, Parameters.Count) - 1
                Dim value As Object = Parameters(i).Value
                ' A Value of Nothing is sent as DBNull here, whereas System.Data's OleDbCommand
                ' rejects it with an error that the parameter has no default value.
                cmd.Parameters.AddWithValue("@p" & i, If(value, DBNull.Value))
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteNonQuery requires an open and available Connection.")
            End If
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ExcelReader.IsExcel(SelectCommand.Connection) Then Return ExcelReader.Fill(SelectCommand, dataTable)
            Return Run(Function(a) a.Fill(dataTable))
        End Function

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            If ExcelReader.IsExcel(SelectCommand.Connection) Then Return ExcelReader.Fill(SelectCommand, dataSet)
            Return Run(Function(a) a.Fill(dataSet))
        End Function

        ''' <summary>Opens a closed connection for the fill and closes it again, as a data adapter does.</summary>
        Private Function Run(ByVal fill As Func(Of DbDataAdapter, Integer)) As Integer
            Dim conn As OleDbConnection = SelectCommand.Connection
            Dim opened As Boolean = conn.State <> ConnectionState.Open
            If opened Then conn.Open()
            Try
                Using cmd As SqliteCommand = SelectCommand.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                    Return fill(adapter)
                End Using
            Finally
                If opened Then conn.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
