Public Class proveedoresalta

End Class
