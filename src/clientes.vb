Public Class clientes

End Class
