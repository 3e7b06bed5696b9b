Friend NotInheritable Class ReefHolder
    Public Shared Sub Apply(views As DevExpress.XtraGrid.Repository.ViewRepositoryCollection, values As DevExpress.XtraGrid.Views.Base.BaseView())
        views.AddRange(values)
    End Sub
    Public Shared Sub Invoke(views As DevExpress.XtraGrid.Repository.ViewRepositoryCollection, values As DevExpress.XtraGrid.Views.Base.BaseView())
        views.AddRange(values)
    End Sub
End Class
