Friend NotInheritable Class SharedHolder030
    Friend Shared Function AsRows(table As DataTable) As EnumerableRowCollection(Of DataRow)
        Return table.AsEnumerable()
    End Function
End Class
