Friend NotInheritable Class ProtectedHolder3
    Public Shared Sub Execute(edit As Object, value As Object)
        edit.EditValue = value
    End Sub
    Public Shared Sub Run(edit As Object, value As Object)
        edit.EditValue = value
    End Sub
End Class
