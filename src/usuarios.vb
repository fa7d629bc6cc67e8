Public Class usuarios

End Class
