Friend NotInheritable Class SharedInstanceHolder111
    Friend Shared Function Run(size As Size) As Integer
        Return size.Width
    End Function
End Class
