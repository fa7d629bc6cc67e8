Public Class StatusMain

End Class
