Friend NotInheritable Class PhotoHolder045
    Public Shared Sub Invoke(grid As DevExpress.XtraVerticalGrid.VGridControl, width As Integer)
        grid.RecordWidth = width
    End Sub
    Public Shared Sub Execute(grid As DevExpress.XtraVerticalGrid.VGridControl, width As Integer)
        grid.RecordWidth = width
    End Sub
End Class
