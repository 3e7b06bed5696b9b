' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class
End Namespace
