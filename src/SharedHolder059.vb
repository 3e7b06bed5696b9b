Friend NotInheritable Class SharedHolder059
    Friend Shared Sub Invoke(images As Object, image As Image)
        images.Remove(image)
    End Sub
End Class
