Friend NotInheritable Class PhotoHolder065
    Public Shared Sub Invoke(node As DevExpress.XtraGrid.GridLevelNode, relationName As String)
        node.RelationName = relationName
    End Sub
End Class
