<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class inventarioold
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
        Me.ButtonReporte = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Inventario:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(80, 12)
        Me.ComboBox1.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(190, 15)
        Me.Label2.Text = "Usuario:"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Location = New System.Drawing.Point(245, 12)
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(410, 15)
        Me.Label3.Text = "Fecha:"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Location = New System.Drawing.Point(455, 12)
        Me.TextBox2.Size = New System.Drawing.Size(110, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 5
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.AutoCheck = False
        Me.CheckBox1.Location = New System.Drawing.Point(585, 14)
        Me.CheckBox1.Text = "Actualizado"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 6
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(12, 44)
        Me.ListView1.Size = New System.Drawing.Size(836, 300)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.MultiSelect = False
        Me.ListView1.HideSelection = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 360)
        Me.Button1.Size = New System.Drawing.Size(150, 30)
        Me.Button1.Text = "Actualizar Stock"
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 8
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(328, 352)
        Me.GroupBox3.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox3.Text = "Como desea aplicar el inventario al stock?"
        Me.GroupBox3.Visible = False
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabIndex = 9
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(10, 24)
        Me.Button3.Size = New System.Drawing.Size(160, 44)
        Me.Button3.Text = "Solo los articulos contados"
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(178, 24)
        Me.Button4.Size = New System.Drawing.Size(240, 44)
        Me.Button4.Text = "Todos (los no contados quedan en 0)"
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 1
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(426, 24)
        Me.Button5.Size = New System.Drawing.Size(84, 44)
        Me.Button5.Text = "Cancelar"
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 2
        '
        'ButtonReporte
        '
        Me.ButtonReporte.Location = New System.Drawing.Point(170, 360)
        Me.ButtonReporte.Size = New System.Drawing.Size(150, 30)
        Me.ButtonReporte.Text = "Reporte"
        Me.ButtonReporte.Name = "ButtonReporte"
        Me.ButtonReporte.UseVisualStyleBackColor = True
        '
        'inventarioold
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 440)
        Me.Controls.Add(Me.ButtonReporte)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.Name = "inventarioold"
        Me.Text = "Aplicar Inventario al Stock"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ButtonReporte As System.Windows.Forms.Button
End Class
