Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class TextAssigner
    Friend Shared Sub Invoke(properties As RepositoryItemTextEdit, text As String)
        properties.NullText = text
    End Sub
End Class
