Friend NotInheritable Class InstanceHolder492
    Public Shared Function GetView(table As DataTable) As DataView
        Return table.DefaultView
    End Function
End Class
