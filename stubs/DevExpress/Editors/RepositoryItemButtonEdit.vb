' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit.
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles
        Public ReadOnly Property Buttons As New EditorButtonCollection()
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value
                If TypeOf OwnerEdit Is TextBox Then DirectCast(OwnerEdit, TextBox).ReadOnly = value <> TextEditStyles.Standard OrElse [ReadOnly]
                If TypeOf OwnerEdit Is ComboBox Then DirectCast(OwnerEdit, ComboBox).DropDownStyle = If(value = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            End Set
        End Property
        Friend Sub RaiseButtonPressed(sender As Object, button As EditorButton, Optional click As Boolean = True)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(sender, e)
            If click Then RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class
End Namespace
