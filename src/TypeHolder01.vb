Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class TypeHolder01
    Friend Shared Function Create() As RepositoryItemPictureEdit
        Return New RepositoryItemPictureEdit()
    End Function
End Class
