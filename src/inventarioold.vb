Public Class inventarioold

End Class
