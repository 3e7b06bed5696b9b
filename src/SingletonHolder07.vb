Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class SingletonHolder07
    Friend Shared Function Apply(edit As CheckEdit) As RepositoryItemCheckEdit
        Return edit.Properties
    End Function
    Friend Shared Function Invoke(edit As CheckEdit) As RepositoryItemCheckEdit
        Return edit.Properties
    End Function
End Class
