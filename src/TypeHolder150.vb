Imports DevExpress.XtraGrid

Friend NotInheritable Class TypeHolder150
    Friend Shared Sub Invoke(levels As GridLevelNodeCollection, nodes As GridLevelNode())
        levels.AddRange(nodes)
    End Sub
End Class
