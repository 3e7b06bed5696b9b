Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder26
    Friend Shared Function Find(source As Object, pattern As Object, compareOption As CompareMethod) As Object
        Return LikeOperator.LikeObject(source, pattern, compareOption)
    End Function
    Friend Shared Function Invoke(source As Object, pattern As Object, compareOption As CompareMethod) As Object
        Return LikeOperator.LikeObject(source, pattern, compareOption)
    End Function
    Friend Shared Function Map(source As Object, pattern As Object, compareOption As CompareMethod) As Object
        Return LikeOperator.LikeObject(source, pattern, compareOption)
    End Function
    Friend Shared Function Run(source As Object, pattern As Object, compareOption As CompareMethod) As Object
        Return LikeOperator.LikeObject(source, pattern, compareOption)
    End Function
End Class
