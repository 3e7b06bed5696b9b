Friend NotInheritable Class InstanceHolder108
    Public Shared Sub Invoke(edit As Object, value As Object)
        edit.DisplayMember = value
    End Sub
End Class
