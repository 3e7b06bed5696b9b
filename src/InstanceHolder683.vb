Friend NotInheritable Class InstanceHolder683
    Public Shared Sub SetValue(edit As Object, value As Object)
        edit.EditValue = value
    End Sub
End Class
