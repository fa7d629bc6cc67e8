Public Class Mainmenu

End Class
