Friend NotInheritable Class HitInfoChecker
    Public Shared Function IsInRow(hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo) As Boolean
        Return hitInfo.InRow
    End Function
    Public Shared Function Check(hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo) As Boolean
        Return hitInfo.InRow
    End Function
End Class
