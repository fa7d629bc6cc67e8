Public Class categorias

End Class
