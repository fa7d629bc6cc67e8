Public Class proveedores

    ''' <summary>
    ''' Hidden, not closed, when left: each time it is shown it lists what the database holds now.
    ''' </summary>
    Private Sub proveedores_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Mainmenu.seccion("proveedores")
        provelist()
        id.Text = ""
    End Sub

    Private Sub proveedores_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("proveedores")
    End Sub

    ''' <summary>
    ''' The selected row's N_Proveedor and Nombre, read by the toolbar's edit and delete.
    ''' </summary>
    Private Sub ListView1_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles ListView1.ItemSelectionChanged
        If e.IsSelected Then
            id.Text = e.Item.SubItems(0).Text
            nombre.Text = e.Item.SubItems(1).Text
        End If
    End Sub

    Private Sub proveedores_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Mainmenu.seccion("proveedores")
            salirclick()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        exprov()
    End Sub
End Class
