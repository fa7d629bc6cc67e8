<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class proveedores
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
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Location = New System.Drawing.Point(10, 10)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.FullRowSelect = True
        Me.ListView1.MultiSelect = False
        Me.ListView1.Size = New System.Drawing.Size(300, 120)
        Me.id = New System.Windows.Forms.TextBox()
        Me.id.Name = "id"
        Me.id.Location = New System.Drawing.Point(10, 140)
        Me.nombre = New System.Windows.Forms.TextBox()
        Me.nombre.Name = "nombre"
        Me.nombre.Location = New System.Drawing.Point(10, 170)
        Me.SuspendLayout()
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.id)
        Me.Controls.Add(Me.nombre)
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Name = "proveedores"
        Me.Text = "proveedores"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents id As System.Windows.Forms.TextBox
    Friend WithEvents nombre As System.Windows.Forms.TextBox
End Class
