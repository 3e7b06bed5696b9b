Friend NotInheritable Class InstanceHolder013
    Public Shared Sub Invoke(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub SetDataSource(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub Apply(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub SetSource(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub Bind(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub Execute(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub Run(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub FillGrid(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
    Public Shared Sub SetValue(grid As DevExpress.XtraGrid.GridControl, source As Object)
        grid.DataSource = source
    End Sub
End Class
