Friend NotInheritable Class PathResolver
    Public Shared Function Resolve(handle As RuntimeTypeHandle) As Type
        Return Type.GetTypeFromHandle(handle)
    End Function
End Class
