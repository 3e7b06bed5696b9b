Friend NotInheritable Class ComboBoxItemCaster
    Public Shared Function ToRepositoryItemComboBox(value As Object) As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Return DirectCast(value, DevExpress.XtraEditors.Repository.RepositoryItemComboBox)
    End Function
End Class
