Public Class proveedoresalta

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        provalta()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        provupdate()
    End Sub

    ''' <summary>
    ''' provsel shows Button1 (update) and nuevoclick hides it; the save button is the other one.
    ''' </summary>
    Private Sub proveedoresalta_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then Button2.Visible = Not Button1.Visible
    End Sub

    ''' <summary>
    ''' Cancel: back to the list, with the toolbar given back.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        Mainmenu.abrir(proveedores, "proveedores")
    End Sub

    Private Sub proveedoresalta_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Button3.PerformClick()
        End If
    End Sub
End Class
