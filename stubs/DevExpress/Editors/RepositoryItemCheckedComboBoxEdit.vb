' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit.
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Items As New CheckedListBoxItemCollection()
        Public Property SeparatorChar As Char = ","c
    End Class
End Namespace
