''' <summary>
''' Covers start-up from the key form through to sign-in. Button4 on key reads the connection row in
''' DB.mdb's t_path and opens the main database; on failure it shows RED or a message, and on
''' success it leads on to inicio. Tests start from Ui.FreshDatabases or Ui.StartToLogin and check
''' the globals that these steps set, such as TIPCON, rutabd and Usuario.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoginWithSeededUserOpensMainmenuWithPermissions()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Assert.False(Forms.inicio.Visible)
                   Assert.Equal("admin", Usuario)
                   ' The seeded user is expected to set adminb to "1" and to enable UsuariosItem.
                   Assert.Equal("1", adminb)
                   Assert.True(Forms.Mainmenu.UsuariosItem.Enabled)
                   ' The seeded plain-text password is kept hashed once it has been used.
                   Dim kept = Ui.Sql("SELECT Contra FROM t_user WHERE Usuario = 'admin'").Rows(0)(0).ToString
                   ' Only the stored value's length and the absence of the plain password are
                   ' checked, not the stored value itself.
                   Assert.Equal(46, kept.Length)
                   Assert.DoesNotContain("admin", kept)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsMessageAndOpensNothing()
        Ui.Run(Sub()
                   Ui.StartToLogin()
                   Forms.inicio.TextBox1.Text = "nope"
                   Forms.inicio.Button1.PerformClick()
                   Assert.Contains("Contraseña Incorrecta", Ui.Messages)
                   Assert.Equal("", Forms.inicio.TextBox1.Text)
                   Assert.True(Forms.inicio.Visible)
                   Assert.False(Forms.Mainmenu.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub NodoInicialReadsPathAndOpensInventario()
        Ui.Run(Sub()
                   Ui.StartToLogin()
                   ' The expected path joins Ui.Folder with a backslash. rutabd and t_path's
                   ' Direccion must both hold exactly that text after start-up.
                   Dim expected = Ui.Folder & "\Inventario.mdb"
                   Assert.Equal("1", TIPCON)
                   Assert.Equal(expected, rutabd)
                   Assert.Equal(ConnectionState.Open, DBACC.State)
                   Assert.Equal(expected, Ui.Sql("SELECT Direccion FROM t_path", "DB").Rows(0)(0))
                   Assert.False(Forms.key.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub MainDatabaseWithoutConnectionRowOrFileStopsWithItsMessage()
        Ui.Run(Sub()
                   Ui.FreshDatabases()
                   Forms.key.Show()
                   ' Two separate runs are made: one with DB.mdb present but no t_path row, and
                   ' one with DB.mdb missing. Each run must produce exactly one message.
                   Ui.Exec("DELETE FROM t_path", "DB")
                   Forms.key.Button4.PerformClick()
                   Assert.Equal({"No se encontro la conexion en la Base Principal"}, Ui.Messages)
               End Sub)
        Ui.Run(Sub()
                   Ui.FreshDatabases()
                   Forms.key.Show()
                   IO.File.Delete(IO.Path.Combine(Ui.Folder, "DB.mdb"))
                   Forms.key.Button4.PerformClick()
                   Assert.Equal(1, Ui.Messages.Count)
                   ' A missing file surfaces as the exception text prefixed with "Excepcion:", not
                   ' as the no-connection message.
                   Assert.StartsWith("Excepcion: Could not find file", Ui.Messages(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub NewMachineIsNamedThenProgramEnds()
        Ui.Run(Sub()
                   Ui.FreshDatabases()
                   Forms.key.Show()
                   Forms.key.Button4.PerformClick()
                   ' Fresh databases have no t_maquinas row for this machine, so maquinas is
                   ' expected instead of inicio; the test waits for it with Ui.PumpUntil.
                   Ui.PumpUntil(Function() Forms.maquinas.Visible)
                   Assert.False(Forms.inicio.Visible)
                   Forms.maquinas.TextBox1.Text = "Caja1"
                   Forms.maquinas.Button1.PerformClick()
                   ' The chosen name is stored against strSN, and the program asks to be
                   ' restarted.
                   Assert.Equal("Caja1", Ui.Sql("SELECT Nombre FROM t_maquinas WHERE Codigo = '" & strSN & "'").Rows(0)(0))
                   Assert.Contains("Se ha registrado el nombre correctamente, se cerrara el sistema favor de volver a iniciarlo", Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingDatabaseOpensConnectionSettingsFilledFromPath()
        Ui.Run(Sub()
                   Ui.FreshDatabases()
                   ' A Direccion that cannot be reached makes opening the main database fail. That
                   ' should set bdexpfail and open RED filled from t_path, with key still visible.
                   Ui.Exec("UPDATE t_path SET Direccion = '/nowhere/x.mdb', ip = '127.0.0.1'", "DB")
                   Forms.key.Show()
                   Forms.key.Button4.PerformClick()
                   Assert.Equal("1", bdexpfail)
                   Assert.True(Forms.RED.Visible)
                   Assert.True(Forms.RED.Button3.Visible)
                   Assert.Equal("/nowhere/x.mdb", Forms.RED.TextBox1.Text)
                   Assert.Equal("127.0.0.1", Forms.RED.TextBox2.Text)
                   Assert.True(Forms.key.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConnectionSettingsAreSavedToPath()
        Ui.Run(Sub()
                   Ui.StartToLogin()
                   Forms.RED.Show()
                   Forms.RED.RadioButton2.Checked = True
                   Forms.RED.TextBox2.Text = "127.0.0.1"
                   Forms.RED.TextBox3.Text = "14330"
                   Forms.RED.TextBox4.Text = "Inventario"
                   Forms.RED.TextBox5.Text = "sa"
                   Forms.RED.TextBox6.Text = "clave"
                   ' The typed server fields and mode 2 are expected in t_path, with port and
                   ' password read back as stored text.
                   Forms.RED.Button1.PerformClick()
                   Dim row = Ui.Sql("SELECT * FROM t_path", "DB").Rows(0)
                   Assert.Equal("2", row("conexion"))
                   Assert.Equal("14330", row("port"))
                   Assert.Equal("clave", row("pass"))
               End Sub)
    End Sub
End Class
