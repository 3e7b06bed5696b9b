' Stands in for DevExpress: DevExpress.XtraEditors.TextEdit.
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class TextEdit
        Inherits BaseEdit
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property
    End Class
End Namespace
