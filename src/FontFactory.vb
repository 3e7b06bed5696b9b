Friend NotInheritable Class FontFactory
    Public Shared Function Create(prototype As Font, style As FontStyle) As Font
        Return New Font(prototype, style)
    End Function
End Class
