''' <summary>
''' Drives the client, supplier, user and company screens as a user would, then checks both the list
''' views and the tables behind them. Each test runs inside Ui.Run, signs in first and reaches the
''' forms through their shared default instances, so a form opened in one step is the same object
''' the next step reads. The catalog opened from a main-menu item is handled by the main menu's
''' Button1, Button2 and Button3, which add, edit and delete. Editing needs the row both focused and
''' selected, which is why Pick sets both before those clicks. Rows inserted with Ui.Exec give each
''' test known data, and Ui.Messages collects, in order, the texts shown to the user.
''' </summary>
Public Class CatalogosTests
    ''' <summary>Selects and focuses the row whose column holds the text, as a click does.</summary>
    Private Sub Pick(ByVal lv As ListView, ByVal col As Integer, ByVal text As String)
        ' First throws when no row has exactly this text in the column, so a missing row fails the
        ' test here rather than at a later click; both flags are set because a row that is only
        ' selected is not edited, as SupplierAddedThenUpdated checks.
        Dim item = lv.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(col).Text = text)
        item.Focused = True
        item.Selected = True
    End Sub

    ''' <summary>
    ''' Exact text match on one column; the clients list is searched by name in column 1 and by
    ''' number in column 0, the supplier and user lists in column 0.
    ''' </summary>
    Private Function Has(ByVal lv As ListView, ByVal col As Integer, ByVal text As String) As Boolean
        Return lv.Items.Cast(Of ListViewItem).Any(Function(i) i.SubItems(col).Text = text)
    End Function

    ''' <summary>
    ''' Sets only name, a fixed address and RFC in the add form; other boxes keep what they had, so
    ''' a second call in the same test overwrites just these three.
    ''' </summary>
    Private Sub FillClient(ByVal nombre As String, ByVal rfc As String)
        Forms.clientesalta.TextBox1.Text = nombre
        Forms.clientesalta.TextBox2.Text = "Calle 1"
        Forms.clientesalta.TextBox3.Text = rfc
    End Sub

    ''' <summary>
    ''' Button1 on the main menu opens the add form with its update button hidden, and Button2 there
    ''' saves and returns to the list; with the table empty the first client is numbered 1. TextBox7
    ''' filters the list as its text changes: "Luna" matches nothing, "Sol" matches the one row.
    ''' </summary>
    <Fact>
    Public Sub ClientAddedThroughAltaAppearsInList()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.ClientesItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   Assert.False(Forms.clientesalta.Button1.Visible)
                   FillClient("Tienda Sol", "SOL010101AAA")
                   Forms.clientesalta.Button2.PerformClick()
                   Assert.True(Forms.clientes.Visible)
                   Assert.True(Has(Forms.clientes.ListView1, 1, "Tienda Sol"))
                   Assert.Equal("1", Ui.Sql("SELECT N_Cliente FROM t_clientes WHERE RFC = 'SOL010101AAA'").Rows(0)(0).ToString)
                   Assert.True(Forms.Mainmenu.Button2.Enabled)
                   Forms.clientes.TextBox7.Text = "Luna"
                   Assert.Equal(0, Forms.clientes.ListView1.Items.Count)
                   Forms.clientes.TextBox7.Text = "Sol"
                   Assert.Equal(1, Forms.clientes.ListView1.Items.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' Editing opens the same form in update mode with Button2 hidden, and Button1 rewrites the
    ''' picked row in place, so the count stays 1 and the number stays 5. The renamed row is picked
    ''' again by number before deleting, and two Ok replies are handed to Ui.Answer before the
    ''' delete click, which then empties both list and table.
    ''' </summary>
    <Fact>
    Public Sub EditedClientKeepsItsNumberThenDeletes()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Ui.Exec("INSERT INTO t_clientes (N_Cliente, Nombre, Direccion, RFC) VALUES (5, 'Viejo', 'Calle 2', 'VIE010101AAA')")
                   Forms.Mainmenu.ClientesItem.PerformClick()
                   Pick(Forms.clientes.ListView1, 1, "Viejo")
                   Forms.Mainmenu.Button2.PerformClick()
                   Assert.False(Forms.clientesalta.Button2.Visible)
                   Forms.clientesalta.TextBox1.Text = "Nuevo Nombre"
                   Forms.clientesalta.Button1.PerformClick()
                   Dim dt = Ui.Sql("SELECT N_Cliente, Nombre FROM t_clientes")
                   Assert.Equal(1, dt.Rows.Count)
                   Assert.Equal("5", dt.Rows(0)("N_Cliente").ToString)
                   Assert.Equal("Nuevo Nombre", dt.Rows(0)("Nombre").ToString)
                   Assert.True(Has(Forms.clientes.ListView1, 1, "Nuevo Nombre"))
                   Pick(Forms.clientes.ListView1, 0, "5")
                   Ui.Answer(MsgBoxResult.Ok, MsgBoxResult.Ok)
                   Forms.Mainmenu.Button3.PerformClick()
                   Assert.Equal(0, Forms.clientes.ListView1.Items.Count)
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_clientes").Rows.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' A row picked and then hidden by the search text "zzz" counts as no selection: edit and
    ''' delete each show their prompt, in that order, the add form never opens and the row stays in
    ''' the table.
    ''' </summary>
    <Fact>
    Public Sub ClientHiddenBySearchIsNeitherEditedNorDeleted()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Ui.Exec("INSERT INTO t_clientes (N_Cliente, Nombre, Direccion, RFC) VALUES (5, 'Viejo', 'Calle 2', 'VIE010101AAA')")
                   Forms.Mainmenu.ClientesItem.PerformClick()
                   Pick(Forms.clientes.ListView1, 1, "Viejo")
                   Forms.clientes.TextBox7.Text = "zzz"
                   Forms.Mainmenu.Button2.PerformClick()
                   Forms.Mainmenu.Button3.PerformClick()
                   Assert.Equal({"Selecciona un cliente a editar", "Selecciona un registro a eliminar"}, Ui.Messages)
                   Assert.False(Forms.clientesalta.Visible)
                   Assert.Equal(1, Ui.Sql("SELECT * FROM t_clientes").Rows.Count)
               End Sub)
    End Sub

    ''' <summary>
    ''' The first save has an empty RFC and the second repeats the inserted RFC; each is refused
    ''' with its own message, the add form stays open and only the inserted row exists afterwards.
    ''' </summary>
    <Fact>
    Public Sub ClientWithoutRfcOrWithRepeatedRfcIsRefused()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Ui.Exec("INSERT INTO t_clientes (N_Cliente, Nombre, Direccion, RFC) VALUES (5, 'Viejo', 'Calle 2', 'VIE010101AAA')")
                   Forms.Mainmenu.ClientesItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   FillClient("Otro", "")
                   Forms.clientesalta.Button2.PerformClick()
                   FillClient("Otro", "VIE010101AAA")
                   Forms.clientesalta.Button2.PerformClick()
                   Assert.Equal({"El Campo RFC es Necesario", "El RFC: VIE010101AAA Ya Existe en los Registros"}, Ui.Messages)
                   Assert.Equal(1, Ui.Sql("SELECT * FROM t_clientes").Rows.Count)
                   Assert.True(Forms.clientesalta.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Supplier 1 exists before anything is added (the next test shows it cannot be deleted), so
    ''' the new supplier is number 2. Each box gets "x" plus its own name, making each saved column
    ''' traceable: TextBox1 lands in Nombre, and TextBox4 is shown back in edit mode and, once
    ''' changed, saved as Telefono while Nombre stays.
    ''' </summary>
    <Fact>
    Public Sub SupplierAddedThenUpdated()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.ProveedoresItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   Dim boxes = {Forms.proveedoresalta.TextBox1, Forms.proveedoresalta.TextBox2, Forms.proveedoresalta.TextBox3,
                                Forms.proveedoresalta.TextBox4, Forms.proveedoresalta.TextBox5, Forms.proveedoresalta.TextBox6}
                   For Each b In boxes
                       b.Text = "x" & b.Name
                   Next
                   Forms.proveedoresalta.Button2.PerformClick()
                   Pick(Forms.proveedores.ListView1, 0, "2")
                   Forms.Mainmenu.Button2.PerformClick()
                   Assert.Equal("xTextBox4", Forms.proveedoresalta.TextBox4.Text)
                   Forms.proveedoresalta.TextBox4.Text = "555-1234"
                   Forms.proveedoresalta.Button1.PerformClick()
                   Dim dt = Ui.Sql("SELECT * FROM t_proveedores WHERE N_Proveedor = 2")
                   Assert.Equal("xTextBox1", dt.Rows(0)("Nombre").ToString)
                   Assert.Equal("555-1234", dt.Rows(0)("Telefono").ToString)
                   Assert.True(Forms.proveedores.Visible)
                   ' A row selected but not focused is not edited.
                   Forms.proveedores.ListView1.Items(0).Selected = True
                   Forms.Mainmenu.Button2.PerformClick()
                   Assert.Contains("Selecciona un proveedor a editar", Ui.Messages)
                   Assert.False(Forms.proveedoresalta.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Supplier 7 is deleted after two Ok replies; supplier 1 gets the same replies but is refused
    ''' with the system-supplier message, leaving exactly one row, numbered 1.
    ''' </summary>
    <Fact>
    Public Sub DeletedSupplierIsGoneButSystemSupplierStays()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Ui.Exec("INSERT INTO t_proveedores (N_Proveedor, Nombre) VALUES (7, 'Borrable')")
                   Forms.Mainmenu.ProveedoresItem.PerformClick()
                   Pick(Forms.proveedores.ListView1, 0, "7")
                   Ui.Answer(MsgBoxResult.Ok, MsgBoxResult.Ok)
                   Forms.Mainmenu.Button3.PerformClick()
                   Assert.False(Has(Forms.proveedores.ListView1, 0, "7"))
                   Pick(Forms.proveedores.ListView1, 0, "1")
                   Ui.Answer(MsgBoxResult.Ok, MsgBoxResult.Ok)
                   Forms.Mainmenu.Button3.PerformClick()
                   Assert.Contains("No se puede eliminar al Proveedor de Sistema", Ui.Messages)
                   Assert.Equal({"1"}, Ui.Sql("SELECT N_Proveedor FROM t_proveedores").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))
               End Sub)
    End Sub

    ''' <summary>
    ''' Ticking CheckBox3 on save and CheckBox7 on edit sets the third and seventh permissions, so
    ''' signing in as pepe later gives clientesb and adminb "1" and the other five "0". The test
    ''' checks only that the typed "dos" does not appear in Contra, and compares a later save with
    ''' the stored value kept here.
    ''' </summary>
    <Fact>
    Public Sub UserSavedAndEditedSignsInWithTickedPermissions()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.UsuariosItem.PerformClick()
                   Forms.Mainmenu.Button1.PerformClick()
                   Forms.usuariosalta.TextBox2.Text = "pepe"
                   Forms.usuariosalta.TextBox3.Text = "uno"
                   Forms.usuariosalta.CheckBox3.Checked = True
                   Forms.usuariosalta.Button2.PerformClick()
                   Pick(Forms.usuarios.ListView1, 0, "pepe")
                   Forms.Mainmenu.Button2.PerformClick()
                   Assert.True(Forms.usuariosalta.CheckBox3.Checked)
                   Assert.False(Forms.usuariosalta.CheckBox7.Checked)
                   Forms.usuariosalta.TextBox3.Text = "dos"
                   Forms.usuariosalta.CheckBox7.Checked = True
                   Forms.usuariosalta.Button1.PerformClick()
                   Assert.True(Forms.usuarios.Visible)
                   Dim kept = Ui.Sql("SELECT Contra FROM t_user WHERE Usuario = 'pepe'").Rows(0)(0).ToString
                   Assert.DoesNotContain("dos", kept)
                   ' Saved again with the password box as it was shown, the password stays.
                   Pick(Forms.usuarios.ListView1, 0, "pepe")
                   Forms.Mainmenu.Button2.PerformClick()
                   Forms.usuariosalta.Button1.PerformClick()
                   Assert.Equal(kept, Ui.Sql("SELECT Contra FROM t_user WHERE Usuario = 'pepe'").Rows(0)(0).ToString)
               End Sub)
        ' A second run with fresh:=False keeps the data of the first, so pepe exists and the
        ' edited password "dos" must sign in.
        Ui.Run(Sub()
                   Ui.SignIn("pepe", "dos", fresh:=False)
                   Assert.Equal("pepe", Usuario)
                   Assert.Equal({"0", "0", "1", "0", "0", "0", "1"}, {empresab, articulosb, clientesb, proveedoresb, inventariob, embarquesb, adminb})
               End Sub)
    End Sub

    ''' <summary>
    ''' Deleting temporal clears it from list and table. Adding a user named admin again is refused
    ''' by name, and admin's stored password is read before and after to show it was not
    ''' overwritten.
    ''' </summary>
    <Fact>
    Public Sub DeletedUserIsGoneAndRepeatedNameIsRefused()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Ui.Exec("INSERT INTO t_user (Usuario, Contra, c1, c2, c3, c4, c5, c6, c7) VALUES ('temporal', 'x', '0', '0', '0', '0', '0', '0', '0')")
                   Forms.Mainmenu.UsuariosItem.PerformClick()
                   Pick(Forms.usuarios.ListView1, 0, "temporal")
                   Ui.Answer(MsgBoxResult.Ok, MsgBoxResult.Ok)
                   Forms.Mainmenu.Button3.PerformClick()
                   Assert.False(Has(Forms.usuarios.ListView1, 0, "temporal"))
                   Assert.Equal(0, Ui.Sql("SELECT * FROM t_user WHERE Usuario = 'temporal'").Rows.Count)

                   Dim kept = Ui.Sql("SELECT Contra FROM t_user WHERE Usuario = 'admin'").Rows(0)(0).ToString
                   Forms.Mainmenu.Button1.PerformClick()
                   Forms.usuariosalta.TextBox2.Text = "admin"
                   Forms.usuariosalta.TextBox3.Text = "otra"
                   Forms.usuariosalta.Button2.PerformClick()
                   Assert.Contains("El Usuario: admin Ya Existe en los Registros", Ui.Messages)
                   Assert.Equal(kept, Ui.Sql("SELECT Contra FROM t_user WHERE Usuario = 'admin'").Rows(0)(0).ToString)
               End Sub)
    End Sub

    ''' <summary>
    ''' A 4x4 bitmap written to the temp folder gives the logo path. After saving, the controls are
    ''' cleared by hand and empload refills them, so every value seen afterwards, the picture
    ''' included, came back from the stored company data.
    ''' </summary>
    <Fact>
    Public Sub CompanyDataSavedAndLoadedBack()
        Dim logo = IO.Path.Combine(IO.Path.GetTempPath(), "logo_prueba.bmp")
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(logo, Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Ui.Run(Sub()
                   Ui.SignIn()
                   Forms.Mainmenu.EmpresaItem.PerformClick()
                   Forms.empresa.TextBox2.Text = "Abarrotes Luna"
                   Forms.empresa.TextBox5.Text = "Puebla"
                   Forms.empresa.CheckBox1.Checked = True
                   Forms.empresa.TextBox1.Text = logo
                   Forms.empresa.Button1.PerformClick()
                   Assert.Contains("Actualizado Correctamente", Ui.Messages)

                   Forms.empresa.TextBox2.Text = "" : Forms.empresa.TextBox5.Text = ""
                   Forms.empresa.CheckBox1.Checked = False
                   Forms.empresa.PictureBox1.BackgroundImage = Nothing
                   empload()
                   Assert.Equal("Abarrotes Luna", Forms.empresa.TextBox2.Text)
                   Assert.Equal("Puebla", Forms.empresa.TextBox5.Text)
                   Assert.True(Forms.empresa.CheckBox1.Checked)
                   Assert.NotNull(Forms.empresa.PictureBox1.BackgroundImage)
               End Sub)
    End Sub
End Class
