Friend NotInheritable Class RectangleHolder
    Public Shared Sub Create(ByRef target As Rectangle, x As Integer, y As Integer, width As Integer, height As Integer)
        target = New Rectangle(x, y, width, height)
    End Sub
End Class
