Friend NotInheritable Class ColumnCollectionGetter
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumnCollection
        Return view.Columns
    End Function
    Public Shared Function Read(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumnCollection
        Return view.Columns
    End Function
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumnCollection
        Return view.Columns
    End Function
    Public Shared Function GetColumns(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumnCollection
        Return view.Columns
    End Function
End Class
