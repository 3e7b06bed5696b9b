Imports DevExpress.XtraGrid.Repository
Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SharedHolder137
    Friend Shared Function Invoke(views As ViewRepositoryCollection, index As Integer) As BaseView
        Return views(index)
    End Function
End Class
