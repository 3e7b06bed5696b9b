Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class SlotHolder094
    Friend Shared Sub Invoke(properties As RepositoryItemTextEdit, passwordChar As Char)
        properties.PasswordChar = passwordChar
    End Sub
End Class
