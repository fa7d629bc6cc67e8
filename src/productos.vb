''' <summary>
''' Product list window: every refill of ListView1 is followed by seleccion, so the hidden id box
''' never holds a code that is no longer selected. A refill can come from the text search in
''' TextBox7, from RadioButton1, from the category combo (prodlistcat) or from the supplier combo
''' (prodlistprov). Showing the form reloads the list and the combos. The buttons open categories,
''' export, the Excel import and the stock report.
''' </summary>
Public Class productos

    ''' <summary>
    ''' id holds the Codigo of the selected row, so after any refill (no row selected) it is empty
    ''' and Editar or Borrar ask for a new selection.
    ''' </summary>
    Private Sub seleccion()
        If ListView1.SelectedItems.Count > 0 Then
            ' SubItems(0) is the first column; when several rows are selected, only the first
            ' selected row's code is kept.
            id.Text = ListView1.SelectedItems(0).SubItems(0).Text
        Else
            id.Text = ""
        End If
    End Sub

    Private Sub productos_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("articulos")
        seleccion()
    End Sub

    ''' <summary>
    ''' Hidden, not closed, when left: each time it is shown it lists what the database holds now.
    ''' </summary>
    Private Sub productos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Mainmenu.seccion("articulos")
        productolist()
        combosstock()
        prodcombos()
        seleccion()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        seleccion()
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        ' Each keystroke in the search box runs a new list query.
        productolist()
        seleccion()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        productolist()
        seleccion()
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only on a user pick, not when combosstock refills the combo
    ''' in code, so showing the form does not set off a category filter.
    ''' </summary>
    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        prodlistcat()
        seleccion()
    End Sub

    Private Sub ComboBox2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectionChangeCommitted
        prodlistprov()
        seleccion()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Mainmenu.abrir(categorias, "")
    End Sub

    Private Sub productos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Mainmenu.seccion("articulos")
            salirclick()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        exarticulos()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shown directly, not through Mainmenu.abrir as Button1 does.
        importarexcel.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        reporteStock()
    End Sub
End Class
