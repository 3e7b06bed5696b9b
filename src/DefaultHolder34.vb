Friend NotInheritable Class DefaultHolder34
    Public Shared Function Invoke(left As Object, right As Object) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.DivideObject(left, right)
    End Function
End Class
