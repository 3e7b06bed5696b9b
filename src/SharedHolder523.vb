Friend NotInheritable Class SharedHolder523
    Friend Shared Function ToNullable(Of T As Structure)(value As T) As T?
        Return New T?(value)
    End Function
End Class
