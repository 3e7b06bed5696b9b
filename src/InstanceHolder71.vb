Friend NotInheritable Class InstanceHolder71
    Public Shared Function Apply(table As DataTable, filter As String) As DataRow()
        Return table.Select(filter)
    End Function
End Class
