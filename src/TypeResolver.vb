Friend NotInheritable Class TypeResolver
    Friend Shared Function Resolve(value As Object) As Type
        Return value.GetType()
    End Function
End Class
