Friend NotInheritable Class SharedInstanceHolder108
    Friend Shared Sub Offset(ByRef point As Point, dx As Integer, dy As Integer)
        point.Offset(dx, dy)
    End Sub
End Class
