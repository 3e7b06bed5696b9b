Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SingletonHolder50
    Friend Shared Function Invoke(value As Object) As Object
        Return Operators.NotObject(value)
    End Function
End Class
