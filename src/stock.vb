Public Class stock

End Class
