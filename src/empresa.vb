Public Class empresa

End Class
