Public Class importarexcel

    ' The two loaders need different grids: the OleDb one binds its own columns (cargarexcel),
    ' the Excel one adds rows into two unbound columns (importararti). So each starts from a
    ' cleared grid.
    Private Sub limpiar()
        DataGridView1.DataSource = Nothing
        DataGridView1.Columns.Clear()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        limpiar()
        cargarexcel()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        limpiar()
        DataGridView1.Columns.Add("Codigo", "Codigo")
        DataGridView1.Columns.Add("Descripcion", "Descripcion")
        importararti()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        altaprodex()
    End Sub

    ' Closing disposes the form; the next use builds it anew, as altaprodex does.
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
