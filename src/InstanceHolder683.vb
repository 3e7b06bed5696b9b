Friend NotInheritable Class InstanceHolder683
    Public Shared Sub SetValue(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
End Class
