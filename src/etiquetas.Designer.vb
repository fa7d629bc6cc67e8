<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class etiquetas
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
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Location = New System.Drawing.Point(10, 40)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.MultiSelect = False
        Me.ListView1.Size = New System.Drawing.Size(300, 120)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Location = New System.Drawing.Point(10, 170)
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Location = New System.Drawing.Point(10, 200)
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Location = New System.Drawing.Point(10, 230)
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Location = New System.Drawing.Point(10, 260)
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Location = New System.Drawing.Point(10, 290)
        Me.RadioButton5.Text = "RadioButton5"
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(10, 320)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(10, 350)
        Me.SuspendLayout()
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Name = "etiquetas"
        Me.Text = "etiquetas"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
End Class
