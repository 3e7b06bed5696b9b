Friend NotInheritable Class InstanceHolder453
    Public Shared Sub SetSource(edit As Object, source As Object)
        edit.DataSource = source
    End Sub
    Public Shared Sub Apply(edit As Object, source As Object)
        edit.DataSource = source
    End Sub
    Public Shared Sub Invoke(edit As Object, source As Object)
        edit.DataSource = source
    End Sub
    Public Shared Sub Bind(edit As Object, source As Object)
        edit.DataSource = source
    End Sub
End Class
