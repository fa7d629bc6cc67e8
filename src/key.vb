Public Class key

End Class
