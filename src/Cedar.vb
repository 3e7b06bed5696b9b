Friend NotInheritable Class Cedar
    Public Shared Sub Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit, source As Object)
        properties.DataSource = source
    End Sub
    Public Shared Sub SetDataSource(properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit, source As Object)
        properties.DataSource = source
    End Sub
    Public Shared Sub Execute(properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit, source As Object)
        properties.DataSource = source
    End Sub
End Class
