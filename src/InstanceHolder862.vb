Friend NotInheritable Class InstanceHolder862
    Public Shared Sub Invoke(control As Control, value As Object)
        control.Tag = value
    End Sub
    Public Shared Sub SetValue(control As Control, value As Object)
        control.Tag = value
    End Sub
    Public Shared Sub Execute(control As Control, value As Object)
        control.Tag = value
    End Sub
End Class
