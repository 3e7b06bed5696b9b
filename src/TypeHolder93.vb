Friend NotInheritable Class TypeHolder93
    Friend Shared Function Run(rectangle As Rectangle) As Size
        Return rectangle.Size
    End Function
End Class
