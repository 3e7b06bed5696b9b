Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Friend NotInheritable Class SharedInstanceHolder094
    Friend Shared Function GetRowHandle(hitInfo As GridHitInfo) As Integer
        Return hitInfo.RowHandle
    End Function
    Friend Shared Function Invoke(hitInfo As GridHitInfo) As Integer
        Return hitInfo.RowHandle
    End Function
    Friend Shared Function Read(hitInfo As GridHitInfo) As Integer
        Return hitInfo.RowHandle
    End Function
End Class
