''' <summary>
''' Button1 opens the label designer through SETPRINTETI using this form's layout choice, and
''' Button2 disposes the form.
''' </summary>
Public Class modifietiquetas

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SETPRINTETI()
    End Sub
End Class
