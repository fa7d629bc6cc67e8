''' <summary>
''' Form whose Button1 saves through savemaquina; closing this form ends the whole application
''' through Application.Exit, not only the form.
''' </summary>
Public Class maquinas

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        savemaquina()
    End Sub

    Private Sub maquinas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub

    Private Sub maquinas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
