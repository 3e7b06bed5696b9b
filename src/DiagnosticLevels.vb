Friend NotInheritable Class DiagnosticLevels
    Public Shared Sub Execute(properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit, member As String)
        properties.DisplayMember = member
    End Sub
End Class
