Friend NotInheritable Class InstanceHolder083
    Public Shared Sub Apply(control As Control)
        control.PerformLayout()
    End Sub
    Public Shared Sub Invoke(control As Control)
        control.PerformLayout()
    End Sub
End Class
