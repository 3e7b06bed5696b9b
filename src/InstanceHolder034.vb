Friend NotInheritable Class InstanceHolder034
    Public Shared Sub Invoke(tables As DataTableCollection, table As DataTable)
        tables.Add(table)
    End Sub
End Class
