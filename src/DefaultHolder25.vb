Friend NotInheritable Class DefaultHolder25
    Public Shared Function Invoke(left As Object, right As Object) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.MultiplyObject(left, right)
    End Function
End Class
