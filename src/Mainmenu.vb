Public Class Mainmenu
    ' Temporary, until main's Mainmenu (lead) is merged.
    Public Sub seccion(ByVal nombre As String)
        TextBox2.Text = nombre
    End Sub
End Class
