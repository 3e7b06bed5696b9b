Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SlotHolder011
    Friend Shared Function [Call](source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function Contains(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function HasText(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function Invoke(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function IsLike(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function IsMatch(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function MatchText(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function Matches(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function MatchesPattern(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
    Friend Shared Function Run(source As String, pattern As String, compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
End Class
