Friend NotInheritable Class ResourceObjectProvider
    Public Shared Function Apply(resources As System.ComponentModel.ComponentResourceManager, name As String) As Object
        Return resources.GetObject(name)
    End Function
End Class
