Public Class terminal

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        terlist()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        impter()
    End Sub

    ''' <summary>
    ''' Receptions and shipments of the terminal opened by sqlCE (conCE stays open).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        terrecepcion.MdiParent = Mainmenu
        terrecepcion.StartPosition = "0,0"
        terrecepcion.Left = 0
        terrecepcion.Top = 88
        terrecepcion.Show()
        terrecepcion.BringToFront()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
    End Sub
End Class
