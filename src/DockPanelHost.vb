Friend NotInheritable Class DockPanelHost
    Public Shared Function Invoke(columns As DevExpress.XtraGrid.Columns.GridColumnCollection, index As Integer) As DevExpress.XtraGrid.Columns.GridColumn
        Return columns(index)
    End Function
End Class
