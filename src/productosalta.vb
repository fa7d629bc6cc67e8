Public Class productosalta

    ' productos' Load has filled the combos already, and prodsele may have chosen their items
    ' before this first Show; refilling them here would clear that choice.
    Private Sub productosalta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ComboBox1.Items.Count = 0 Then prodcombos()
    End Sub

    ''' <summary>
    ''' nuevoclick enables TextBox1 (prodsele disables it). A new product starts with no category,
    ''' supplier or unit chosen, so no id from an earlier product is saved with it.
    ''' </summary>
    Private Sub productosalta_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible And TextBox1.Enabled Then
            ComboBox1.SelectedIndex = -1
            ComboBox2.SelectedIndex = -1
            ComboBox3.SelectedIndex = -1
            Label10.Text = ""
            Label11.Text = ""
            Label12.Text = ""
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        selcat()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        provcat()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        medcat()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        prodalta()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        produpdate()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Mainmenu.abrir(categorias, "")
    End Sub

    ''' <summary>
    ''' Cancel: back to the product list with the toolbar enabled, as after a save.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Hide()
        Mainmenu.abrir(productos, "articulos")
    End Sub

    Private Sub productosalta_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Button2.PerformClick()
        End If
    End Sub
End Class
