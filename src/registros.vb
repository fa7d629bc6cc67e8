Public Class registros

End Class
