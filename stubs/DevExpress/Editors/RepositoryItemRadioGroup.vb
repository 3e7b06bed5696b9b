' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup.
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public ReadOnly Property Items As New RadioGroupItemCollection()
    End Class
End Namespace
