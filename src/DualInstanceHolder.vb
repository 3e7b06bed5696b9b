Friend NotInheritable Class DualInstanceHolder
    Public Shared Function GetColumns(table As DataTable) As DataColumnCollection
        Return table.Columns
    End Function
    Public Shared Function Invoke(table As DataTable) As DataColumnCollection
        Return table.Columns
    End Function
End Class
