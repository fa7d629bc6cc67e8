Public Class usuarios

    Private Sub usuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mainmenu.seccion("usuarios")
        userlist()
    End Sub

    Private Sub usuarios_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("usuarios")
    End Sub

    ''' <summary>
    ''' The selected row's Usuario, read by userfill and deluser.
    ''' </summary>
    Private Sub ListView1_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ListView1.ItemSelectionChanged
        If e.IsSelected Then id.Text = e.Item.SubItems(0).Text
    End Sub

    Private Sub usuarios_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Mainmenu.seccion("usuarios")
            salirclick()
        End If
    End Sub
End Class
