Friend NotInheritable Class PhotoHolder006
    Public Shared Sub Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit, value As Boolean)
        properties.ShowMenu = value
    End Sub
End Class
