' Stands in for DevExpress: DevExpress.XtraEditors.MemoEdit, a multi-line text box.
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class
End Namespace
