Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class ValueHolder
    Friend Shared Function Invoke(view As ColumnView) As Integer
        Return view.FocusedRowHandle
    End Function
    Friend Shared Function Invoke(value As Decimal) As Single
        Return Convert.ToSingle(value)
    End Function
End Class
