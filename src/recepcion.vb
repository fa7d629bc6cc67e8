''' <summary>
''' Goods-reception window: each code entered in TextBox3 with Enter is added through addlistrec. A
''' line's quantity changes with Button2 or a double-click (modicantrec), Button3 removes a line and
''' Button7 closes the reception. The supplier comes from the GroupBox1 picker, which busprovrec
''' fills and busprovfiltro narrows as TextBox6 changes; a double-click in ListView2 takes a
''' supplier through setprovrec. Load also runs recepcionlast once.
''' </summary>
Public Class recepcion

    Private Sub recepcion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mainmenu.seccion("recepcion")
        recepcionlast()
    End Sub

    Private Sub recepcion_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Mainmenu.seccion("recepcion")
    End Sub

    Private Sub recepcion_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Mainmenu.seccion("recepcion")
            salirclick()
        End If
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            addlistrec()
        End If
    End Sub

    ''' <summary>
    ''' Opens the supplier picker with every supplier listed.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        GroupBox1.Visible = True
        ' BringToFront keeps the picker above the other controls it overlaps on the form.
        GroupBox1.BringToFront()
        busprovrec()
        ' Focus goes to the search box so the user can type a filter at once.
        TextBox6.Focus()
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        busprovfiltro()
    End Sub

    Private Sub ListView2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView2.DoubleClick
        setprovrec()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Only hides the picker; setprovrec is not called.
        GroupBox1.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        recepcionclose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        modicantrec()
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        modicantrec()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        delitemrec()
    End Sub
End Class
