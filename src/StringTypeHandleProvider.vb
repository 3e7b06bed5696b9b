Friend NotInheritable Class StringTypeHandleProvider
    Friend Shared Function GetTypeHandle() As RuntimeTypeHandle
        Return GetType(String).TypeHandle
    End Function
End Class
