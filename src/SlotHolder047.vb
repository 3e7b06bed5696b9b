Friend NotInheritable Class SlotHolder047
    Friend Shared Sub Apply(target As Object, image As Image)
        target.Image = image
    End Sub
End Class
