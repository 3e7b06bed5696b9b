Friend NotInheritable Class SharedHolder064
    Friend Shared Sub Invoke(image As Image, tag As String)
        image.Tag = tag
    End Sub
    Friend Shared Sub SetTag(image As Image, tag As String)
        image.Tag = tag
    End Sub
End Class
