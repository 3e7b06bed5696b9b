Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SlotHolder031
    Friend Shared Sub Apply(view As ColumnView, rowHandle As Integer)
        view.FocusedRowHandle = rowHandle
    End Sub
    Friend Shared Sub FocusRow(view As ColumnView, rowHandle As Integer)
        view.FocusedRowHandle = rowHandle
    End Sub
    Friend Shared Sub Invoke(view As ColumnView, rowHandle As Integer)
        view.FocusedRowHandle = rowHandle
    End Sub
    Friend Shared Sub SetFocusedRow(view As ColumnView, rowHandle As Integer)
        view.FocusedRowHandle = rowHandle
    End Sub
    Friend Shared Sub SetFocusedRowHandle(view As ColumnView, rowHandle As Integer)
        view.FocusedRowHandle = rowHandle
    End Sub
    Friend Shared Sub SetRow(view As ColumnView, rowHandle As Integer)
        view.FocusedRowHandle = rowHandle
    End Sub
End Class
