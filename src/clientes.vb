Public Class clientes

    ''' <summary>
    ''' Hidden, not closed, when left: each time it is shown it lists what the database holds now.
    ''' </summary>
    Private Sub clientes_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Mainmenu.seccion("clientes")
        clienteslist()
        id.Text = ""
    End Sub

    Private Sub clientes_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("clientes")
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        buscarcli()
        id.Text = ""
    End Sub

    ''' <summary>
    ''' The selected row's N_Cliente and Nombre, read by the toolbar's edit and delete.
    ''' </summary>
    Private Sub ListView1_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ListView1.ItemSelectionChanged
        If e.IsSelected Then
            id.Text = e.Item.SubItems(0).Text
            nombre.Text = e.Item.SubItems(1).Text
        End If
    End Sub

    Private Sub clientes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Mainmenu.seccion("clientes")
            salirclick()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        exclientes()
    End Sub
End Class
