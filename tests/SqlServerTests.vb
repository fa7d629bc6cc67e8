Imports System.Reflection
Imports Mono.Data.Sqlite
Imports NPOI.HSSF.UserModel

''' <summary>The SQL Server stand-in (stubs/SqlServer) for one test class: user sa / secret, a free loopback port.</summary>
Public Class SqlServerStandIn
    Implements IDisposable

    ''' <summary>
    ''' The process ID in the folder name keeps concurrent runs apart. Through IClassFixture, one
    ''' instance, and so one folder and server process, serves every test in SqlServerTests.
    ''' </summary>
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "sqlserverstub-" & Diagnostics.Process.GetCurrentProcess().Id)
    Public ReadOnly Port As String
    Private ReadOnly server As Diagnostics.Process

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServerStub.exe")
        server = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", """" & exe & """ --port 0 --user sa --password secret --data """ & Folder & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        ' ReadLine blocks until the process writes its first line, so construction waits for it.
        ' The port is the last comma-separated field of that line.
        Port = server.StandardOutput.ReadLine().Split(","c).Last()
    End Sub

    ''' <summary>Runs SQL on the stand-in's Inventario database; a query's rows come back.</summary>
    Public Function Sql(ByVal statement As String) As DataTable
        Dim dt As New DataTable
        ' SQLite opens Inventario.db in Folder directly, without going through the process. Fill
        ' opens and closes the connection itself, and Prepare also passes whole scripts through
        ' here.
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "Inventario.db") & ";Version=3"), da As New SqliteDataAdapter(statement, conn)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The process is killed and waited for before the folder is deleted, so it has exited
        ' before its data files are removed.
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
        ' The fixture's folder outlives each test, so the database file is deleted here to make
        ' the script below build it from scratch.
        IO.File.Delete(IO.Path.Combine(server.Folder, "Inventario.db"))
        server.Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db", "Inventario.sql")))
        ' t_path row 1 in DB is switched to mode 2 with the fixture's port. The ip and pass values
        ' are put straight into the quoted SQL, so ip:="" stores an empty field, which
        ' EmptyConnectionFieldShowsMessageAndOpensRed depends on.
        Ui.Exec("UPDATE t_path SET conexion = '2', ip = '" & ip & "', port = '" & server.Port & "', base = 'Inventario', use1 = 'sa', pass = '" & pass & "' WHERE ID = '1'", "DB")
        Forms.key.Show()
        ' The machine row is added only after key is shown, using strSN as it stands then. Giving
        ' this code the name Pruebas is what SignInThroughSqlServer checks through MAQUINA.
        server.Sql("INSERT INTO t_maquinas (ID, Codigo, Nombre) VALUES (1, '" & strSN & "', 'Pruebas')")
    End Sub

    Private Sub SignIn()
        Prepare()
        Ui.SignIn(fresh:=False)
    End Sub

    Private Function Rows(ByVal query As String) As String()
        ' Each row becomes its values joined with "|". A DBNull or empty value leaves an empty
        ' field, as in "T-3||1|1|1".
        Return server.Sql(query).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ''' <summary>Raises a control's event as the user's action would (Enter key, double click).</summary>
    Private Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' The method is looked up by name among non-public instance methods that take one
        ' parameter of e's exact runtime type, for example OnKeyDown with KeyEventArgs. If nothing
        ' matches, GetMethod returns Nothing and Invoke throws.
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Private Sub Choose(ByVal combo As ComboBox, ByVal text As String)
        ' IndexOf returns -1 for text that is not in the list, which leaves the combo with no
        ' selection instead of raising an error.
        combo.SelectedIndex = combo.Items.IndexOf(text)
    End Sub

    <Fact>
    Public Sub SignInThroughSqlServer()
        Ui.Run(Sub()
                   SignIn()
                   Assert.Equal("2", TIPCON)
                   Assert.Equal(ConnectionState.Open, BDEXP.State)
                   Assert.Equal("Pruebas", MAQUINA)
                   Assert.Equal("admin", Usuario)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProductAddedAndEditedThroughSqlServer()
        Ui.Run(Sub()
                   SignIn()
                   Forms.Mainmenu.ArticulosItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   With Forms.productosalta
                       .TextBox1.Text = "A1"
                       .TextBox2.Text = "Martillo"
                       Choose(.ComboBox1, "General")
                       Choose(.ComboBox2, "Proveedor de Sistema")
                       Choose(.ComboBox3, "Pieza")
                       ' These four numbers are expected at the end of the q_productos row as
                       ' 10|15|2|3.
                       .TextBox3.Text = "10" : .TextBox4.Text = "15" : .TextBox5.Text = "2" : .TextBox6.Text = "3"
                       .Button5.PerformClick()
                   End With
                   Assert.Contains("Registro Guardado Correctamente", Ui.Messages)
                   Dim item = Forms.productos.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "A1")
                   ' The row is left focused and selected, as a click would leave it, before
                   ' Button2 loads A1 back into productosalta for editing.
                   item.Focused = True
                   item.Selected = True
                   Forms.Mainmenu.Button2.PerformClick()
                   Assert.Equal("Martillo", Forms.productosalta.TextBox2.Text)
                   Forms.productosalta.TextBox2.Text = "Martillo grande"
                   Forms.productosalta.Button1.PerformClick()
                   Assert.Contains("Producto Actualizado Correctamente", Ui.Messages)
                   Assert.Equal({"A1|General|Martillo grande|Proveedor de Sistema|Pieza|10|15|2|3"}, Rows("SELECT * FROM q_productos"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosedShipmentLowersStockThroughSqlServer()
        Ui.Run(Sub()
                   SignIn()
                   server.Sql("INSERT INTO t_productos (Codigo, Categoria, Descripcion, Proveedor, Medida, Costo, Precio_Venta, Cantidad) VALUES ('A1', 1, 'Tornillo', 1, 1, 0, 0, 10), ('B1', 1, 'Tuerca', 1, 1, 0, 0, 5);" &
                              "INSERT INTO t_clientes (N_Cliente, Nombre) VALUES (1, 'Comercial Norte')")
                   Forms.Mainmenu.EmbarquesItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   ' A1 is scanned twice and B1 once, each scan followed by Enter, giving
                   ' quantities 2 and 1. Saving the closed shipment should turn starting stock 10
                   ' and 5 into 8 and 4.
                   For Each code In {"A1", "A1", "B1"}
                       Forms.embarques.TextBox1.Text = code
                       Raise(Forms.embarques.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Next
                   Forms.embarques.Button1.PerformClick()
                   ' The search text should list the seeded client first in ListView2.
                   ' Double-clicking the focused item then picks that client for the shipment.
                   Forms.embarques.TextBox6.Text = "norte"
                   Forms.embarques.ListView2.FocusedItem = Forms.embarques.ListView2.Items(0)
                   Raise(Forms.embarques.ListView2, "OnDoubleClick", EventArgs.Empty)
                   Forms.embarques.Button7.PerformClick()
                   Assert.Contains("Embarque Guardado con Exito", Ui.Messages)
                   Assert.Equal({"A1|8", "B1|4"}, Rows("SELECT Codigo, Cantidad FROM t_productos ORDER BY Codigo"))
                   Assert.Equal({"1|Comercial Norte|1|Cerrado"}, Rows("SELECT ID, Cliente, Verificado, Maquina FROM t_emb_detalle"))
               End Sub)
    End Sub

    <Fact>
    Public Sub CountAppliedToAllThroughSqlServer()
        Ui.Run(Sub()
                   SignIn()
                   ' Count 1 is verified but not yet applied. It holds A counted 2 and B counted
                   ' 1, and C has no count line.
                   server.Sql("INSERT INTO t_productos (Codigo, Categoria, Descripcion, Proveedor, Medida, Costo, Precio_Venta, Cantidad) VALUES ('A', 1, 'A', 1, 1, 0, 0, 5), ('B', 1, 'B', 1, 1, 0, 0, 7), ('C', 1, 'C', 1, 1, 0, 0, 9);" &
                              "INSERT INTO t_inv_detalle (Inv_Numero, Usuario, Fecha, Verificado) VALUES (1, 'admin', '01/02/2024', 1);" &
                              "INSERT INTO t_inv_old (Inv_Numero, Codigo, Conteo) VALUES (1, 'A', 2), (1, 'B', 1)")
                   Forms.Mainmenu.VerifiItem.PerformClick()
                   Forms.inventarioold.ComboBox1.SelectedIndex = 0
                   Forms.inventarioold.Button1.PerformClick()
                   Forms.inventarioold.Button4.PerformClick()
                   Assert.Contains("Se ha Actualizado Correctamente el Inventario", Ui.Messages)
                   ' Applying the count replaces stock with the counted figures, so 5, 7 and 9
                   ' become 2, 1 and 0, with uncounted C going to 0. The count is then marked
                   ' Actualizado.
                   Assert.Equal({"A|2", "B|1", "C|0"}, Rows("SELECT Codigo, Cantidad FROM t_productos ORDER BY Codigo"))
                   Assert.Equal({"1"}, Rows("SELECT Actualizado FROM t_inv_detalle"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ShipmentHistoryListsThroughSqlServer()
        Ui.Run(Sub()
                   SignIn()
                   server.Sql("INSERT INTO t_emb_detalle (ID, Embarco, Cliente, Fecha, Verificado, Maquina) VALUES " &
                              "(1, 'admin', 'Uno', '10/05/2024', 1, 'Cerrado'), (2, 'admin', 'Dos', '20/06/2024', 1, 'Cerrado'), (3, 'admin', '', '21/06/2024', 0, 'PC')")
                   Forms.Mainmenu.RegistrosItem.PerformClick()
                   Dim ids = Function() Forms.registros.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
                   Assert.Equal({"2", "1"}, ids())
                   ' The date range covers only shipment 1's date, so ButtonEmbFechas should
                   ' narrow the list to that one shipment.
                   Forms.registros.TextBox9.Text = "01/05/2024"
                   Forms.registros.TextBox10.Text = "15/05/2024"
                   Forms.registros.ButtonEmbFechas.PerformClick()
                   Assert.Equal({"1"}, ids())
               End Sub)
    End Sub

    <Fact>
    Public Sub ExcelImportSavesThroughSqlServer()
        ' The workbook is written in .xls format with NPOI into the fixture's folder before
        ' Ui.Run, so the file already exists when the import asks for it.
        Dim book As New HSSFWorkbook()
        Dim sheet = book.CreateSheet("Hoja1")
        ' Excel's own loader reads from row 1; T-3 has no description.
        sheet.CreateRow(0).CreateCell(0).SetCellValue("M-1")
        sheet.GetRow(0).CreateCell(1).SetCellValue("Martillo")
        sheet.CreateRow(1).CreateCell(0).SetCellValue("T-3")
        Dim file = IO.Path.Combine(server.Folder, "importar.xls")
        Using stream As New IO.FileStream(file, IO.FileMode.Create)
            book.Write(stream)
        End Using
        Ui.Run(Sub()
                   SignIn()
                   Forms.importarexcel.Show()
                   Forms.importarexcel.TextBox1.Text = "Hoja1"
                   Ui.Answer(file)
                   Forms.importarexcel.Button2.PerformClick()
                   Forms.importarexcel.Button3.PerformClick()
                   Assert.Contains("Proceso Finalizado....", Ui.Messages)
                   ' Imported rows are expected to get 1 for category, supplier and measure, and
                   ' T-3's missing description shows as an empty field.
                   Assert.Equal({"M-1|Martillo|1|1|1", "T-3||1|1|1"}, Rows("SELECT Codigo, Descripcion, Categoria, Proveedor, Medida FROM t_productos ORDER BY Codigo"))
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyConnectionFieldShowsMessageAndOpensRed()
        Ui.Run(Sub()
                   ' An empty ip should stop the connection before any login is tried: a message
                   ' appears, RED opens without Button3, and key stays open.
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
                   ' A wrong password reaches the server and is refused. RED then opens with
                   ' Button3, with RadioButton2 checked and the fixture's port in TextBox3.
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
