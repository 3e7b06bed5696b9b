Friend NotInheritable Class RowCollection
    Public Shared Sub Invoke(list As IList, item As Object)
        list.Add(item)
    End Sub
End Class
