Friend NotInheritable Class InstanceHolder592
    Public Shared Sub AddColumn(columns As DataColumnCollection, column As DataColumn)
        columns.Add(column)
    End Sub
End Class
