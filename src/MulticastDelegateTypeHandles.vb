Friend NotInheritable Class MulticastDelegateTypeHandles
    Public Shared Function TypeHandleOfMulticastDelegate() As RuntimeTypeHandle
        Return GetType(MulticastDelegate).TypeHandle
    End Function
End Class
