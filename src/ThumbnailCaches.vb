Friend NotInheritable Class ThumbnailCaches
    Friend Shared Sub Apply(target As Control, location As Point)
        target.Location = location
    End Sub
End Class
