Imports Mono.Data.Sqlite

''' <summary>The SQL Server stand-in (stubs/SqlServer) for one test class: user sa / secret, a free loopback port.</summary>
Public Class SqlServerStandIn
    Implements IDisposable

    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "sqlserverstub-" & Diagnostics.Process.GetCurrentProcess().Id)
    Public ReadOnly Port As String
    Private ReadOnly server As Diagnostics.Process

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServerStub.exe")
        server = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", """" & exe & """ --port 0 --user sa --password secret --data """ & Folder & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        Port = server.StandardOutput.ReadLine().Split(","c).Last()
    End Sub

    ''' <summary>Runs SQL on the stand-in's Inventario database; a query's rows come back.</summary>
    Public Function Sql(ByVal statement As String) As DataTable
        Dim dt As New DataTable
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "Inventario.db") & ";Version=3"), da As New SqliteDataAdapter(statement, conn)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>The program in SQL Server mode (t_path.conexion '2'): SqlClient on BDEXP, against the stand-in.</summary>
Public Class SqlServerTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly server As SqlServerStandIn

    Public Sub New(ByVal server As SqlServerStandIn)
        Me.server = server
    End Sub

    ''' <summary>
    ''' Fresh databases: DB.mdb's t_path points at the stand-in, whose Inventario database is made
    ''' from the project's script and knows this machine; then key is shown, as at start-up.
    ''' </summary>
    Private Sub Prepare(Optional ByVal pass As String = "secret", Optional ByVal ip As String = "127.0.0.1")
        Ui.FreshDatabases()
        IO.File.Delete(IO.Path.Combine(server.Folder, "Inventario.db"))
        server.Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db", "Inventario.sql")))
        Ui.Exec("UPDATE t_path SET conexion = '2', ip = '" & ip & "', port = '" & server.Port & "', base = 'Inventario', use1 = 'sa', pass = '" & pass & "' WHERE ID = '1'", "DB")
        Forms.key.Show()
        server.Sql("INSERT INTO t_maquinas (ID, Codigo, Nombre) VALUES (1, '" & strSN & "', 'Pruebas')")
    End Sub

    <Fact>
    Public Sub SignInThroughSqlServer()
        Ui.Run(Sub()
                   Prepare()
                   Ui.SignIn(fresh:=False)
                   Assert.Equal("2", TIPCON)
                   Assert.Equal(ConnectionState.Open, BDEXP.State)
                   Assert.Equal("Pruebas", MAQUINA)
                   Assert.Equal("admin", Usuario)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyConnectionFieldShowsMessageAndOpensRed()
        Ui.Run(Sub()
                   Prepare(ip:="")
                   Forms.key.Button4.PerformClick()
                   Assert.Contains("Hay campos vacios en la conexion SQL, favor de verificar su conexion", Ui.Messages)
                   Assert.True(Forms.RED.Visible)
                   Assert.False(Forms.RED.Button3.Visible)
                   Assert.True(Forms.key.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub RefusedLoginOpensRedWithButton3()
        Ui.Run(Sub()
                   Prepare(pass:="wrong")
                   Forms.key.Button4.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Login failed for user 'sa'."))
                   Assert.True(Forms.RED.Visible)
                   Assert.True(Forms.RED.Button3.Visible)
                   Assert.True(Forms.RED.RadioButton2.Checked)
                   Assert.Equal(server.Port, Forms.RED.TextBox3.Text)
                   Assert.True(Forms.key.Visible)
               End Sub)
    End Sub
End Class
