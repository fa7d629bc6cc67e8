<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usuariosalta
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(10, 10)
        Me.Button1.Text = "Button1"
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Location = New System.Drawing.Point(10, 40)
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Location = New System.Drawing.Point(10, 70)
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Location = New System.Drawing.Point(10, 100)
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Location = New System.Drawing.Point(10, 130)
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Location = New System.Drawing.Point(10, 160)
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Location = New System.Drawing.Point(10, 190)
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Location = New System.Drawing.Point(10, 220)
        Me.CheckBox7.Text = "CheckBox7"
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(10, 250)
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(10, 280)
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(10, 310)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(10, 340)
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(10, 370)
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(10, 400)
        Me.SuspendLayout()
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Name = "usuariosalta"
        Me.Text = "usuariosalta"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
End Class
