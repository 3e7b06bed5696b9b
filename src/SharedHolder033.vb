Friend NotInheritable Class SharedHolder033
    Friend Shared Sub Invoke(target As Control, size As Size)
        target.Size = size
    End Sub
End Class
