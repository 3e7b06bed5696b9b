Friend NotInheritable Class ColorHost
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
        options.ShowGroupPanel = value
    End Sub
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
        options.ShowGroupPanel = value
    End Sub
End Class
