Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedHolder097
    Friend Shared Function Execute(edit As CheckEdit) As Boolean
        Return edit.Checked
    End Function
End Class
