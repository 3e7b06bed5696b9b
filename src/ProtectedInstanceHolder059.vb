Friend NotInheritable Class ProtectedInstanceHolder059
    Public Shared Sub Invoke(edit As Object, value As Object)
        edit.EditValue = value
    End Sub
    Public Shared Sub SetValue(edit As Object, value As Object)
        edit.EditValue = value
    End Sub
End Class
