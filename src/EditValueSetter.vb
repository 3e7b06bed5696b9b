Friend NotInheritable Class EditValueSetter
    Public Shared Sub Invoke(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
    Public Shared Sub Apply(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
End Class
