Public Class clientesalta

End Class
