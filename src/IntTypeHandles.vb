Friend NotInheritable Class IntTypeHandles
    Public Shared Function TypeHandleOfInt() As RuntimeTypeHandle
        Return GetType(Integer).TypeHandle
    End Function
End Class
