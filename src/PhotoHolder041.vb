Friend NotInheritable Class PhotoHolder041
    Public Shared Function Invoke(value As Long?) As Boolean
        Return value.HasValue
    End Function
End Class
