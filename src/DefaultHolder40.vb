Friend NotInheritable Class DefaultHolder40
    Public Shared Function Invoke(left As Object, right As Object, textCompare As Boolean) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectGreater(left, right, textCompare)
    End Function
End Class
