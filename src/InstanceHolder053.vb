Friend NotInheritable Class InstanceHolder053
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As DevExpress.Utils.EditorShowMode)
        options.EditorShowMode = value
    End Sub
End Class
