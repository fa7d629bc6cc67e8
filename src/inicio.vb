Public Class inicio

End Class
