Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class TypeHolder118
    Friend Shared Function Create() As RepositoryItemGridLookUpEdit
        Return New RepositoryItemGridLookUpEdit()
    End Function
End Class
