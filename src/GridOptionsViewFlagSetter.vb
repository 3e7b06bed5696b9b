Friend NotInheritable Class GridOptionsViewFlagSetter
    Public Shared Sub Invoke(options As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
        options.ShowViewCaption = value
    End Sub
    Public Shared Sub Apply(options As DevExpress.XtraGrid.Views.Grid.GridOptionsView, value As Boolean)
        options.ShowViewCaption = value
    End Sub
End Class
