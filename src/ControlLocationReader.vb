Friend NotInheritable Class ControlLocationReader
    Public Shared Function Read(control As Control) As Integer
        Return control.Top
    End Function
    Public Shared Function Run(control As Control) As Integer
        Return control.Top
    End Function
End Class
