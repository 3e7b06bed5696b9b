Friend NotInheritable Class ProtectedInstanceHolder051
    Public Shared Function Invoke(relations As DataRelationCollection, name As String, parentColumn As DataColumn, childColumn As DataColumn) As DataRelation
        Return relations.Add(name, parentColumn, childColumn)
    End Function
End Class
