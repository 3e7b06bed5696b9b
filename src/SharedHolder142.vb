Friend NotInheritable Class SharedHolder142
    Friend Shared Function Map() As Color
        Return Color.Empty
    End Function
End Class
