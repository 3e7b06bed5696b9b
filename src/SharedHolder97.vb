Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedHolder97
    Friend Shared Function Apply(edit As CheckEdit) As Boolean
        Return edit.Checked
    End Function
    Friend Shared Function GetValue(edit As CheckEdit) As Boolean
        Return edit.Checked
    End Function
    Friend Shared Function Invoke(edit As CheckEdit) As Boolean
        Return edit.Checked
    End Function
    Friend Shared Function IsChecked(edit As CheckEdit) As Boolean
        Return edit.Checked
    End Function
    Friend Shared Function Run(edit As CheckEdit) As Boolean
        Return edit.Checked
    End Function
End Class
