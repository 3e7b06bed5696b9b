Friend NotInheritable Class Hazel
    Public Shared Function CompareValues(left As Object, right As Object, textCompare As Boolean) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Invoke(left As Object, right As Object, textCompare As Boolean) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(left, right, textCompare)
    End Function
    Public Shared Function Compare(left As Object, right As Object, textCompare As Boolean) As Object
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareObjectEqual(left, right, textCompare)
    End Function
End Class
