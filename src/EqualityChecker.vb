Friend NotInheritable Class EqualityChecker
    Public Shared Function Check(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Invoke(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Run(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
End Class
