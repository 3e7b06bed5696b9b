Friend NotInheritable Class ProtectedInstanceHolder005
    Public Shared Sub Apply(control As ContainerControl, dimensions As SizeF)
        control.AutoScaleDimensions = dimensions
    End Sub
    Public Shared Sub Invoke(control As ContainerControl, dimensions As SizeF)
        control.AutoScaleDimensions = dimensions
    End Sub
End Class
