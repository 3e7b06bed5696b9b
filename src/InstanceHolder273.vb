Friend NotInheritable Class InstanceHolder273
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Views.Grid.GridOptionsFind, value As Boolean)
        options.AllowFindPanel = value
    End Sub
End Class
