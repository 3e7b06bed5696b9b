Friend NotInheritable Class ListSetter
    Public Shared Sub SetEditValue(edit As Object, value As Object)
        edit.EditValue = value
    End Sub
End Class
