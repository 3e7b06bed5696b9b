' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemComboBox.
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Private _items As ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property AutoComplete As Boolean = True
        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                If _items Is Nothing Then
                    _items = New ComboBoxItemCollection()
                    If TypeOf OwnerEdit Is ComboBox Then _items.Target = DirectCast(OwnerEdit, ComboBox).Items
                End If
                Return _items
            End Get
        End Property
    End Class
End Namespace
