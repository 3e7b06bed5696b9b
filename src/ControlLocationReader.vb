Friend NotInheritable Class ControlLocationReader
    Public Shared Function Read(control As Control) As Integer
        Return control.Left
    End Function
    Public Shared Function Run(control As Control) As Integer
        Return control.Left
    End Function
End Class
