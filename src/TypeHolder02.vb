Friend NotInheritable Class TypeHolder02
    Friend Shared Sub Create(ByRef size As Size, width As Integer, height As Integer)
        size = New Size(width, height)
    End Sub
    Friend Shared Sub Run(ByRef size As Size, width As Integer, height As Integer)
        size = New Size(width, height)
    End Sub
End Class
