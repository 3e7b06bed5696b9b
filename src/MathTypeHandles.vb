Friend NotInheritable Class MathTypeHandles
    Public Shared Function TypeHandleOfMath() As RuntimeTypeHandle
        Return GetType(Math).TypeHandle
    End Function
End Class
