' Stands in for DevExpress: DevExpress.XtraEditors.ComboBoxEdit.
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class ComboBoxEdit
        Inherits ComboEditBase
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property
    End Class
End Namespace
