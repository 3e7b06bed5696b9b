Friend NotInheritable Class InstanceHolder57
    Public Shared Sub Apply(control As Control, name As String)
        control.Name = name
    End Sub
    Public Shared Sub Invoke(control As Control, name As String)
        control.Name = name
    End Sub
End Class
