Friend NotInheritable Class ProtectedInstanceHolder069
    Public Shared Sub Apply(controls As Control.ControlCollection, control As Control)
        controls.Add(control)
    End Sub
    Public Shared Sub Invoke(controls As Control.ControlCollection, control As Control)
        controls.Add(control)
    End Sub
End Class
