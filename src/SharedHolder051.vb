Friend NotInheritable Class SharedHolder051
    Friend Shared Function Invoke(condition As Boolean, truePart As Object, falsePart As Object) As Object
        Return IIf(condition, truePart, falsePart)
    End Function
    Friend Shared Function Map(condition As Boolean, truePart As Object, falsePart As Object) As Object
        Return IIf(condition, truePart, falsePart)
    End Function
End Class
