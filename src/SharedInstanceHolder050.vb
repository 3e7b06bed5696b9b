Friend NotInheritable Class SharedInstanceHolder050
    Friend Shared Sub Remove(items As Object, item As Object)
        items.Remove(item)
    End Sub
End Class
