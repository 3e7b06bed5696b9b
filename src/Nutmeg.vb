Friend NotInheritable Class Nutmeg
    Public Shared Function Run(control As Control) As Object
        Return control.Tag
    End Function
End Class
