<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mainmenu
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.StiReport2 = New Stimulsoft.Report.StiReport()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ArchivoMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmpresaItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsuariosItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConexionItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CatalogosMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArticulosItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoriasItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProveedoresItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlmacenMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventarioItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerifiItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmbarquesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecepcionItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrosItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtiquetasItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminalMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.WizterItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiterItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoMenu, Me.CatalogosMenu, Me.AlmacenMenu, Me.TerminalMenu, Me.AyudaMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Size = New System.Drawing.Size(1024, 88)
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 12)
        Me.Button1.Size = New System.Drawing.Size(90, 64)
        Me.Button1.Text = "Nuevo"
        Me.Button1.Enabled = False
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(104, 12)
        Me.Button2.Size = New System.Drawing.Size(90, 64)
        Me.Button2.Text = "Editar"
        Me.Button2.Enabled = False
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(200, 12)
        Me.Button3.Size = New System.Drawing.Size(90, 64)
        Me.Button3.Text = "Borrar"
        Me.Button3.Enabled = False
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(296, 12)
        Me.Button4.Size = New System.Drawing.Size(90, 64)
        Me.Button4.Text = "Cerrar"
        Me.Button4.Enabled = False
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(400, 20)
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.Visible = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 4
        '
        'ArchivoMenu
        '
        Me.ArchivoMenu.Text = "&Archivo"
        Me.ArchivoMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmpresaItem, Me.UsuariosItem, Me.ConexionItem, Me.SalirItem})
        '
        'EmpresaItem
        '
        Me.EmpresaItem.Text = "Datos de la Empresa"
        '
        'UsuariosItem
        '
        Me.UsuariosItem.Text = "Usuarios"
        '
        'ConexionItem
        '
        Me.ConexionItem.Text = "Conexion a la Base de Datos"
        '
        'SalirItem
        '
        Me.SalirItem.Text = "Salir"
        '
        'CatalogosMenu
        '
        Me.CatalogosMenu.Text = "&Catalogos"
        Me.CatalogosMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArticulosItem, Me.CategoriasItem, Me.ClientesItem, Me.ProveedoresItem})
        '
        'ArticulosItem
        '
        Me.ArticulosItem.Text = "Articulos"
        '
        'CategoriasItem
        '
        Me.CategoriasItem.Text = "Categorias y Medidas"
        '
        'ClientesItem
        '
        Me.ClientesItem.Text = "Clientes"
        '
        'ProveedoresItem
        '
        Me.ProveedoresItem.Text = "Proveedores"
        '
        'AlmacenMenu
        '
        Me.AlmacenMenu.Text = "A&lmacen"
        Me.AlmacenMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StockItem, Me.InventarioItem, Me.VerifiItem, Me.EmbarquesItem, Me.RecepcionItem, Me.RegistrosItem, Me.EtiquetasItem})
        '
        'StockItem
        '
        Me.StockItem.Text = "Stock"
        '
        'InventarioItem
        '
        Me.InventarioItem.Text = "Inventario Fisico"
        '
        'VerifiItem
        '
        Me.VerifiItem.Text = "Aplicar Inventario"
        '
        'EmbarquesItem
        '
        Me.EmbarquesItem.Text = "Embarques"
        '
        'RecepcionItem
        '
        Me.RecepcionItem.Text = "Recepciones"
        '
        'RegistrosItem
        '
        Me.RegistrosItem.Text = "Registros"
        '
        'EtiquetasItem
        '
        Me.EtiquetasItem.Text = "Etiquetas"
        '
        'TerminalMenu
        '
        Me.TerminalMenu.Text = "&Terminal"
        Me.TerminalMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WizterItem, Me.ConfiterItem})
        '
        'WizterItem
        '
        Me.WizterItem.Text = "Importar de Terminal..."
        '
        'ConfiterItem
        '
        Me.ConfiterItem.Text = "Configurar Terminal"
        '
        'AyudaMenu
        '
        Me.AyudaMenu.Text = "A&yuda"
        Me.AyudaMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusItem, Me.AboutItem})
        '
        'StatusItem
        '
        Me.StatusItem.Text = "Estado del Sistema"
        '
        'AboutItem
        '
        Me.AboutItem.Text = "Acerca de"
        '
        'Mainmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.IsMdiContainer = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Mainmenu"
        Me.Text = "Inventarios"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ArchivoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmpresaItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsuariosItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConexionItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CatalogosMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArticulosItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CategoriasItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProveedoresItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlmacenMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventarioItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerifiItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmbarquesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecepcionItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrosItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EtiquetasItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminalMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WizterItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiterItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StiReport2 As Stimulsoft.Report.StiReport
End Class
