Friend NotInheritable Class GridLevelNodeFactory
    Public Shared Function Create() As DevExpress.XtraGrid.GridLevelNode
        Return New DevExpress.XtraGrid.GridLevelNode()
    End Function
End Class
