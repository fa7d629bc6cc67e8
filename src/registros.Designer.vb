<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class registros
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
        Me.ButtonRecDetalleImp = New System.Windows.Forms.Button()
        Me.ButtonRecImprimir = New System.Windows.Forms.Button()
        Me.ButtonRecUsuario = New System.Windows.Forms.Button()
        Me.ButtonRecFechas = New System.Windows.Forms.Button()
        Me.ButtonEmbDetalleImp = New System.Windows.Forms.Button()
        Me.ButtonEmbImprimir = New System.Windows.Forms.Button()
        Me.ButtonEmbUsuario = New System.Windows.Forms.Button()
        Me.ButtonEmbFechas = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(984, 250)
        Me.GroupBox1.Text = "Embarques"
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 0
        '
        'ListView1
        '
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.MultiSelect = False
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(10, 20)
        Me.ListView1.Size = New System.Drawing.Size(600, 184)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 216)
        Me.CheckBox1.Text = "Solo embarques de terminal"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(620, 23)
        Me.Label10.Text = "Embarque N°:"
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(700, 20)
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(620, 49)
        Me.Label11.Text = "Embarco:"
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(700, 46)
        Me.TextBox2.Size = New System.Drawing.Size(270, 20)
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(620, 75)
        Me.Label12.Text = "Cliente:"
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(700, 72)
        Me.TextBox3.Size = New System.Drawing.Size(270, 20)
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(620, 101)
        Me.Label13.Text = "Fecha:"
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 8
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(700, 98)
        Me.TextBox4.Size = New System.Drawing.Size(270, 20)
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(850, 18)
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.Text = "Ver Detalle"
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(620, 127)
        Me.Label14.Text = "Usuario:"
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 11
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(700, 124)
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 12
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(620, 153)
        Me.Label15.Text = "Del:"
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 13
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(700, 150)
        Me.TextBox9.Size = New System.Drawing.Size(90, 20)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(796, 153)
        Me.Label16.Text = "Al:"
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 15
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(820, 150)
        Me.TextBox10.Size = New System.Drawing.Size(90, 20)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(912, 153)
        Me.Label17.Text = "dd/mm/aaaa"
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 17
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(700, 174)
        Me.CheckBox3.Text = "Reporte por usuario y fechas"
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 18
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 262)
        Me.GroupBox2.Size = New System.Drawing.Size(984, 250)
        Me.GroupBox2.Text = "Recepciones"
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 1
        '
        'ListView2
        '
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.FullRowSelect = True
        Me.ListView2.MultiSelect = False
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(10, 20)
        Me.ListView2.Size = New System.Drawing.Size(600, 184)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.TabIndex = 0
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(10, 216)
        Me.CheckBox2.Text = "Solo recepciones de terminal"
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 1
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(620, 23)
        Me.Label50.Text = "Recepcion N°:"
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 2
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(700, 20)
        Me.TextBox8.Size = New System.Drawing.Size(120, 20)
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.TabIndex = 3
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(620, 49)
        Me.Label51.Text = "Recibio:"
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 4
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(700, 46)
        Me.TextBox7.Size = New System.Drawing.Size(270, 20)
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.TabIndex = 5
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(620, 75)
        Me.Label52.Text = "Proveedor:"
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 6
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(700, 72)
        Me.TextBox6.Size = New System.Drawing.Size(270, 20)
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.TabIndex = 7
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(620, 101)
        Me.Label53.Text = "Fecha:"
        Me.Label53.Name = "Label53"
        Me.Label53.TabIndex = 8
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(700, 98)
        Me.TextBox5.Size = New System.Drawing.Size(270, 20)
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.TabIndex = 9
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(850, 18)
        Me.Button2.Size = New System.Drawing.Size(120, 24)
        Me.Button2.Text = "Ver Detalle"
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 10
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(620, 127)
        Me.Label54.Text = "Usuario:"
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 11
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Location = New System.Drawing.Point(700, 124)
        Me.ComboBox2.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.TabIndex = 12
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(620, 153)
        Me.Label55.Text = "Del:"
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 13
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(700, 150)
        Me.TextBox11.Size = New System.Drawing.Size(90, 20)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.TabIndex = 14
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(796, 153)
        Me.Label56.Text = "Al:"
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 15
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(820, 150)
        Me.TextBox12.Size = New System.Drawing.Size(90, 20)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.TabIndex = 16
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(912, 153)
        Me.Label57.Text = "dd/mm/aaaa"
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 17
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(700, 174)
        Me.CheckBox4.Text = "Reporte por usuario y fechas"
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 18
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(892, 520)
        Me.Button5.Size = New System.Drawing.Size(100, 26)
        Me.Button5.Text = "Cerrar"
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Size = New System.Drawing.Size(984, 250)
        Me.GroupBox3.Text = "Detalle de Embarque"
        Me.GroupBox3.Visible = False
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabIndex = 3
        '
        'ListView3
        '
        Me.ListView3.View = System.Windows.Forms.View.Details
        Me.ListView3.FullRowSelect = True
        Me.ListView3.MultiSelect = False
        Me.ListView3.HideSelection = False
        Me.ListView3.Location = New System.Drawing.Point(10, 20)
        Me.ListView3.Size = New System.Drawing.Size(964, 190)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(854, 216)
        Me.Button3.Size = New System.Drawing.Size(120, 26)
        Me.Button3.Text = "Ocultar Detalle"
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 262)
        Me.GroupBox4.Size = New System.Drawing.Size(984, 250)
        Me.GroupBox4.Text = "Detalle de Recepcion"
        Me.GroupBox4.Visible = False
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabIndex = 4
        '
        'ListView4
        '
        Me.ListView4.View = System.Windows.Forms.View.Details
        Me.ListView4.FullRowSelect = True
        Me.ListView4.MultiSelect = False
        Me.ListView4.HideSelection = False
        Me.ListView4.Location = New System.Drawing.Point(10, 20)
        Me.ListView4.Size = New System.Drawing.Size(964, 190)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(854, 216)
        Me.Button4.Size = New System.Drawing.Size(120, 26)
        Me.Button4.Text = "Ocultar Detalle"
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 1
        '
        'ButtonEmbFechas
        '
        Me.ButtonEmbFechas.Location = New System.Drawing.Point(620, 204)
        Me.ButtonEmbFechas.Size = New System.Drawing.Size(110, 26)
        Me.ButtonEmbFechas.Text = "Por fechas"
        Me.ButtonEmbFechas.Name = "ButtonEmbFechas"
        Me.ButtonEmbFechas.UseVisualStyleBackColor = True
        '
        'ButtonEmbUsuario
        '
        Me.ButtonEmbUsuario.Location = New System.Drawing.Point(740, 204)
        Me.ButtonEmbUsuario.Size = New System.Drawing.Size(110, 26)
        Me.ButtonEmbUsuario.Text = "Por usuario"
        Me.ButtonEmbUsuario.Name = "ButtonEmbUsuario"
        Me.ButtonEmbUsuario.UseVisualStyleBackColor = True
        '
        'ButtonEmbImprimir
        '
        Me.ButtonEmbImprimir.Location = New System.Drawing.Point(860, 204)
        Me.ButtonEmbImprimir.Size = New System.Drawing.Size(110, 26)
        Me.ButtonEmbImprimir.Text = "Imprimir lista"
        Me.ButtonEmbImprimir.Name = "ButtonEmbImprimir"
        Me.ButtonEmbImprimir.UseVisualStyleBackColor = True
        '
        'ButtonEmbDetalleImp
        '
        Me.ButtonEmbDetalleImp.Location = New System.Drawing.Point(734, 216)
        Me.ButtonEmbDetalleImp.Size = New System.Drawing.Size(110, 26)
        Me.ButtonEmbDetalleImp.Text = "Imprimir detalle"
        Me.ButtonEmbDetalleImp.Name = "ButtonEmbDetalleImp"
        Me.ButtonEmbDetalleImp.UseVisualStyleBackColor = True
        '
        'ButtonRecFechas
        '
        Me.ButtonRecFechas.Location = New System.Drawing.Point(620, 204)
        Me.ButtonRecFechas.Size = New System.Drawing.Size(110, 26)
        Me.ButtonRecFechas.Text = "Por fechas"
        Me.ButtonRecFechas.Name = "ButtonRecFechas"
        Me.ButtonRecFechas.UseVisualStyleBackColor = True
        '
        'ButtonRecUsuario
        '
        Me.ButtonRecUsuario.Location = New System.Drawing.Point(740, 204)
        Me.ButtonRecUsuario.Size = New System.Drawing.Size(110, 26)
        Me.ButtonRecUsuario.Text = "Por usuario"
        Me.ButtonRecUsuario.Name = "ButtonRecUsuario"
        Me.ButtonRecUsuario.UseVisualStyleBackColor = True
        '
        'ButtonRecImprimir
        '
        Me.ButtonRecImprimir.Location = New System.Drawing.Point(860, 204)
        Me.ButtonRecImprimir.Size = New System.Drawing.Size(110, 26)
        Me.ButtonRecImprimir.Text = "Imprimir lista"
        Me.ButtonRecImprimir.Name = "ButtonRecImprimir"
        Me.ButtonRecImprimir.UseVisualStyleBackColor = True
        '
        'ButtonRecDetalleImp
        '
        Me.ButtonRecDetalleImp.Location = New System.Drawing.Point(734, 216)
        Me.ButtonRecDetalleImp.Size = New System.Drawing.Size(110, 26)
        Me.ButtonRecDetalleImp.Text = "Imprimir detalle"
        Me.ButtonRecDetalleImp.Name = "ButtonRecDetalleImp"
        Me.ButtonRecDetalleImp.UseVisualStyleBackColor = True
        '
        'registros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 552)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonEmbImprimir)
        Me.GroupBox1.Controls.Add(Me.ButtonEmbUsuario)
        Me.GroupBox1.Controls.Add(Me.ButtonEmbFechas)
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.ButtonRecImprimir)
        Me.GroupBox2.Controls.Add(Me.ButtonRecUsuario)
        Me.GroupBox2.Controls.Add(Me.ButtonRecFechas)
        Me.GroupBox2.Controls.Add(Me.ListView2)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.ButtonEmbDetalleImp)
        Me.GroupBox3.Controls.Add(Me.ListView3)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.ButtonRecDetalleImp)
        Me.GroupBox4.Controls.Add(Me.ListView4)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.Name = "registros"
        Me.Text = "Registros de Embarques y Recepciones"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ButtonEmbFechas As System.Windows.Forms.Button
    Friend WithEvents ButtonEmbUsuario As System.Windows.Forms.Button
    Friend WithEvents ButtonEmbImprimir As System.Windows.Forms.Button
    Friend WithEvents ButtonEmbDetalleImp As System.Windows.Forms.Button
    Friend WithEvents ButtonRecFechas As System.Windows.Forms.Button
    Friend WithEvents ButtonRecUsuario As System.Windows.Forms.Button
    Friend WithEvents ButtonRecImprimir As System.Windows.Forms.Button
    Friend WithEvents ButtonRecDetalleImp As System.Windows.Forms.Button
End Class
