Friend NotInheritable Class InstanceHolder0232
    Public Shared Function NewColumn() As DataColumn
        Return New DataColumn()
    End Function
End Class
