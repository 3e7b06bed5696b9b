Friend NotInheritable Class GridColumnBinder
    Public Shared Sub SetFlag(options As DevExpress.XtraVerticalGrid.VGridOptionsBehavior, value As Boolean)
        options.Editable = value
    End Sub
    Public Shared Sub Apply(options As DevExpress.XtraVerticalGrid.VGridOptionsBehavior, value As Boolean)
        options.Editable = value
    End Sub
End Class
