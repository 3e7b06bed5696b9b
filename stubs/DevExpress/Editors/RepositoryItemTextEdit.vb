' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemTextEdit.
Imports DevExpress.XtraEditors.Mask
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer
        Private _passwordChar As Char
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public ReadOnly Property Mask As New MaskProperties()
        Public Event BeforeShowMenu As DevExpress.XtraEditors.Controls.BeforeShowMenuEventHandler
        Friend Sub RaiseBeforeShowMenu(sender As Object, e As DevExpress.XtraEditors.Controls.BeforeShowMenuEventArgs)
            RaiseEvent BeforeShowMenu(sender, e)
        End Sub
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                If TypeOf OwnerEdit Is TextBox Then DirectCast(OwnerEdit, TextBox).MaxLength = If(value > 0, value, 32767)
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                If TypeOf OwnerEdit Is TextBox Then DirectCast(OwnerEdit, TextBox).PasswordChar = value
            End Set
        End Property
    End Class
End Namespace
