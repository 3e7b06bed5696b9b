Imports DevExpress.XtraEditors

Friend NotInheritable Class TypeHolder56
    Friend Shared Sub Apply(edit As BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
    Friend Shared Sub Invoke(edit As BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
    Friend Shared Sub SetValue(edit As BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
End Class
