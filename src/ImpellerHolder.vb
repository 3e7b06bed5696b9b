Friend NotInheritable Class ImpellerHolder
    Public Shared Sub Apply(control As ContainerControl, mode As AutoScaleMode)
        control.AutoScaleMode = mode
    End Sub
    Public Shared Sub Invoke(control As ContainerControl, mode As AutoScaleMode)
        control.AutoScaleMode = mode
    End Sub
End Class
