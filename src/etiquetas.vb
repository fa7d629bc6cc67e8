Public Class etiquetas

End Class
