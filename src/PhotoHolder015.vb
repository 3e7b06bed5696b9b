Friend NotInheritable Class PhotoHolder015
    Public Shared Function Apply(properties As DevExpress.XtraEditors.Repository.RepositoryItemComboBox) As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
        Return properties.Items
    End Function
    Public Shared Function GetItems(properties As DevExpress.XtraEditors.Repository.RepositoryItemComboBox) As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
        Return properties.Items
    End Function
    Public Shared Function Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemComboBox) As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
        Return properties.Items
    End Function
End Class
