''' <summary>
''' Stock list window: showing it reloads the list with stocklist and the two filter combos with
''' combosstock. Typing in TextBox7 and switching RadioButton1 both refill the list through
''' stocklistfound. The category and supplier combos refill it through stocklistcat and
''' stocklistprov, and Button1 exports with exstock. A user close is cancelled and passed to
''' salirclick.
''' </summary>
Public Class stock

    ''' <summary>
    ''' Hidden, not closed, when left: each time it is shown it lists what the database holds now.
    ''' </summary>
    Private Sub stock_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Mainmenu.seccion("stock")
        stocklist()
        combosstock()
    End Sub

    Private Sub stock_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("stock")
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        stocklistfound()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged fires both when RadioButton1 becomes checked and when it becomes
        ' unchecked, so either switch refills the list.
        stocklistfound()
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        ' Fires only on a user pick, so combosstock refilling the combo on show does not run a
        ' category filter.
        stocklistcat()
    End Sub

    Private Sub ComboBox2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectionChangeCommitted
        stocklistprov()
    End Sub

    Private Sub stock_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Mainmenu.seccion("stock")
            salirclick()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        exstock()
    End Sub
End Class
