Friend NotInheritable Class SlotHolder097
    Friend Shared Sub Create(ByRef point As Point, x As Integer, y As Integer)
        point = New Point(x, y)
    End Sub
End Class
