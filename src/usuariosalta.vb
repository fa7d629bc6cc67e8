Public Class usuariosalta

End Class
