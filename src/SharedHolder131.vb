Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class SharedHolder131
    Friend Shared Function Apply(edit As SearchLookUpEdit) As RepositoryItemSearchLookUpEdit
        Return edit.Properties
    End Function
End Class
