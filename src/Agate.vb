Friend NotInheritable Class Agate
    Public Shared Function Invoke(left As Object, right As Object, textCompare As Boolean) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectLess(left, right, textCompare)
    End Function
End Class
