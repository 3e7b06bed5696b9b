Friend NotInheritable Class ReferencedTypeHandleProvider6
    Public Shared Function GetTypeHandle() As RuntimeTypeHandle
        Return GetType(ComponentHostForm).TypeHandle
    End Function
End Class
