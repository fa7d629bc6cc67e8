Public Class confiter

End Class
