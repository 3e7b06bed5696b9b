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
    Public Shared Function c10979748b38de911641157d6c7fb43f4(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.Columns.GridColumnCollection
        Return view.Columns
    End Function
End Class
