Public Class inventario

End Class
