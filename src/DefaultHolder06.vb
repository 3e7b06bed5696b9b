Friend NotInheritable Class DefaultHolder06
    Public Shared Function Apply(first As String, second As String) As String
        Return String.Concat(first, second)
    End Function
End Class
