<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RED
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
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button3.Name = "Button3"
        Me.Button3.Location = New System.Drawing.Point(10, 10)
        Me.Button3.Text = "Button3"
        Me.SuspendLayout()
        Me.Controls.Add(Me.Button3)
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Name = "RED"
        Me.Text = "RED"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
