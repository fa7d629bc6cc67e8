Public Class StartTests
    <Fact>
    Public Sub LoginWithSeededUserOpensMainmenuWithPermissions()
        Ui.Run(Sub()
                   Ui.SignIn()
                   Assert.False(Forms.inicio.Visible)
                   Assert.Equal("admin", Usuario)
                   Assert.Equal("1", adminb)
                   Assert.True(Forms.Mainmenu.UsuariosItem.Enabled)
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
End Class
