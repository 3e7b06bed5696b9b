Friend NotInheritable Class TypeHolder105
    Friend Shared Function Invoke(screen As Screen) As Rectangle
        Return screen.Bounds
    End Function
End Class
