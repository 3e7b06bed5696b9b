Friend NotInheritable Class InstanceHolder163
    Public Shared Sub Execute(properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit, member As String)
        properties.ValueMember = member
    End Sub
End Class
