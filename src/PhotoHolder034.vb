Friend NotInheritable Class PhotoHolder034
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
        options.ReadOnly = value
    End Sub
    Public Shared Sub SetFlag(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
        options.ReadOnly = value
    End Sub
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
        options.ReadOnly = value
    End Sub
End Class
