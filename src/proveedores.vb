Public Class proveedores

End Class
