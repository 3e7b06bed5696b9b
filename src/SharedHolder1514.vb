Friend NotInheritable Class SharedHolder1514
    Friend Shared Function ToNullable(Of T As Structure)(value As T) As T?
        Return New T?(value)
    End Function
End Class
