''' <summary>
''' Form of the etiquetas section: each time it becomes visible it sets the section and calls
''' etilist and cargarimpresora, and typing in TextBox4 calls etilist again. Activation marks the
''' section again so the toolbar acts here. Button1 calls SETPRINTETILIST, Button2 calls
''' llenarimpresoras, and Button3 shows modifietiquetas.
''' </summary>
Public Class etiquetas

    ''' <summary>
    ''' Hidden, not closed, when left: each time it is shown it lists what the database holds now.
    ''' </summary>
    Private Sub etiquetas_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Mainmenu.seccion("etiquetas")
        etilist()
        cargarimpresora()
    End Sub

    Private Sub etiquetas_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("etiquetas")
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        etilist()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SETPRINTETILIST()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        llenarimpresoras()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        modifietiquetas.Show()
    End Sub
End Class
