Friend NotInheritable Class ProtectedInstanceHolder059
    Public Shared Sub Invoke(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
    Public Shared Sub SetValue(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
End Class
