Friend NotInheritable Class InstanceHolder05
    Public Shared Function Invoke(tables As DataTableCollection, name As String) As DataTable
        Return tables(name)
    End Function
End Class
