Public Class productos

End Class
