<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class categorias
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
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Text = "Categorias"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'ListView1
        '
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.MultiSelect = False
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(12, 28)
        Me.ListView1.Size = New System.Drawing.Size(240, 220)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 256)
        Me.Button1.Size = New System.Drawing.Size(76, 28)
        Me.Button1.Text = "Nueva"
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(94, 256)
        Me.Button2.Size = New System.Drawing.Size(76, 28)
        Me.Button2.Text = "Renombrar"
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(176, 256)
        Me.Button3.Size = New System.Drawing.Size(76, 28)
        Me.Button3.Text = "Borrar"
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(268, 9)
        Me.Label2.Text = "Medidas"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        '
        'ListView2
        '
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.FullRowSelect = True
        Me.ListView2.MultiSelect = False
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(268, 28)
        Me.ListView2.Size = New System.Drawing.Size(240, 220)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.TabIndex = 6
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(268, 256)
        Me.Button4.Size = New System.Drawing.Size(76, 28)
        Me.Button4.Text = "Nueva"
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 7
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(350, 256)
        Me.Button5.Size = New System.Drawing.Size(76, 28)
        Me.Button5.Text = "Renombrar"
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 8
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(432, 256)
        Me.Button6.Size = New System.Drawing.Size(76, 28)
        Me.Button6.Text = "Borrar"
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 9
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(408, 300)
        Me.Button7.Size = New System.Drawing.Size(100, 30)
        Me.Button7.Text = "Cerrar"
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 10
        '
        'categorias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 340)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "categorias"
        Me.Text = "Categorias y Medidas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
