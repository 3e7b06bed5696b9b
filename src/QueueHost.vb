Friend NotInheritable Class QueueHost
    Public Shared Function Invoke(value As Long?) As Long
        Return value.Value
    End Function
End Class
