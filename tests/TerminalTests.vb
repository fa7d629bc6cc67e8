Imports Mono.Data.Sqlite

Public Class TerminalTests

    ''' <summary>
    ''' A terminal database made by the stand-in's script beside the program: articles A1 and B2,
    ''' count 1 (finished, A1 counted 5), reception 1 (A1 x4) and shipment 1 (B2 x2), all finished.
    ''' </summary>
    Private Function MakeTerminal() As String
        ' The file lives in Ui.Folder and is deleted first, so each call starts from terminal.sql
        ' alone; Delete does nothing when the file is absent.
        Dim file = IO.Path.Combine(Ui.Folder, "Terminal.sdf")
        IO.File.Delete(file)
        ' The INSERTs give no column lists, so they rely on the column order that terminal.sql
        ' creates.
        TermExec(file, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "terminal.sql")) &
                 "INSERT INTO t_articulos VALUES ('A1', 'Martillo'), ('B2', 'Pinzas');" &
                 "INSERT INTO t_inv_detalle VALUES (1, 'juan', '01/02/2024', 1);" &
                 "INSERT INTO t_inv_old VALUES (1, 'A1', 'Martillo', 'juan', 5, '01/02/2024');" &
                 "INSERT INTO t_recDETAIL VALUES (1, 'juan', 'Proveedor de Sistema', '01/02/2024', 1);" &
                 "INSERT INTO t_recepciones VALUES (1, 'A1', 4);" &
                 "INSERT INTO t_embDETAIL VALUES (1, 'juan', 'Cliente Uno', '01/02/2024', 1);" &
                 "INSERT INTO t_embarques VALUES (1, 'B2', 2);")
        Return file
    End Function

    ''' <summary>
    ''' Each call opens its own SQLite connection and runs the whole text as a single command, so
    ''' several statements separated by semicolons run together.
    ''' </summary>
    Private Sub TermExec(ByVal file As String, ByVal sql As String)
        Using conn As New SqliteConnection("Data Source=" & file & ";Version=3"), cmd As New SqliteCommand(sql, conn)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' A fresh connection is opened on every call, so each read sees whatever the program has just
    ''' written to the file.
    ''' </summary>
    Private Function Term(ByVal file As String, ByVal query As String) As DataTable
        Dim dt As New DataTable
        Using conn As New SqliteConnection("Data Source=" & file & ";Version=3"), da As New SqliteDataAdapter(query, conn)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' wizter is opened from the menu, and Ui.Answer(file) is called before Button1, which is
    ''' expected to open terminal on that file.
    ''' </summary>
    Private Sub OpenTerminal(ByVal file As String)
        Forms.Mainmenu.WizterItem.PerformClick()
        Ui.Answer(file)
        Forms.wizter.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub OpeningATerminalAddsItsNewArticlesAndListsItsCounts()
        Ui.Run(Sub()
                   Ui.SignIn()
                   ' A1 already exists on the PC with another description. Opening the terminal
                   ' should add only B2 and leave A1 described as "Martillo PC".
                   Ui.Exec("INSERT INTO t_productos (Codigo, Categoria, Descripcion, Proveedor, Medida, Costo, Precio_Venta, Inventario_Minimo, Cantidad) VALUES ('A1', 1, 'Martillo PC', 1, 1, 0, 0, 0, 0)")
                   OpenTerminal(MakeTerminal())
                   Assert.False(Forms.wizter.Visible)
                   Assert.True(Forms.terminal.Visible)
                   Assert.Equal({"1"}, Forms.terminal.ComboBox1.Items.Cast(Of String).ToArray())
                   Dim prods = Ui.Sql("SELECT Codigo, Descripcion FROM t_productos ORDER BY Codigo")
                   Assert.Equal({"A1:Martillo PC", "B2:Pinzas"}, prods.Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub ImportedCountIsAClosedCountNotYetApplied()
        Ui.Run(Sub()
                   Ui.SignIn()
                   OpenTerminal(MakeTerminal())
                   ' Selecting the count fills in its user and finished flag. Button1 then copies
                   ' its lines into the PC's t_inv_old.
                   Forms.terminal.ComboBox1.SelectedIndex = 0
                   Assert.Equal("juan", Forms.terminal.TextBox1.Text)
                   Assert.True(Forms.terminal.CheckBox1.Checked)
                   Forms.terminal.Button1.PerformClick()
                   Assert.Contains("Importado Correctamente", Ui.Messages)
                   Dim line = Ui.Sql("SELECT * FROM t_inv_old").Rows.Cast(Of DataRow).Single()
                   Assert.Equal({"1", "A1", "juan", "5"}, {line("Inv_Numero").ToString, line("Codigo").ToString, line("Usuario").ToString, line("Conteo").ToString})
                   Dim head = Ui.Sql("SELECT * FROM t_inv_detalle").Rows(0)
                   ' The imported count arrives verified but with Actualizado 0, so stock stays
                   ' unchanged until the count is applied.
                   Assert.Equal({"1", "0"}, {head("Verificado").ToString, head("Actualizado").ToString})
               End Sub)
    End Sub

    <Fact>
    Public Sub ImportedReceptionRaisesAndShipmentLowersStock()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Dim file = MakeTerminal()
                   ' Reception 2 and shipment 2 are still open on the terminal.
                   TermExec(file, "INSERT INTO t_recDETAIL VALUES (2, 'ana', 'Proveedor de Sistema', '02/02/2024', 0); INSERT INTO t_recepciones VALUES (2, 'A1', 7);" &
                            "INSERT INTO t_embDETAIL VALUES (2, 'ana', 'Cliente Uno', '02/02/2024', 0); INSERT INTO t_embarques VALUES (2, 'B2', 3);")
                   OpenTerminal(file)
                   ' Stock is set to 10 only after opening, because opening adds B2. The finished
                   ' reception adds 4 to A1 and the finished shipment removes 2 from B2, giving 14
                   ' and 8.
                   Ui.Exec("UPDATE t_productos SET Cantidad = 10")
                   Forms.terminal.Button2.PerformClick()
                   Assert.Equal(2, Forms.terrecepcion.ListView1.Items.Count)
                   Assert.Equal(2, Forms.terrecepcion.ListView2.Items.Count)
                   ' Button1 and Button2 are expected to import only the finished reception and
                   ' shipment, leaving the open documents numbered 2 in the lists.
                   Forms.terrecepcion.Button1.PerformClick()
                   Forms.terrecepcion.Button2.PerformClick()
                   Assert.Equal({"A1:14", "B2:8"}, Ui.Sql("SELECT Codigo, Cantidad FROM t_productos ORDER BY Codigo").Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)).ToArray())
                   Assert.Equal("TERMINAL", Ui.Sql("SELECT Maquina FROM t_rec_detalle WHERE ID = 1").Rows(0)(0))
                   Assert.Equal("TERMINAL", Ui.Sql("SELECT Maquina FROM t_emb_detalle WHERE ID = 1").Rows(0)(0))
                   Assert.Equal({"2", "2"}, {Forms.terrecepcion.ListView1.Items(0).Text, Forms.terrecepcion.ListView2.Items(0).Text})
                   ' Imported lines are removed from the terminal, so only the open documents'
                   ' lines remain there: 2:A1:7 and 2:B2:3.
                   Assert.Equal({"2:A1:7", "2:B2:3"}, Term(file, "SELECT * FROM t_recepciones UNION ALL SELECT * FROM t_embarques").Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1) & ":" & r(2)).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceptionsFormOpenedAgainListsWhatTheTerminalHoldsNow()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Dim file = MakeTerminal()
                   OpenTerminal(file)
                   Forms.terminal.Button2.PerformClick()
                   ' Both forms are left through their Button3 before a second finished reception
                   ' is written straight into the file.
                   Forms.terrecepcion.Button3.PerformClick()
                   Forms.terminal.Button3.PerformClick()
                   TermExec(file, "INSERT INTO t_recDETAIL VALUES (2, 'ana', 'Proveedor de Sistema', '02/02/2024', 1)")
                   OpenTerminal(file)
                   Forms.terminal.Button2.PerformClick()
                   ' Reopening should read the file again and list receptions 1 and 2, while the
                   ' one shipment is still listed once.
                   Assert.Equal({"1", "2"}, Forms.terrecepcion.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
                   Assert.Equal(1, Forms.terrecepcion.ListView2.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub TerminalUsersAreAddedListedAndDeleted()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.abrir(Forms.confiter, "confiter")
                   Assert.Equal("confiter", Forms.Mainmenu.TextBox2.Text)
                   Forms.confiter.Button1.PerformClick()
                   Forms.confiter.TextBox2.Text = "juan"
                   Forms.confiter.TextBox3.Text = "123"
                   ' Button1 starts a new user and Button6 saves it. The first user gets ID 1, and
                   ' the name box is disabled after saving.
                   Forms.confiter.Button6.PerformClick()
                   Assert.Equal("1:juan:123", Ui.Sql("SELECT ID || ':' || Usuario || ':' || Pass FROM t_userter").Rows(0)(0))
                   Assert.Equal("juan", Forms.confiter.ListView1.Items(0).SubItems(1).Text)
                   Assert.False(Forms.confiter.TextBox2.Enabled)
                   Forms.confiter.ListView1.Items(0).Focused = True
                   ' The focused row is the one Button2 deletes, both from t_userter and from the
                   ' list.
                   Forms.confiter.Button2.PerformClick()
                   Assert.Contains("Registro Eliminado", Ui.Messages)
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_userter").Rows.Count)
                   Assert.Equal(0, Forms.confiter.ListView1.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub SendingFillsTheTerminalCatalogsAndSendingAllEmptiesItsCounts()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Dim file = MakeTerminal()
                   Ui.Exec("INSERT INTO t_productos (Codigo, Categoria, Descripcion, Proveedor, Medida, Costo, Precio_Venta, Inventario_Minimo, Cantidad) VALUES ('C3', 1, 'Sierra', 1, 1, 0, 0, 0, 0)")
                   ' C3 exists only on the PC and one terminal user is defined, so sending should
                   ' fill the terminal's articles and users from the PC.
                   Ui.Exec("INSERT INTO t_userter (ID, Usuario, Pass) VALUES (1, 'juan', '123')")
                   Forms.Mainmenu.abrir(Forms.confiter, "confiter")
                   Ui.Answer(file)
                   Forms.confiter.Button3.PerformClick()
                   Assert.True(Forms.confiter.GroupBox1.Enabled)
                   Forms.confiter.Button5.PerformClick()
                   ' Afterwards the terminal should hold C3 as its only article, and its user
                   ' should have class Administrador. The finished count is still there after
                   ' Button5.
                   Assert.Equal("C3:Sierra", Term(file, "SELECT Codigo || ':' || Descripcion FROM t_articulos").Rows.Cast(Of DataRow).Single()(0))
                   Assert.Equal("juan:Administrador", Term(file, "SELECT Nombre || ':' || Clase FROM t_user").Rows(0)(0))
                   Assert.Equal(1, Term(file, "SELECT * FROM t_inv_detalle").Rows.Count)
                   ' Button4 also empties the terminal's counts and receptions but keeps its
                   ' article list. The success message shows once per send, two times in all.
                   Forms.confiter.Button4.PerformClick()
                   Assert.Equal(0, Term(file, "SELECT ID FROM t_inv_detalle UNION ALL SELECT ID FROM t_recDETAIL").Rows.Count)
                   Assert.Equal(1, Term(file, "SELECT * FROM t_articulos").Rows.Count)
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m = "Se ha actualizado todo con exito.").Count())
               End Sub)
    End Sub

    <Fact>
    Public Sub NoFileChosenOpensNoTerminal()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.WizterItem.PerformClick()
                   Forms.wizter.Button1.PerformClick()
                   Assert.Contains("Selecciona una Base de Datos Valida.", Ui.Messages)
                   Assert.False(Forms.terminal.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TerminalUserWithoutNameIsRefused()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.abrir(Forms.confiter, "confiter")
                   Forms.confiter.Button1.PerformClick()
                   Forms.confiter.TextBox3.Text = "123"
                   ' A password without a user name is refused, and no row is saved.
                   Forms.confiter.Button6.PerformClick()
                   Assert.Contains("No dejar Campos Vacios", Ui.Messages)
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_userter").Rows.Count)
               End Sub)
    End Sub
End Class
