Friend NotInheritable Class TasselHolder
    Friend Shared Sub Apply(target As Control, size As Size)
        target.Size = size
    End Sub
    Friend Shared Sub Invoke(target As Control, size As Size)
        target.Size = size
    End Sub
End Class
