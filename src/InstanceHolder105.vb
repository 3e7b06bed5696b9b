Friend NotInheritable Class InstanceHolder105
    Public Shared Function Invoke(edit As DevExpress.XtraEditors.DateEdit) As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Return edit.Properties
    End Function
    Public Shared Function Apply(edit As DevExpress.XtraEditors.DateEdit) As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Return edit.Properties
    End Function
End Class
