Friend NotInheritable Class SharedHolder058
    Friend Shared Sub Apply(target As Control, location As Point)
        target.Location = location
    End Sub
    Friend Shared Sub Invoke(target As Control, location As Point)
        target.Location = location
    End Sub
End Class
