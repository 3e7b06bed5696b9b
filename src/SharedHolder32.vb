Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedHolder32
    Friend Shared Function Apply(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
    Friend Shared Function Execute(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
    Friend Shared Function Run(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
End Class
