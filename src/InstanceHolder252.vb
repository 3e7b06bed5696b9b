Friend NotInheritable Class InstanceHolder252
    Public Shared Sub SetError(ex As Exception)
        CompilerServices.ProjectData.SetProjectError(ex)
    End Sub
    Public Shared Sub LogError(ex As Exception)
        CompilerServices.ProjectData.SetProjectError(ex)
    End Sub
End Class
