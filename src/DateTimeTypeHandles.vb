Friend NotInheritable Class DateTimeTypeHandles
    Public Shared Function TypeHandleOfDateTime() As RuntimeTypeHandle
        Return GetType(Date).TypeHandle
    End Function
End Class
