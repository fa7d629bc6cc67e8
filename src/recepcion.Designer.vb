<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class recepcion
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
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button10.Name = "Button10"
        Me.Button10.Location = New System.Drawing.Point(10, 10)
        Me.Button10.Text = "Button10"
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button7.Name = "Button7"
        Me.Button7.Location = New System.Drawing.Point(10, 40)
        Me.Button7.Text = "Button7"
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Location = New System.Drawing.Point(10, 70)
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Location = New System.Drawing.Point(10, 100)
        Me.GroupBox2.Text = "GroupBox2"
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Location = New System.Drawing.Point(10, 130)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.MultiSelect = False
        Me.ListView1.Size = New System.Drawing.Size(300, 120)
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Location = New System.Drawing.Point(10, 260)
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.FullRowSelect = True
        Me.ListView2.MultiSelect = False
        Me.ListView2.Size = New System.Drawing.Size(300, 120)
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Location = New System.Drawing.Point(10, 390)
        Me.RadioButton1.Text = "RadioButton1"
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(10, 420)
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(10, 450)
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(10, 480)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(330, 10)
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(330, 40)
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Location = New System.Drawing.Point(330, 70)
        Me.SuspendLayout()
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Name = "recepcion"
        Me.Text = "recepcion"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
End Class
