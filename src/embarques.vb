Public Class embarques

End Class
