Friend NotInheritable Class ObjectIdentityProvider
    Public Shared Function Unwrap(value As Object) As Object
        Return Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
    End Function
    Public Shared Function Invoke(value As Object) As Object
        Return Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
    End Function
    Public Shared Function GetValue(value As Object) As Object
        Return Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
    End Function
    Public Shared Function Resolve(value As Object) As Object
        Return Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
    End Function
    Public Shared Function Run(value As Object) As Object
        Return Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
    End Function
    Public Shared Function Evaluate(value As Object) As Object
        Return Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
    End Function
    Public Shared Function Pass(value As Object) As Object
        Return Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
    End Function
End Class
