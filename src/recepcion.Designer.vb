<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class recepcion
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Recepcion N°:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(100, 12)
        Me.TextBox1.Size = New System.Drawing.Size(90, 20)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 15)
        Me.Label2.Text = "Recibio:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(270, 12)
        Me.TextBox4.Size = New System.Drawing.Size(150, 20)
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(440, 15)
        Me.Label3.Text = "Fecha:"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(490, 12)
        Me.TextBox5.Size = New System.Drawing.Size(150, 20)
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 45)
        Me.Label4.Text = "Proveedor:"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(100, 42)
        Me.TextBox2.Size = New System.Drawing.Size(400, 20)
        Me.TextBox2.Enabled = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 7
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(510, 40)
        Me.Button10.Size = New System.Drawing.Size(170, 24)
        Me.Button10.Text = "Seleccionar Proveedor..."
        Me.Button10.Visible = False
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 8
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(740, 40)
        Me.Button7.Size = New System.Drawing.Size(148, 24)
        Me.Button7.Text = "Cerrar Recepcion"
        Me.Button7.Enabled = False
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(12, 72)
        Me.GroupBox2.Size = New System.Drawing.Size(876, 56)
        Me.GroupBox2.Text = "Articulos"
        Me.GroupBox2.Visible = False
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 25)
        Me.Label5.Text = "Codigo:"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 0
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(70, 22)
        Me.TextBox3.Size = New System.Drawing.Size(220, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 25)
        Me.Label7.Text = "(escanea o escribe el codigo y presiona Enter)"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(604, 18)
        Me.Button2.Size = New System.Drawing.Size(130, 26)
        Me.Button2.Text = "Modificar Cantidad"
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(740, 18)
        Me.Button3.Size = New System.Drawing.Size(126, 26)
        Me.Button3.Text = "Eliminar Articulo"
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 4
        '
        'ListView1
        '
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.MultiSelect = False
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(12, 136)
        Me.ListView1.Size = New System.Drawing.Size(876, 412)
        Me.ListView1.Enabled = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(130, 136)
        Me.GroupBox1.Size = New System.Drawing.Size(640, 340)
        Me.GroupBox1.Text = "Seleccionar Proveedor (doble clic para elegir)"
        Me.GroupBox1.Visible = False
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 25)
        Me.Label6.Text = "Buscar:"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(60, 22)
        Me.TextBox6.Size = New System.Drawing.Size(240, 20)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.TabIndex = 1
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(310, 23)
        Me.RadioButton1.Text = "Empieza con"
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 2
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(410, 23)
        Me.RadioButton2.Text = "Contiene"
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 3
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(550, 18)
        Me.Button4.Size = New System.Drawing.Size(80, 26)
        Me.Button4.Text = "Ocultar"
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 4
        '
        'ListView2
        '
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.FullRowSelect = True
        Me.ListView2.MultiSelect = False
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(10, 52)
        Me.ListView2.Size = New System.Drawing.Size(620, 278)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.TabIndex = 5
        '
        'recepcion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.ListView2)
        Me.Name = "recepcion"
        Me.Text = "Recepcion de Mercancia"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
End Class
