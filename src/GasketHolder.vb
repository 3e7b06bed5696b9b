Friend NotInheritable Class GasketHolder
    Public Shared Sub Invoke(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
    Public Shared Sub SetValue(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
End Class
