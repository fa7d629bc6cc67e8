''' <summary>
''' Login window: Button1 or Enter in TextBox1 both run login, while Button2 and a user close both
''' run Salir, so every way out takes the same path.
''' </summary>
Public Class inicio

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        login()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Swallows the Enter keystroke so the text box neither beeps nor takes it as input
            ' before login runs.
            e.SuppressKeyPress = True
            login()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Salir()
    End Sub

    ''' <summary>
    ''' key is hidden by now, so closing this window asks to end the whole application.
    ''' </summary>
    Private Sub inicio_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Salir()
        End If
    End Sub
End Class
