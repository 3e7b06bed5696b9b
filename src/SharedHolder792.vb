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
    Friend Shared Function c8a1ec3a5ce87197b4fd0b30211f1ec4e(left As Object, right As Object) As Object
        Return Operators.AndObject(left, right)
    End Function
End Class
