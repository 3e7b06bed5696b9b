Friend NotInheritable Class PhotoHolder069
    Public Shared Sub Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit, mode As DevExpress.XtraEditors.Controls.PictureSizeMode)
        properties.SizeMode = mode
    End Sub
End Class
