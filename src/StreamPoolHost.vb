Imports DevExpress.XtraEditors

Friend NotInheritable Class StreamPoolHost
    Friend Shared Function Apply(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
    Friend Shared Function GetValue(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
    Friend Shared Function Invoke(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
    Friend Shared Function Run(edit As BaseEdit) As Object
        Return edit.EditValue
    End Function
End Class
