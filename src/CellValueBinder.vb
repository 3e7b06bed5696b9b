Friend NotInheritable Class CellValueBinder
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
        options.Editable = value
    End Sub
    Public Shared Sub SetFlag(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
        options.Editable = value
    End Sub
    Public Shared Sub SetEditable(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
        options.Editable = value
    End Sub
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsBehavior, value As Boolean)
        options.Editable = value
    End Sub
End Class
