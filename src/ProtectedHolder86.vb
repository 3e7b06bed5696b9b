Friend NotInheritable Class ProtectedHolder86
    Public Shared Function Invoke(grid As DevExpress.XtraGrid.GridControl) As DevExpress.XtraGrid.GridLevelNode
        Return grid.LevelTree
    End Function
End Class
