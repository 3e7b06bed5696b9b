Friend NotInheritable Class ProtectedInstanceHolder064
    Public Shared Sub Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit, text As String)
        properties.NullText = text
    End Sub
End Class
