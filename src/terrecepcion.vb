Public Class terrecepcion

    ''' <summary>
    ''' Hidden, not closed, when left: each time it is shown it lists what the database holds now.
    ''' </summary>
    Private Sub terrecepcion_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        reclistt()
        emblistt()
    End Sub

    ''' <summary>
    ''' actrec deletes from the terminal the receptions it imported but does not refill the list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        actrec()
        reclistt()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        actemb()
        emblistt()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
    End Sub
End Class
