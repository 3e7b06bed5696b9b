Friend NotInheritable Class SharedInstanceHolder095
    Friend Shared Sub Create(ByRef size As SizeF, width As Single, height As Single)
        size = New SizeF(width, height)
    End Sub
End Class
