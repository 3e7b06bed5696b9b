Friend NotInheritable Class PopoverHost
    Public Shared Function ObjectEquals(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function AreEqual(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Invoke(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Matches(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Map(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Run(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Apply(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function ValueEquals(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Compare(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Check(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
End Class
