Friend NotInheritable Class InstanceHolder110
    Public Shared Function Add(columns As DataColumnCollection, name As String, type As Type) As DataColumn
        Return columns.Add(name, type)
    End Function
End Class
