Friend NotInheritable Class SharedHolder6
    Friend Shared Function HasValue(Of T As Structure)(value As T?) As Boolean
        Return value.HasValue
    End Function
End Class
