Public Class RED

End Class
