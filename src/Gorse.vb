Friend NotInheritable Class Gorse
    Public Shared Function Invoke(edit As DevExpress.XtraEditors.ComboBoxEdit) As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Return edit.Properties
    End Function
    Public Shared Function Apply(edit As DevExpress.XtraEditors.ComboBoxEdit) As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Return edit.Properties
    End Function
    Public Shared Function GetProperties(edit As DevExpress.XtraEditors.ComboBoxEdit) As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Return edit.Properties
    End Function
End Class
