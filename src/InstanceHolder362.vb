Friend NotInheritable Class InstanceHolder362
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
        options.ShowFooter = value
    End Sub
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
        options.ShowFooter = value
    End Sub
End Class
