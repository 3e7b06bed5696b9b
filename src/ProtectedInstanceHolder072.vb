Friend NotInheritable Class ProtectedInstanceHolder072
    Public Shared Sub Invoke(edit As Object, value As Object)
        edit.EditValue = value
    End Sub
    Public Shared Sub SetEditValue(edit As Object, value As Object)
        edit.EditValue = value
    End Sub
End Class
