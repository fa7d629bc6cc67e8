' STAND-IN for the SQL Server Compact provider (System.Data.SqlServerCe), which is Windows-only and
' which no package registry serves. It is compiled as source into the program and holds only the
' members that src/ModTerminal.vb and the CajaExpressDataSet TableAdapters call.
' A terminal database (.sdf) is a SQLite file here (make one with stubs/SqlServerCe/terminal.sql),
' opened through Mono.Data.Sqlite. The connection string's Password is not used; "@name" markers
' bind by name. The types derive from System.Data.Common, so Fill and Update are the framework's.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private connString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            connString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return connString
            End Get
            Set(ByVal value As String)
                connString = value
            End Set
        End Property

        ''' <summary>The file named by the connection string's Data Source (backslashes are separators).</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each item As String In connString.Split(";"c)
                    Dim eq As Integer = item.IndexOf("="c)
                    If eq > 0 AndAlso String.Equals(item.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        Return item.Substring(eq + 1).Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
                    End If
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed text in this stub, whatever the file holds, unlike SQL Server Compact,
                ' which reports the full version of its engine.
                Return "3.5"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = DataSource
            ' SQL Server Compact does not create a database file that is missing.
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("The database file cannot be found. Check the path to the database. [ Data Source = " & path & " ]", path)
            Inner = New SqliteConnection("Data Source=" & path & ";Version=3")
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The Mono.Data.Sqlite transaction itself is returned, not a SqlCeTransaction, so code
        ''' that casts the result to SqlCeTransaction fails in this stub. Commands run in it only
        ''' because SQLite works on the one connection that holds it.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand With {.Connection = Me}
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        ''' <summary>
        ''' DbType, Size, Direction and the other settings are only stored. ToSqlite hands SQLite
        ''' nothing but ParameterName and Value, so no value is converted to its DbType, unlike the
        ''' real provider, and no output value comes back.
        ''' </summary>
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly list As New List(Of SqlCeParameter)

        Public Overloads Function Add(ByVal parameter As SqlCeParameter) As SqlCeParameter
            list.Add(parameter)
            Return parameter
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As SqlCeParameter
            Get
                Return list(index)
            End Get
            Set(ByVal value As SqlCeParameter)
                list(index) = value
            End Set
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            list.Add(CType(value, SqlCeParameter))
            Return list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            list.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return list.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(list, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return list.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return list(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return list(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return list.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            list.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            list.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            list(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            list(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly params As New SqlCeParameterCollection

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        ''' <summary>
        ''' CommandType is never read. A TableDirect command, which SQL Server Compact opens by
        ''' table name, is run here as the SQL text in CommandText.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Overrides Property DesignTimeVisible As Boolean
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows Property Connection As SqlCeConnection

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return params
            End Get
        End Property

        ''' <summary>The command as SQLite runs it, on the open connection, with every parameter bound by name.</summary>
        Private Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection.")
            End If
            Dim cmd As New SqliteCommand(CommandText, Connection.Inner)
            For Each p As SqlCeParameter In params
                cmd.Parameters.AddWithValue(p.ParameterName, If(p.Value, DBNull.Value))
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ''' <summary>
        ''' An empty body in this stub: nothing is compiled ahead, and each execution builds a new
        ''' SqliteCommand through ToSqlite.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub
    End Class

    ''' <summary>
    ''' Fill opens a closed connection for the call and closes it again; Update runs the Insert,
    ''' Update and Delete commands with values taken from each row's SourceColumn.
    ''' </summary>
    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
