' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemFontEdit and RepositoryItemPopupGalleryEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
    End Class
    Public Class RepositoryItemPopupGalleryEdit
        Inherits RepositoryItemButtonEdit
    End Class
End Namespace
