Friend NotInheritable Class InstanceHolder1162
    Public Shared Function Invoke(edit As DevExpress.XtraEditors.TextEdit) As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Return edit.Properties
    End Function
End Class
