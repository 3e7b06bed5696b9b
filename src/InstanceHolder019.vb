Friend NotInheritable Class InstanceHolder019
    Public Shared Function Format(value As Date) As String
        Return value.ToString()
    End Function
End Class
