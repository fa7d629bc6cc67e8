Public Class popstock

End Class
