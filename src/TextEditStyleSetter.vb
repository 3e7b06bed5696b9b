Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class TextEditStyleSetter
    Friend Shared Sub Invoke(properties As RepositoryItemButtonEdit, style As TextEditStyles)
        properties.TextEditStyle = style
    End Sub
End Class
