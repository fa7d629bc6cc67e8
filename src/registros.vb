''' <summary>
''' Record viewer with two matching halves: ListView1 goes with embreg, detalleembsel and the Emb
''' report buttons, and ListView2 goes with recreg, detallerecsel and the Rec report buttons.
''' Showing the form runs embrecusers and then both list fills, while CheckBox1 and CheckBox2 each
''' refill only their own half. Button1 and Button2 run verdetalleemb and verdetallerec, and Button3
''' and Button4 hide GroupBox3 and GroupBox4 again. Button5 and a user close only hide the form, so
''' the same instance is reused.
''' </summary>
Public Class registros

    ''' <summary>
    ''' Hidden, not closed, when left: each time it is shown it lists what the database holds now.
    ''' </summary>
    Private Sub registros_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        embrecusers()
        embreg()
        recreg()
    End Sub

    Private Sub registros_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            ' Unlike the other list windows, this one sets no section and does not call
            ' salirclick: it just hides.
            e.Cancel = True
            Hide()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        embreg()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        recreg()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' SelectedIndexChanged also fires when a selection is cleared, as when the list is emptied
        ' for a refill, so detalleembsel also runs with no row selected.
        detalleembsel()
    End Sub

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged
        ' The same holds as for ListView1: detallerecsel also runs when the selection is cleared.
        detallerecsel()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        verdetalleemb()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        verdetallerec()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GroupBox3.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        GroupBox4.Visible = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Hide()
    End Sub

    Private Sub ButtonEmbFechas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEmbFechas.Click
        ' The four Emb buttons map one to one to embarquerep, embarquerepuser, reporteemb and
        ' artiembrep; the four Rec buttons below mirror them with the reception routines.
        embarquerep()
    End Sub

    Private Sub ButtonEmbUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEmbUsuario.Click
        embarquerepuser()
    End Sub

    Private Sub ButtonEmbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEmbImprimir.Click
        reporteemb()
    End Sub

    Private Sub ButtonEmbDetalleImp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEmbDetalleImp.Click
        artiembrep()
    End Sub

    Private Sub ButtonRecFechas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRecFechas.Click
        recepcionrep()
    End Sub

    Private Sub ButtonRecUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRecUsuario.Click
        recepcionrepuser()
    End Sub

    Private Sub ButtonRecImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRecImprimir.Click
        reporterec()
    End Sub

    Private Sub ButtonRecDetalleImp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRecDetalleImp.Click
        artirecrep()
    End Sub
End Class
