Friend NotInheritable Class InstanceHolder772
    Public Shared Function GetRowHandle(e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) As Integer
        Return e.RowHandle
    End Function
    Public Shared Function Invoke(e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) As Integer
        Return e.RowHandle
    End Function
End Class
