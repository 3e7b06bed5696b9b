Friend NotInheritable Class RowCounter
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.RowCount
    End Function
    Public Shared Function Count(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.RowCount
    End Function
    Public Shared Function GetCount(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.RowCount
    End Function
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.RowCount
    End Function
    Public Shared Function GetRowCount(view As DevExpress.XtraGrid.Views.Grid.GridView) As Integer
        Return view.RowCount
    End Function
End Class
