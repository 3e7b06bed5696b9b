Imports DevExpress.XtraGrid

Friend NotInheritable Class SlotHolder118
    Friend Shared Function Invoke(node As GridLevelNode) As GridLevelNodeCollection
        Return node.Nodes
    End Function
End Class
