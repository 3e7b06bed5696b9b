Friend NotInheritable Class Nutmeg
    Public Shared Function Run(control As Object) As Object
        Return control.Tag
    End Function
End Class
