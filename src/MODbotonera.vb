''' <summary>
''' Dispatches the main menu's shared toolbar actions to whichever section is named in
''' Mainmenu.TextBox2.Text. Each routine compares that key against fixed strings such as "usuarios",
''' "articulos" or "embarques". It then either resets and opens the matching entry form or calls a
''' routine for that section. Mainmenu's Button1 to Button4 are disabled whenever an entry form is
''' opened or a section is closed, so the key must be set before any of these routines runs. A key
''' that matches no branch does nothing, except in salirclick, which still disables the buttons.
''' </summary>
Module MODbotonera
    Public Sub nuevoclick()
        ' The checks are separate If blocks rather than ElseIf, but the key holds one value at a
        ' time, so only one block runs per call.
        If Mainmenu.TextBox2.Text = "usuarios" Then
            ' The user entry form starts with TextBox1 set to "NEW" rather than empty, while the
            ' other five text boxes and all seven check boxes are cleared.
            usuariosalta.TextBox1.Text = "NEW"
            usuariosalta.TextBox2.Text = ""
            usuariosalta.TextBox3.Text = ""
            usuariosalta.TextBox4.Text = ""
            usuariosalta.TextBox5.Text = ""
            usuariosalta.TextBox6.Text = ""
            usuariosalta.CheckBox1.Checked = False
            usuariosalta.CheckBox2.Checked = False
            usuariosalta.CheckBox3.Checked = False
            usuariosalta.CheckBox4.Checked = False
            usuariosalta.CheckBox5.Checked = False
            usuariosalta.CheckBox6.Checked = False
            usuariosalta.CheckBox7.Checked = False
            ' Button1 on the entry form is hidden for a new record, and the four Mainmenu buttons
            ' are disabled so no toolbar action can fire while the entry form is open.
            usuariosalta.Button1.Visible = False
            Mainmenu.Button1.Enabled = False
            Mainmenu.Button2.Enabled = False
            Mainmenu.Button3.Enabled = False
            Mainmenu.Button4.Enabled = False
            ' The list form is hidden and the entry form is shown as an MDI child of Mainmenu at
            ' the fixed position left 0, top 88.
            usuarios.Hide()
            usuariosalta.MdiParent = Mainmenu
            usuariosalta.StartPosition = "0,0"
            usuariosalta.Left = 0
            usuariosalta.Top = 88
            usuariosalta.Show()
        End If
        If Mainmenu.TextBox2.Text = "articulos" Then
            Mainmenu.Button1.Enabled = False
            Mainmenu.Button2.Enabled = False
            Mainmenu.Button3.Enabled = False
            Mainmenu.Button4.Enabled = False
            productosalta.TextBox1.Enabled = True
            productosalta.ComboBox1.Text = ""
            productosalta.ComboBox2.Text = ""
            productosalta.ComboBox3.Text = ""
            productosalta.TextBox1.Text = ""
            productosalta.TextBox2.Text = ""
            productosalta.TextBox3.Text = ""
            productosalta.TextBox4.Text = ""
            productosalta.TextBox5.Text = ""
            productosalta.TextBox6.Text = ""
            productosalta.Button1.Visible = False
            productosalta.TextBox1.Focus()
            productos.Hide()
            productosalta.MdiParent = Mainmenu
            productosalta.StartPosition = "0,0"
            productosalta.Left = 0
            productosalta.Top = 88
            productosalta.Show()
            ' Focus is set again after Show, once the form is visible, so typing starts in
            ' TextBox1.
            productosalta.TextBox1.Focus()
            productosalta.Button1.Visible = False
            ' Button5 is made visible only on this new-article path; the users, clients and
            ' suppliers branches leave their forms' other buttons as they were.
            productosalta.Button5.Visible = True
        End If
        If Mainmenu.TextBox2.Text = "clientes" Then
            Mainmenu.Button1.Enabled = False
            Mainmenu.Button2.Enabled = False
            Mainmenu.Button3.Enabled = False
            Mainmenu.Button4.Enabled = False
            clientesalta.TextBox1.Text = ""
            clientesalta.TextBox2.Text = ""
            clientesalta.TextBox3.Text = ""
            clientesalta.TextBox4.Text = ""
            clientesalta.TextBox5.Text = ""
            clientesalta.TextBox6.Text = ""
            clientesalta.Button1.Visible = False
            clientesalta.TextBox1.Focus()
            clientes.Hide()
            clientesalta.Hide()
            clientesalta.MdiParent = Mainmenu
            clientesalta.StartPosition = "0,0"
            clientesalta.Left = 0
            clientesalta.Top = 88
            clientesalta.Show()
        End If
        If Mainmenu.TextBox2.Text = "proveedores" Then
            Mainmenu.Button1.Enabled = False
            Mainmenu.Button2.Enabled = False
            Mainmenu.Button3.Enabled = False
            Mainmenu.Button4.Enabled = False
            proveedoresalta.TextBox1.Text = ""
            proveedoresalta.TextBox2.Text = ""
            proveedoresalta.TextBox3.Text = ""
            proveedoresalta.TextBox4.Text = ""
            proveedoresalta.TextBox5.Text = ""
            proveedoresalta.TextBox6.Text = ""
            proveedoresalta.Button1.Visible = False
            proveedoresalta.TextBox1.Focus()
            proveedores.Hide()
            proveedoresalta.Hide()
            proveedoresalta.MdiParent = Mainmenu
            proveedoresalta.StartPosition = "0,0"
            proveedoresalta.Left = 0
            proveedoresalta.Top = 88
            proveedoresalta.Show()
        End If
        ' Inventory, shipments and receptions open no entry form here, so the whole new-record
        ' step is handed to nuevoid, embarquenew and recepcionnew.
        If Mainmenu.TextBox2.Text = "inventario" Then
            nuevoid()
        End If
        If Mainmenu.TextBox2.Text = "embarques" Then
            embarquenew()
        End If
        If Mainmenu.TextBox2.Text = "recepcion" Then
            recepcionnew()
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected record for editing. For articles, clients and suppliers, the list form's
    ''' id field must be non-empty, or an information box asks the user to pick one first. For
    ''' users, userfill is called without that check.
    ''' </summary>
    Public Sub editarclick()
        If Mainmenu.TextBox2.Text = "usuarios" Then
            userfill()
        End If
        If Mainmenu.TextBox2.Text = "articulos" Then
            If productos.id.Text = "" Then
                MsgBox("Selecciona un articulo a editar", MsgBoxStyle.Information)
            Else
                prodsele()
            End If
        End If
        If Mainmenu.TextBox2.Text = "clientes" Then
            If clientes.id.Text = "" Then
                MsgBox("Selecciona un cliente a editar", MsgBoxStyle.Information)
            Else
                clientesel()
            End If
        End If
        If Mainmenu.TextBox2.Text = "proveedores" Then
            If proveedores.id.Text = "" Then
                MsgBox("Selecciona un proveedor a editar", MsgBoxStyle.Information)
            Else
                provsel()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Delete acts on the current section. For inventario, embarques and recepcion it calls
    ''' cancellation routines instead of delete routines. Unlike editarclick, nothing here checks
    ''' that a record is selected.
    ''' </summary>
    Public Sub borrarclick()
        If Mainmenu.TextBox2.Text = "usuarios" Then
            deluser()
        End If
        If Mainmenu.TextBox2.Text = "articulos" Then
            proddelete()
        End If
        If Mainmenu.TextBox2.Text = "clientes" Then
            deletecliente()
        End If
        If Mainmenu.TextBox2.Text = "proveedores" Then
            provdelete()
        End If
        If Mainmenu.TextBox2.Text = "inventario" Then
            cancelainv()
        End If
        If Mainmenu.TextBox2.Text = "embarques" Then
            cancelemb()
        End If
        If Mainmenu.TextBox2.Text = "recepcion" Then
            cancelrec()
        End If
    End Sub

    ''' <summary>
    ''' Hides the current section's form. This covers more keys than the other routines, including
    ''' empresa, stock, etiquetas, verifi, confiter and status.
    ''' </summary>
    Public Sub salirclick()
        If Mainmenu.TextBox2.Text = "empresa" Then
            My.Forms.empresa.Hide()
        End If
        If Mainmenu.TextBox2.Text = "usuarios" Then
            usuarios.Hide()
        End If
        If Mainmenu.TextBox2.Text = "articulos" Then
            productos.Hide()
        End If
        If Mainmenu.TextBox2.Text = "stock" Then
            stock.Hide()
        End If
        If Mainmenu.TextBox2.Text = "etiquetas" Then
            etiquetas.Hide()
        End If
        If Mainmenu.TextBox2.Text = "clientes" Then
            clientes.Hide()
        End If
        If Mainmenu.TextBox2.Text = "proveedores" Then
            proveedores.Hide()
        End If
        If Mainmenu.TextBox2.Text = "inventario" Then
            inventario.Hide()
        End If
        If Mainmenu.TextBox2.Text = "verifi" Then
            inventarioold.Hide()
        End If
        If Mainmenu.TextBox2.Text = "confiter" Then
            confiter.Hide()
        End If
        If Mainmenu.TextBox2.Text = "embarques" Then
            embarques.Hide()
        End If
        If Mainmenu.TextBox2.Text = "recepcion" Then
            recepcion.Hide()
        End If
        If Mainmenu.TextBox2.Text = "status" Then
            StatusMain.Hide()
        End If
        ' The toolbar buttons are disabled on every call, even when the key matches no branch.
        Mainmenu.Button1.Enabled = False
        Mainmenu.Button2.Enabled = False
        Mainmenu.Button3.Enabled = False
        Mainmenu.Button4.Enabled = False
    End Sub
End Module
