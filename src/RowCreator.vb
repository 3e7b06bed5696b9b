Friend NotInheritable Class RowCreator
    Public Shared Function Apply(table As DataTable) As DataRow
        Return table.NewRow()
    End Function
    Public Shared Function Create(table As DataTable) As DataRow
        Return table.NewRow()
    End Function
End Class
