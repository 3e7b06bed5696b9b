Friend NotInheritable Class SlotHolder085
    Friend Shared Sub Apply(collection As Object)
        collection.Clear()
    End Sub
    Friend Shared Sub Clear(collection As Object)
        collection.Clear()
    End Sub
    Friend Shared Sub Execute(collection As Object)
        collection.Clear()
    End Sub
    Friend Shared Sub Invoke(collection As Object)
        collection.Clear()
    End Sub
End Class
