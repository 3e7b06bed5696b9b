Friend NotInheritable Class HelpHost
    Public Shared Sub Invoke(grid As DevExpress.XtraVerticalGrid.VGridControl, row As DevExpress.XtraVerticalGrid.Rows.BaseRow, recordIndex As Integer, value As Object)
        grid.SetCellValue(row, recordIndex, value)
    End Sub
    Public Shared Sub SetCellValue(grid As DevExpress.XtraVerticalGrid.VGridControl, row As DevExpress.XtraVerticalGrid.Rows.BaseRow, recordIndex As Integer, value As Object)
        grid.SetCellValue(row, recordIndex, value)
    End Sub
End Class
