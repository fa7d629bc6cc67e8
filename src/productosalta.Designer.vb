<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class productosalta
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
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button5.Name = "Button5"
        Me.Button5.Location = New System.Drawing.Point(10, 40)
        Me.Button5.Text = "Button5"
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Location = New System.Drawing.Point(10, 70)
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Location = New System.Drawing.Point(10, 100)
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Location = New System.Drawing.Point(10, 130)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label10.Name = "Label10"
        Me.Label10.Location = New System.Drawing.Point(10, 160)
        Me.Label10.Text = "Label10"
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(10, 190)
        Me.Label11.Text = "Label11"
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(10, 220)
        Me.Label12.Text = "Label12"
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
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Name = "productosalta"
        Me.Text = "productosalta"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
End Class
