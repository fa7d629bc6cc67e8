''' <summary>
''' Status page refilled on every activation: it marks status as the toolbar section and shows the
''' user, the machine, the database location (rutabd when TIPCON is 1, otherwise the text before the
''' first ";" of conectstring) and About.Label2's text.
''' </summary>
Public Class StatusMain

    Private Sub StatusMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("status")
        Label2.Text = Usuario
        Label4.Text = MAQUINA
        Label6.Text = If(TIPCON = 1, rutabd, conectstring.Split(";"c)(0))
        Label8.Text = About.Label2.Text
    End Sub

    Private Sub StatusMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            salirclick()
        End If
    End Sub
End Class
