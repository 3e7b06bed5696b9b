Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder048
    Friend Shared Function Apply(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function [Call](left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function Check(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function Compare(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function CompareStrings(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function CompareText(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function Evaluate(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function Execute(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function Invoke(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function Map(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
    Friend Shared Function Run(left As String, right As String, textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
End Class
