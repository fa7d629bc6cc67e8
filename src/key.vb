Public Class key
    Private continuado As Boolean

    Private Sub key_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        noduplex()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        registrar()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        continuar()
    End Sub

    ''' <summary>
    ''' Licensed start: the loading bar fills, then the system goes on.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ProgressBar2.Value < ProgressBar2.Maximum Then
            ProgressBar2.Value = Math.Min(ProgressBar2.Maximum, ProgressBar2.Value + 10)
        Else
            Timer1.Enabled = False
            continuar()
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        asignmaquina()
    End Sub

    ''' <summary>
    ''' Opens the databases once; when the main connection is open this form is hidden (never
    ''' closed: it is the main form) and Timer2 goes on to the workstation check.
    ''' </summary>
    Private Sub continuar()
        If continuado Then Exit Sub
        continuado = True
        NodoInicial()
        If (TIPCON = 1 AndAlso DBACC.State = ConnectionState.Open) OrElse BDEXP.State = ConnectionState.Open Then
            Hide()
            Timer2.Enabled = True
        End If
    End Sub
End Class
