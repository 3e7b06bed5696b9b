Friend NotInheritable Class SharedInstanceHolder062
    Friend Shared Function Apply(table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
    Friend Shared Function Execute(table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
    Friend Shared Function GetRows(table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
    Friend Shared Function Invoke(table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
    Friend Shared Function InvokeInstance(table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
    Friend Shared Function InvokeOn(table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
    Friend Shared Function Rows(table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
    Friend Shared Function Run(table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
End Class
