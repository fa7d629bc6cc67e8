<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class empresa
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
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Location = New System.Drawing.Point(10, 10)
        Me.CheckBox1.Text = "CheckBox1"
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Location = New System.Drawing.Point(10, 40)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(10, 70)
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Location = New System.Drawing.Point(10, 100)
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(10, 130)
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(10, 160)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(10, 190)
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(10, 220)
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(10, 250)
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Location = New System.Drawing.Point(10, 280)
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Location = New System.Drawing.Point(10, 310)
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Location = New System.Drawing.Point(10, 340)
        Me.SuspendLayout()
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Name = "empresa"
        Me.Text = "empresa"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
End Class
