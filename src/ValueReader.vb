Imports DevExpress.XtraEditors

Friend NotInheritable Class ValueReader
    Friend Shared Function GetValue(edit As BaseEdit) As String
        Return edit.Text
    End Function
End Class
