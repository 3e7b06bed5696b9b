Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder792
    Friend Shared Function Combine(left As Object, right As Object) As Object
        Return Operators.AndObject(left, right)
    End Function
    Friend Shared Function [Call](left As Object, right As Object) As Object
        Return Operators.AndObject(left, right)
    End Function
    Friend Shared Function Invoke(left As Object, right As Object) As Object
        Return Operators.AndObject(left, right)
    End Function
    Friend Shared Function AndObject(left As Object, right As Object) As Object
        Return Operators.AndObject(left, right)
    End Function
End Class
