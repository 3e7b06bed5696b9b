Friend NotInheritable Class GridLevelNodeArrayFactory
    Public Shared Function CreateArray(length As Integer) As DevExpress.XtraGrid.GridLevelNode()
        Return New DevExpress.XtraGrid.GridLevelNode(length - 1) {}
    End Function
End Class
