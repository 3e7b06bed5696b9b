Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents repositoryBetonSinif As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents repositoryTextEditL15 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents repositoryTextEditL3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents repositoryPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
End Class
