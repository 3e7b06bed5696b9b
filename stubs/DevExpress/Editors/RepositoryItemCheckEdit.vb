' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""
        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If OwnerEdit IsNot Nothing Then OwnerEdit.Text = value
            End Set
        End Property
    End Class
End Namespace
