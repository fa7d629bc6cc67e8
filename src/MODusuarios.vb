Module MODusuarios
    Public Sub userfill()
    End Sub
    Public Sub deluser()
    End Sub
End Module
