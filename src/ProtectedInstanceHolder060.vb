Friend NotInheritable Class ProtectedInstanceHolder060
    Public Shared Function GetProperties(edit As DevExpress.XtraEditors.CheckedComboBoxEdit) As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
        Return edit.Properties
    End Function
    Public Shared Function Execute(edit As DevExpress.XtraEditors.CheckedComboBoxEdit) As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
        Return edit.Properties
    End Function
    Public Shared Function Run(edit As DevExpress.XtraEditors.CheckedComboBoxEdit) As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
        Return edit.Properties
    End Function
End Class
