Friend NotInheritable Class ProtectedInstanceHolder066
    Public Shared Function Invoke(value As String) As String
        Return value.Trim()
    End Function
    Public Shared Function Normalize(value As String) As String
        Return value.Trim()
    End Function
End Class
