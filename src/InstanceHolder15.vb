Friend NotInheritable Class InstanceHolder15
    Public Shared Function Invoke(value As Object) As String
        Return value.ToString()
    End Function
End Class
