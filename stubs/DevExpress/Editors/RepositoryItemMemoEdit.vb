' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars
        Public Property WordWrap As Boolean = True
        Public Property AcceptsReturn As Boolean = True
    End Class
End Namespace
