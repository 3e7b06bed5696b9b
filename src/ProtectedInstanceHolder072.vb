Friend NotInheritable Class ProtectedInstanceHolder072
    Public Shared Sub Invoke(edit As DevExpress.XtraEditors.ProgressBarControl, value As Object)
        edit.EditValue = value
    End Sub
    Public Shared Sub SetEditValue(edit As DevExpress.XtraEditors.ProgressBarControl, value As Object)
        edit.EditValue = value
    End Sub
End Class
