Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SharedHolder044
    Friend Shared Sub Invoke(view As BaseView)
        view.RefreshData()
    End Sub
    Friend Shared Sub Run(view As BaseView)
        view.RefreshData()
    End Sub
End Class
