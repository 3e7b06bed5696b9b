Friend NotInheritable Class ListSetter
    Public Shared Sub SetEditValue(edit As DevExpress.XtraEditors.BaseEdit, value As Object)
        edit.EditValue = value
    End Sub
End Class
