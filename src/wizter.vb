Public Class wizter

    ''' <summary>
    ''' sqlCE shows terminal when the articles are in; terminal opens as an MDI child like the rest.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        terminal.MdiParent = Mainmenu
        terminal.StartPosition = "0,0"
        terminal.Left = 0
        terminal.Top = 88
        sqlCE()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
