Friend NotInheritable Class DefaultFonts
    Public Shared Function Apply(column As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.XtraGrid.Columns.OptionsColumn
        Return column.OptionsColumn
    End Function
    Public Shared Function Invoke(column As DevExpress.XtraGrid.Columns.GridColumn) As DevExpress.XtraGrid.Columns.OptionsColumn
        Return column.OptionsColumn
    End Function
End Class
