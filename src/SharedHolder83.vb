Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder83
    Friend Shared Function AreEqual(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Friend Shared Function CompareEqual(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Friend Shared Function Invoke(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Friend Shared Function IsMatch(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Friend Shared Function Matches(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
End Class
