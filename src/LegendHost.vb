Friend NotInheritable Class LegendHost
    Public Shared Function Apply(column As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.Utils.AppearanceObject
        Return column.AppearanceCell
    End Function
    Public Shared Function Invoke(column As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.Utils.AppearanceObject
        Return column.AppearanceCell
    End Function
End Class
