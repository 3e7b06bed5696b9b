Friend NotInheritable Class DefaultHolder32
    Public Shared Function Create() As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Return New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
    End Function
End Class
