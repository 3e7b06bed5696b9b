Friend NotInheritable Class PhotoHolder102
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumn
        Return view.FocusedColumn
    End Function
    Public Shared Function GetValue(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumn
        Return view.FocusedColumn
    End Function
    Public Shared Function Read(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumn
        Return view.FocusedColumn
    End Function
    Public Shared Function GetColumn(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumn
        Return view.FocusedColumn
    End Function
End Class
