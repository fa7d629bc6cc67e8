Public Class productosalta

End Class
