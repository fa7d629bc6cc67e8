Public Class Mainmenu

    ''' <summary>
    ''' Shows a form inside this window at (0,88) and, for a section form, makes it the current
    ''' section of the toolbar. One still open is hidden first, so that a list form refills on being shown.
    ''' </summary>
    Public Sub abrir(ByVal frm As Form, ByVal nombre As String)
        frm.MdiParent = Me
        frm.StartPosition = "0,0"
        frm.Left = 0
        frm.Top = 88
        If frm.Visible Then frm.Hide()
        frm.Show()
        frm.BringToFront()
        If nombre <> "" Then seccion(nombre)
    End Sub

    ''' <summary>
    ''' Sets the section the toolbar subs dispatch on and enables the toolbar.
    ''' </summary>
    Public Sub seccion(ByVal nombre As String)
        TextBox2.Text = nombre
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
    End Sub

    ''' <summary>
    ''' Under Mono a hidden child shown again becomes the active one but may stay drawn behind the
    ''' others: sending it back and then to the front raises it.
    ''' </summary>
    Private Sub Mainmenu_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        Dim activo As Form = ActiveMdiChild
        If activo Is Nothing Then Exit Sub
        activo.SendToBack()
        activo.BringToFront()
    End Sub

    ''' <summary>
    ''' The permissions stored by login (t_user.c1..c7) decide which entries this user may open.
    ''' </summary>
    Private Sub Mainmenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The toolbar lies over the top 88 px of the MDI area, above the forms opened at Top 88.
        Panel1.BringToFront()
        EmpresaItem.Enabled = empresab = "1"
        ArticulosItem.Enabled = articulosb = "1"
        CategoriasItem.Enabled = articulosb = "1"
        StockItem.Enabled = articulosb = "1"
        EtiquetasItem.Enabled = articulosb = "1"
        ClientesItem.Enabled = clientesb = "1"
        ProveedoresItem.Enabled = proveedoresb = "1"
        InventarioItem.Enabled = inventariob = "1"
        VerifiItem.Enabled = inventariob = "1"
        TerminalMenu.Enabled = inventariob = "1"
        EmbarquesItem.Enabled = embarquesb = "1"
        RecepcionItem.Enabled = embarquesb = "1"
        RegistrosItem.Enabled = embarquesb = "1"
        UsuariosItem.Enabled = adminb = "1"
        ConexionItem.Enabled = adminb = "1"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        nuevoclick()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        editarclick()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        borrarclick()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        salirclick()
    End Sub

    Private Sub EmpresaItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmpresaItem.Click
        abrir(empresa, "empresa")
    End Sub

    Private Sub UsuariosItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuariosItem.Click
        abrir(usuarios, "usuarios")
    End Sub

    Private Sub ConexionItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConexionItem.Click
        RED.Show()
        RED.BringToFront()
    End Sub

    Private Sub ArticulosItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArticulosItem.Click
        abrir(productos, "articulos")
    End Sub

    Private Sub CategoriasItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoriasItem.Click
        abrir(categorias, "")
    End Sub

    Private Sub ClientesItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesItem.Click
        abrir(clientes, "clientes")
    End Sub

    Private Sub ProveedoresItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProveedoresItem.Click
        abrir(proveedores, "proveedores")
    End Sub

    Private Sub StockItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockItem.Click
        abrir(stock, "stock")
    End Sub

    Private Sub InventarioItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventarioItem.Click
        abrir(inventario, "inventario")
    End Sub

    Private Sub VerifiItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerifiItem.Click
        abrir(inventarioold, "verifi")
    End Sub

    Private Sub EmbarquesItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmbarquesItem.Click
        abrir(embarques, "embarques")
    End Sub

    Private Sub RecepcionItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecepcionItem.Click
        abrir(recepcion, "recepcion")
    End Sub

    Private Sub RegistrosItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrosItem.Click
        abrir(registros, "")
    End Sub

    Private Sub EtiquetasItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtiquetasItem.Click
        abrir(etiquetas, "etiquetas")
    End Sub

    Private Sub WizterItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WizterItem.Click
        abrir(wizter, "")
    End Sub

    Private Sub ConfiterItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiterItem.Click
        abrir(confiter, "confiter")
    End Sub

    Private Sub StatusItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusItem.Click
        abrir(StatusMain, "status")
    End Sub

    Private Sub AboutItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutItem.Click
        About.Show()
        About.BringToFront()
    End Sub

    Private Sub SalirItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirItem.Click
        Salir()
    End Sub

    ''' <summary>
    ''' Salir asks and ends the application itself, so the window's own close is cancelled.
    ''' </summary>
    Private Sub Mainmenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Salir()
        End If
    End Sub
End Class
