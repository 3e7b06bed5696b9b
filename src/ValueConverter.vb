Imports System.Runtime.CompilerServices

Friend NotInheritable Class ValueConverter
    Friend Shared Function Convert(value As Object) As Object
        Return RuntimeHelpers.GetObjectValue(value)
    End Function
    Friend Shared Function Execute(value As Object) As Object
        Return RuntimeHelpers.GetObjectValue(value)
    End Function
    Friend Shared Function Invoke(value As Object) As Object
        Return RuntimeHelpers.GetObjectValue(value)
    End Function
    Friend Shared Function Map(value As Object) As Object
        Return RuntimeHelpers.GetObjectValue(value)
    End Function
    Friend Shared Function Run(value As Object) As Object
        Return RuntimeHelpers.GetObjectValue(value)
    End Function
    Friend Shared Function Unwrap(value As Object) As Object
        Return RuntimeHelpers.GetObjectValue(value)
    End Function
End Class
