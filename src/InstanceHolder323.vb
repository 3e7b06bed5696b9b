Friend NotInheritable Class InstanceHolder323
    Public Shared Sub [Call](Of T)(list As List(Of T), item As T)
        list.Add(item)
    End Sub
End Class
