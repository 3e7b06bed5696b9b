Friend NotInheritable Class EntryListAppender
    Friend Shared Sub Add(Of T)(list As List(Of T), item As T)
        list.Add(item)
    End Sub
End Class
