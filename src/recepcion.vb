Public Class recepcion

End Class
