Friend NotInheritable Class InstanceHolder183
    Public Shared Sub Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer)
        view.DeleteRow(rowHandle)
    End Sub
    Public Shared Sub DeleteRow(view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer)
        view.DeleteRow(rowHandle)
    End Sub
    Public Shared Sub Apply(view As DevExpress.XtraGrid.Views.Grid.GridView, rowHandle As Integer)
        view.DeleteRow(rowHandle)
    End Sub
End Class
