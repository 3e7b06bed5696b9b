Friend NotInheritable Class InstanceHolder92
    Public Shared Sub Invoke(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
End Class
